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
        Dim Result As Boolean = True
        Return Result
    End Function

End Class
