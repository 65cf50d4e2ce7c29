Public Class Preview

    Private mySource As Rectangle
    Dim Height As Integer
    Dim Width As Integer
    Dim myGraphics As Graphics
    Dim myBitmap As Bitmap

    ''' <summary>
    ''' Clears the preview state and disables zoom; always returns True.
    ''' </summary>
    Function ResetPreview() As Boolean
        Main.Panel1.Refresh()
        Loaded.IsPreviewed = False
        Main.ZoomBox.Enabled = False
        Return True
    End Function

    ''' <summary>
    ''' Draws image number (line number of core\txtcomplist.txt) of the loaded project on Panel1 at
    ''' the offset x, y, its size times the zoom factor. zoom True takes the factor from ZoomBox
    ''' when it holds an integer.
    ''' </summary>
    Sub ShowImage(ByVal number As Integer, ByVal zoom As Boolean, ByVal x As Integer, ByVal y As Integer)
        Dim Names() As String = IO.File.ReadAllLines(Application.StartupPath & "\core\txtcomplist.txt")
        CurrentlyPreviewing = IO.Path.GetFullPath(LoadedProj & "\" & Names(number) & ".png")
        ' A project may lack the image (an imported pack) or lose it (deleted): show nothing.
        If Not IO.File.Exists(CurrentlyPreviewing) Then
            ResetPreview()
            Return
        End If
        LastEdit = IO.File.GetLastWriteTime(CurrentlyPreviewing).ToString
        Dim Factor As Integer
        If zoom AndAlso Integer.TryParse(Main.ZoomBox.Text, Factor) Then
            ZoomFactor = Factor
        End If
        PreviewX = x
        PreviewY = y
        ' Read through memory so the file stays free for the editor to save.
        myBitmap = New Bitmap(New IO.MemoryStream(IO.File.ReadAllBytes(CurrentlyPreviewing)))
        Width = myBitmap.Width * ZoomFactor
        Height = myBitmap.Height * ZoomFactor
        mySource = New Rectangle(x, y, Width, Height)
        Main.Panel1.Refresh()
        myGraphics = Main.Panel1.CreateGraphics()
        myGraphics.InterpolationMode = Drawing2D.InterpolationMode.NearestNeighbor
        myGraphics.DrawImage(myBitmap, mySource)
        myGraphics.Dispose()
        myBitmap.Dispose()
        IsPreviewed = True
        Main.ZoomBox.Enabled = True
        Main.PictureBox6.Visible = True
    End Sub

End Class
