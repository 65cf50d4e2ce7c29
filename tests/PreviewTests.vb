''' <summary>
''' Builds a 16x16 project and drives Preview.ShowImage, then checks the shared Loaded state it
''' sets: the previewed file, its write time, the zoom and the offsets. The first argument picks the
''' image (0 for terrain.png, 2 for mob/char.png). The second says whether to read the zoom from the
''' main form's ZoomBox. The last two are the X and Y offsets. The last test selects nodes in the
''' main form's tree and expects the same preview path to run.
''' </summary>
Public Class PreviewTests
    ''' <summary>
    ''' Returns the default form instance, so every call and every test uses one window and shares
    ''' its ZoomBox and ToPreview state.
    ''' </summary>
    Friend Shared Function Main() As Global.TextureCompiler.Main
        Return Global.TextureCompiler.My.MyProject.Forms.Main
    End Function

    <Fact>
    Public Sub TerrainNodeShowsTheProjectsTerrain()
        Dim Dir As String = ProjectTests.CreateSixteen("Previewed")
        Dim Terrain As String = Path.GetFullPath(Path.Combine(Dir, "terrain.png"))
        Call New Preview().ShowImage(0, False, 0, 0)
        Assert.Equal(Terrain, Loaded.CurrentlyPreviewing)
        Assert.True(Loaded.IsPreviewed)
        ' The write time is compared as text, so LastEdit must be formatted the same way as
        ' DateTime.ToString.
        Assert.Equal(File.GetLastWriteTime(Terrain).ToString, Loaded.LastEdit)
        Call New Preview().ShowImage(2, False, 0, 0)
        Assert.Equal(Path.GetFullPath(Path.Combine(Dir, "mob", "char.png")), Loaded.CurrentlyPreviewing)
    End Sub

    <Fact>
    Public Sub ImageTheProjectLacksShowsNothing()
        Dim Dir As String = ProjectTests.CreateSixteen("Lacking")
        Call New Preview().ShowImage(0, False, 0, 0)
        ' After a successful preview, the file for index 2 is removed, so IsPreviewed must be
        ' cleared rather than left true from the terrain preview.
        File.Delete(Path.Combine(Dir, "mob", "char.png"))
        Call New Preview().ShowImage(2, False, 0, 0)
        Assert.False(Loaded.IsPreviewed)
    End Sub

    <Fact>
    Public Sub ZoomIsTakenOnlyWhenAskedAndOffsetsAreKept()
        ProjectTests.CreateSixteen("Zoomed")
        Main().ZoomBox.Text = "3"
        Call New Preview().ShowImage(0, True, 0, 0)
        Assert.Equal(3, Loaded.ZoomFactor)
        Main().ZoomBox.Text = "5"
        ' With the flag False, the 5 in ZoomBox is ignored and the earlier 3 stays, while the
        ' offsets 7 and 9 are still stored.
        Call New Preview().ShowImage(0, False, 7, 9)
        Assert.Equal(3, Loaded.ZoomFactor)
        Assert.Equal(7, Loaded.PreviewX)
        Assert.Equal(9, Loaded.PreviewY)
    End Sub

    <Fact>
    Public Sub SelectingACategoryRaisesNothingAndAnImagePreviewsIt()
        ProjectTests.CreateSixteen("Selected")
        ' The form is shown first so that setting SelectedNode goes through the tree's selection
        ' handling.
        Main().Show()
        Dim Mobs As TreeNode = Main().ToPreview.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Mobs")
        Main().ToPreview.SelectedNode = Mobs.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Ender Dragon")
        Assert.False(Loaded.IsPreviewed)
        Main().ToPreview.SelectedNode = Mobs.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "Steve")
        Assert.True(Loaded.IsPreviewed)
        Assert.EndsWith(Path.Combine("mob", "char.png"), Loaded.CurrentlyPreviewing)
    End Sub
End Class
