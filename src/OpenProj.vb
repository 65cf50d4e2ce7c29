''' <summary>
''' Lets the user open, import or delete projects, each a subfolder of Projects listed by name in
''' ListBox1. Opening passes the name and the text of its TexturePackSize.txt to LoadProj; importing
''' and deleting rebuild the list by rerunning the Load handler.
''' </summary>
Public Class OpenProj
    Private Sub OpenProj_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim fullPath As String
        For Each fullPath In IO.Directory.GetDirectories(Application.StartupPath & "\Projects\")
            ListBox1.Items.Add(IO.Path.GetFileName(fullPath))
        Next
    End Sub

    Private Sub Open_Click(sender As Object, e As EventArgs) Handles Open.Click
        ' With nothing selected SelectedItem is Nothing, which VB compares as equal to an empty
        ' string, so that case shows the prompt.
        If (ListBox1.SelectedItem = "") = False Then
            Dim NewProjOpen As New LoadProj
            NewProjOpen.CurrentProj(ListBox1.SelectedItem, System.IO.File.ReadAllText(Application.StartupPath & "\Projects\" + ListBox1.SelectedItem + "\TexturePackSize.txt"))
            Me.Close()
        Else
            MessageBox.Show("Please Select a Project")
        End If
    End Sub
    Private Sub Import_Click(sender As Object, e As EventArgs) Handles Import.Click
        Dim NameofProj As String
        Dim importProj As New NewProj

        FileDialog.FileName = ""
        If FileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Cancelling the box returns an empty name, which ImportProj rejects with an
            ' ArgumentException.
            NameofProj = InputBox("What do you want to name your imported project?", "Import", "Imported Project", 200, 200) ' Gets name of import proj from user
            importProj.ImportProj(FileDialog.FileName, NameofProj)
            ListBox1.Items.Clear()
            ' Clearing first keeps the rerun Load handler from listing every project twice.
            Me.OnLoad(EventArgs.Empty)
        End If
    End Sub

    Private Sub Delete_Click(sender As Object, e As EventArgs) Handles Delete.Click
        If ListBox1.SelectedItem Is Nothing Then
            MessageBox.Show("Please Select a Project")
            Return
        End If
        If MessageBox.Show("Are you 100% sure you want to remove this project? There is no going back", "Delete Project", MessageBoxButtons.OKCancel) = Windows.Forms.DialogResult.OK Then
            IO.Directory.Delete(Application.StartupPath & "\Projects\" & ListBox1.SelectedItem, True)
            ListBox1.Items.Clear()
            Me.OnLoad(EventArgs.Empty)
        End If
    End Sub
End Class
