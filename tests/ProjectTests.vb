Imports System.IO.Compression

Public Class ProjectTests
    ''' <summary>
    ''' This is the shared root for every project folder, and PreviewTests also uses it through
    ''' CreateSixteen.
    ''' </summary>
    Friend Shared ReadOnly Projects As String = Path.Combine(Application.StartupPath, "Projects")

    ''' <summary>
    ''' Makes a project from the base pack as CreatingNew does for the 16x16 choice.
    ''' </summary>
    Friend Shared Function CreateSixteen(ByVal Name As String) As String
        Dim Dir As String = Path.Combine(Projects, Name)
        ' Any folder from an earlier run is removed first so that CreateNew does not meet an
        ' existing project.
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Assert.True(New NewProj().CreateNew(Name, 16))
        Return Dir
    End Function

    Private Shared Function Width(ByVal File As String) As Integer
        ' Disposing the image releases the lock that Image.FromFile keeps on the file, so later
        ' runs can delete the project folder.
        Using Img As Image = Image.FromFile(File)
            Return Img.Width
        End Using
    End Function

    <Fact>
    Public Sub NewProjectScalesTheBasePackAndLoadsIt()
        Dim Dir As String = CreateSixteen("Sixteen")
        ' The scaled terrain is 256 pixels wide and the villager smith is 16, and the whole
        ' project must hold exactly 64 PNG files.
        Assert.Equal(256, Width(Path.Combine(Dir, "terrain.png")))
        Assert.Equal(16, Width(Path.Combine(Dir, "mob", "villager", "smith.png")))
        Assert.Equal(64, Directory.GetFiles(Dir, "*.png", SearchOption.AllDirectories).Length)
        Assert.Equal("16", File.ReadAllText(Path.Combine(Dir, "TexturePackSize.txt")))
        Assert.True(Loaded.IsLoaded)
        Assert.Equal("Sixteen", Loaded.LoadedProjName)
        Assert.Equal("Currently Loaded Project: Sixteen", PreviewTests.Main().Text)
    End Sub

    <Fact>
    Public Sub NameOutsideProjectsIsRejectedBeforeWriting()
        Dim Outside As String = Path.Combine(Application.StartupPath, "Escaped")
        ' The path "..\Escaped" resolves to the folder beside Projects, so CreateNew must throw
        ' before it creates anything there.
        Assert.Throws(Of ArgumentException)(Function() New NewProj().CreateNew("..\Escaped", 16))
        Assert.False(Directory.Exists(Outside))
        ' An empty name is Projects itself. Should it pass, the overwrite question is closed unanswered.
        Dim Kept As String = Directory.CreateDirectory(Path.Combine(Projects, "Kept")).FullName
        ' The timer ticks through the message loop that a modal question runs, so the last open
        ' form is closed while CreateNew waits for an answer.
        Using Answer As New Timer With {.Interval = 500, .Enabled = True}
            AddHandler Answer.Tick, Sub() Application.OpenForms(Application.OpenForms.Count - 1).Close()
            Assert.Throws(Of ArgumentException)(Function() New NewProj().CreateNew("", 16))
        End Using
        ' If Kept still exists, the empty name did not wipe the Projects folder.
        Assert.True(Directory.Exists(Kept))
    End Sub

    <Fact>
    Public Sub ImportReadsTheSizeFromTerrainAndSkipsEscapingEntries()
        Dim ZipPath As String = Path.Combine(Path.GetTempPath(), "TextureCompilerImport.zip")
        File.Delete(ZipPath)
        Using Zip As ZipArchive = ZipFile.Open(ZipPath, ZipArchiveMode.Create), Terrain As New Bitmap(512, 512)
            Using Stream As Stream = Zip.CreateEntry("terrain.png").Open()
                Terrain.Save(Stream, Imaging.ImageFormat.Png)
            End Using
            Using Writer As New StreamWriter(Zip.CreateEntry("mob/char.png").Open())
                Writer.Write("char")
            End Using
            ' This entry climbs out of the target folder and would land directly in Projects if it
            ' were extracted as written.
            Using Writer As New StreamWriter(Zip.CreateEntry("../escaped.png").Open())
                Writer.Write("escaped")
            End Using
        End Using
        Dim Dir As String = Path.Combine(Projects, "Imported")
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        Call New NewProj().ImportProj(ZipPath, "Imported")
        ' The expected 8 is tied to the 512-pixel terrain written into the zip above, since no
        ' entry holds a size file.
        Assert.Equal("8", File.ReadAllText(Path.Combine(Dir, "TexturePackSize.txt")))
        Assert.True(File.Exists(Path.Combine(Dir, "mob", "char.png")))
        Assert.False(File.Exists(Path.Combine(Projects, "escaped.png")))
    End Sub

    <Fact>
    Public Sub OpenListsPlainFolderNames()
        ' An empty folder is enough for its name to appear in the open window's list.
        Directory.CreateDirectory(Path.Combine(Projects, "Listed"))
        Using Window As New OpenProj
            Window.Show()
            Assert.Contains("Listed", Window.ListBox1.Items.Cast(Of String)())
            Window.Close()
        End Using
    End Sub
End Class
