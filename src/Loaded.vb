''' <summary>
''' State shared by all forms. ZoomFactor starts at 1; the rest stay False, Nothing or 0 until a
''' project loads.
''' </summary>
Module Loaded
    Public IsLoaded As Boolean
    Public LoadedProj As String
    Public LoadedProjName As String
    Public CurrentlyPreviewing As String
    Public ZoomFactor As Integer = 1
    Public LoadedSize As Integer
    Public IsPreviewed As Boolean
    Public Temporarynumber As Integer
    Public PreviewX As Integer
    Public PreviewY As Integer
    Public LastEdit As String
End Module
