Imports Ionic.Zip

Public Class ExportTests
    ''' <summary>
    ''' Each name becomes a folder holding a file named after it, so the zip checks for mob/mob.png
    ''' and environment/environment.png depend on both names staying in this list.
    ''' </summary>
    Private Shared ReadOnly Folders() As String = {"achievement", "armor", "mob", "art", "environment", "gui", "item", "misc", "terrain"}

    ''' <summary>
    ''' Lays out Projects\Name with an image in each folder, loads it as OpenProj does and exports it.
    ''' </summary>
    Private Shared Function ExportLaidOut(ByVal Name As String, ByVal WithPackTxt As Boolean, ByVal Target As String) As String
        ' The project is rebuilt from scratch under Projects beside the executable, so files left
        ' over from an earlier run cannot end up in the zip.
        Dim Dir As String = Path.Combine(Application.StartupPath, "Projects", Name)
        If Directory.Exists(Dir) Then Directory.Delete(Dir, True)
        For Each Folder As String In Folders
            Directory.CreateDirectory(Path.Combine(Dir, Folder))
            ' These three bytes are not a real PNG, and the success test still expects the export
            ' to pass, so the export copies files without decoding them.
            File.WriteAllBytes(Path.Combine(Dir, Folder, Folder & ".png"), {1, 2, 3})
        Next
        File.WriteAllBytes(Path.Combine(Dir, "pack.png"), {1})
        File.WriteAllBytes(Path.Combine(Dir, "terrain.png"), {2})
        ' Whether pack.txt exists is the only thing that differs between the passing export and
        ' the failing one.
        If WithPackTxt Then File.WriteAllText(Path.Combine(Dir, "pack.txt"), "A pack")
        Dim Loader As New LoadProj
        Loader.CurrentProj(Name, 16)
        ' Target is emptied so that a zip from an earlier run can neither satisfy nor spoil the
        ' file checks.
        If Directory.Exists(Target) Then Directory.Delete(Target, True)
        Directory.CreateDirectory(Target)
        Return New ExportProj().Export(Target, Name)
    End Function

    <Fact>
    Public Sub ExportWritesThePackAtTheZipRoot()
        Dim Target As String = Path.Combine(Path.GetTempPath(), "TextureCompilerExport")
        Assert.Equal("Your Texture Pack has been exported successfully!", ExportLaidOut("Exported", True, Target))
        Using Zip As ZipFile = ZipFile.Read(Path.Combine(Target, "Exported.zip"))
            Dim Names As List(Of String) = Zip.EntryFileNames.ToList()
            Assert.Contains("terrain.png", Names)
            Assert.Contains("pack.png", Names)
            Assert.Contains("pack.txt", Names)
            Assert.Contains("mob/mob.png", Names)
            Assert.Contains("environment/environment.png", Names)
            ' Entry names must be relative to the project folder, so no path may carry the
            ' Projects folder or anything above it.
            Assert.DoesNotContain(Names, Function(n) n.Contains("Projects"))
        End Using
    End Sub

    <Fact>
    Public Sub ExportWithoutPackTxtFailsAndWritesNoZip()
        Dim Target As String = Path.Combine(Path.GetTempPath(), "TextureCompilerExportFail")
        Assert.Equal("Oh no! Something has gone terribly wrong!", ExportLaidOut("NoPackTxt", False, Target))
        ' A failed export must not leave a partial zip behind.
        Assert.False(File.Exists(Path.Combine(Target, "NoPackTxt.zip")))
    End Sub
End Class
