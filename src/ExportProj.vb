Imports Ionic.Zip

Public Class ExportProj
    ''' <summary>
    ''' Returns a message for the user, not a file name; any failure comes back through it rather
    ''' than being thrown.
    ''' </summary>
    Public Function Export(ByVal Location As String, ByVal Name As String) As String
        Dim ZipName As String
        Try
            Dim ProjName As String = Loaded.LoadedProj
            Using zip As ZipFile = New ZipFile()
                ' The second argument names the folder inside the zip, so each folder sits at the
                ' archive root.
                zip.AddDirectory(ProjName + "\achievement", "achievement")
                zip.AddDirectory(ProjName + "\armor", "armor")
                zip.AddDirectory(ProjName + "\mob", "mob")
                zip.AddDirectory(ProjName + "\art", "art")
                zip.AddDirectory(ProjName + "\environment", "environment")
                zip.AddDirectory(ProjName + "\gui", "gui")
                zip.AddDirectory(ProjName + "\item", "item")
                zip.AddDirectory(ProjName + "\misc", "misc")
                zip.AddDirectory(ProjName + "\terrain", "terrain")
                ' An empty archive path puts the file at the zip root.
                zip.AddFile(ProjName + "\pack.png", "")
                zip.AddFile(ProjName + "\pack.txt", "")
                zip.AddFile(ProjName + "\terrain.png", "")
                zip.Save(Location + "\" + Name + ".zip")

            End Using
            ZipName = "Your Texture Pack has been exported successfully!"
        Catch ex As Exception
            ' A missing folder or file throws before Save is reached; the exception's details are
            ' dropped.
            ZipName = "Oh no! Something has gone terribly wrong!"
        End Try
        Return ZipName


    End Function

End Class
