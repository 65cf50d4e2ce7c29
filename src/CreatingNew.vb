''' <summary>
''' Prompts for a project name on Button1's click and, when one is given, hands it to a new NewProj
''' with a number picked from the TextureSize selection.
''' </summary>
Public Class CreatingNew
    Dim Result As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Result = InputBox("Please Enter a Project Name", "Creating new project", "ProjectName", 400, 400)
        Dim Project = New NewProj()
        ' An empty name, which InputBox also returns on Cancel, only shows a message.
        If Result <> "" Then
            ' With no item selected, no case matches and nothing is created.
            Select Case TextureSize.SelectedItem
                Case "16x16"
                    Project.CreateNew(Result, 16)
                Case "32x32"
                    Project.CreateNew(Result, 8)
                Case "64x64"
                    Project.CreateNew(Result, 4)
                Case "128x128"
                    Project.CreateNew(Result, 2)
                Case "256x256"
                    Project.CreateNew(Result, 1)
                Case "512x512"
                    Project.CreateNew(Result, 2)
            End Select
        Else
            MessageBox.Show("Please enter a project name.")
        End If

    End Sub

    Private Sub TextureSize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TextureSize.SelectedIndexChanged

    End Sub

    Private Sub CreatingNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
