' Packs the loaded project folder into a zip with Ionic.Zip, keeping nine subfolders under their
' own names and three files at the archive's top level; the outcome reaches the caller only as a
' message string.
Imports Ionic.Zip

Public Class ExportProj
    ''' <summary>
    ''' Returns a message for the user; any failure comes back through it rather
    ''' than being thrown.
    ''' </summary>
    Public Function Export(ByVal Location As String, ByVal Name As String) As String
        Dim Message As String
        Try
            ' Relies on Loaded.LoadedProj already holding the project folder path.
            Dim ProjDir As String = Loaded.LoadedProj
            Using zip As ZipFile = New ZipFile()
                zip.AddDirectory(ProjDir + "\achievement", "achievement")
                zip.AddDirectory(ProjDir + "\armor", "armor")
                zip.AddDirectory(ProjDir + "\mob", "mob")
                zip.AddDirectory(ProjDir + "\art", "art")
                zip.AddDirectory(ProjDir + "\environment", "environment")
                zip.AddDirectory(ProjDir + "\gui", "gui")
                zip.AddDirectory(ProjDir + "\item", "item")
                zip.AddDirectory(ProjDir + "\misc", "misc")
                zip.AddDirectory(ProjDir + "\terrain", "terrain")
                ' An empty archive path puts the file at the zip's root.
                zip.AddFile(ProjDir + "\pack.png", "")
                zip.AddFile(ProjDir + "\pack.txt", "")
                zip.AddFile(ProjDir + "\terrain.png", "")
                ' Writes Location\Name.zip; any exception from adding or saving lands in the catch
                ' below.
                zip.Save(Location + "\" + Name + ".zip")

            End Using
            Message = "Your Texture Pack has been exported successfully!"
        Catch ex As Exception
            Message = "Oh no! Something has gone terribly wrong!"
        End Try
        Return Message


    End Function

End Class
