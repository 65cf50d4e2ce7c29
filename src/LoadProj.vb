''' <summary>
''' Marks a project, chosen by name, as loaded. It builds the project's folder path under the
''' application's Projects directory, stores the name, path and size in the shared Loaded state,
''' updates the main form, resets the preview and returns the path.
''' </summary>
Public Class LoadProj
    Public Function CurrentProj(ProjName As String, Size As Integer) As String
        Dim Loadedproject As String
        Loadedproject = Application.StartupPath + "\Projects\" + ProjName
        Main.ToPreview.Enabled = True
        IsLoaded = True
        LoadedProj = Loadedproject
        LoadedProjName = ProjName
        LoadedSize = Size
        Main.Text = "Currently Loaded Project: " + ProjName
        Main.PictureBox3.Cursor = Cursors.Hand
        Dim prev As New Preview
        prev.ResetPreview()
        Return Loadedproject
    End Function
End Class
