Public Class LoadProj
    ''' <summary>
    ''' The name is appended unchecked, so an empty name points at the Projects folder itself.
    ''' Shared state and the Main form are updated before the preview resets.
    ''' </summary>
    Public Function CurrentProj(LoadProj As String, Size As Integer) As String
        Dim Loadedproject As String
        Loadedproject = Application.StartupPath + "\Projects\" + LoadProj
        Main.ToPreview.Enabled = True
        IsLoaded = True
        LoadedProj = Loadedproject
        LoadedProjName = LoadProj
        LoadedSize = Size
        Main.Text = "Currently Loaded Project: " + LoadProj
        Main.PictureBox3.Cursor = Cursors.Hand
        Dim Pr As New Preview
        Pr.ResetPreview()
        Return Loadedproject
    End Function
End Class
