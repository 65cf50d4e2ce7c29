''' <summary>
''' Main window that sends button clicks to other forms, exports the loaded project through
''' ExportProj, and redraws the selected tree node's image through Preview.ShowImage. The redraw
''' happens when the selection, window size, zoom, file timestamp or a drag changes. A timer polls
''' the left mouse button into Lmouse, and the handlers that move the window and pan the image read
''' that flag. The external image editor's path is kept in core\imageedit.txt under the startup
''' folder; Main_Load creates that folder so the file can be written later. Flags such as
''' IsPreviewed and IsLoaded and paths such as LoadedProj and CurrentlyPreviewing come from outside
''' this class.
''' </summary>
Public Class Main

    ''' <summary>
    ''' vkey is declared as Char, so callers pass ChrW(key code); the character's code is the
    ''' virtual-key number, and a nonzero result means the key is down or was pressed since the
    ''' previous call.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vkey As Char) As Integer

    ''' <summary>
    ''' Set only by MouseClicky_Tick, so it can lag the real button state by up to one timer
    ''' interval.
    ''' </summary>
    Dim Lmouse As Boolean
    Private Sub CreateNewToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CreatingNew.Show()
    End Sub

    Private Sub OpenProjectToolStripMenuItem_Click(sender As Object, e As EventArgs)
        OpenProj.Show()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub ExportProjectToolStripMenuItem_Click(sender As Object, e As EventArgs)
        FolderBrowserDialog1.ShowDialog()
        Dim path As String = FolderBrowserDialog1.SelectedPath
        If Not path = "" Then
            Dim toexe As New ExportProj
            Dim result As String = toexe.Export(path, LoadedProjName)
            MessageBox.Show(result)
        End If
    End Sub

    ''' <summary>
    ''' Node names must parse as numbers or CDbl throws; only names below 100 are drawn, and Int
    ''' truncates, so a name of 12.7 would draw image 12.
    ''' </summary>
    Private Sub SizeControl_Scroll(sender As Object, e As EventArgs)
        Dim prev As New Preview
        If CDbl(ToPreview.SelectedNode.Name) < 100 Then
            prev.ShowImage(Int(ToPreview.SelectedNode.Name), True, 0, 0)
        End If
    End Sub

    Private Sub ToPreview_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles ToPreview.AfterSelect
        Dim prev As New Preview
        If CDbl(ToPreview.SelectedNode.Name) < 100 Then
            prev.ShowImage(Int(ToPreview.SelectedNode.Name), False, 0, 0)
        End If
    End Sub

    Private Sub create_Click(sender As Object, e As EventArgs)
        CreatingNew.Show()
    End Sub

    Private Sub load_Click(sender As Object, e As EventArgs)
        OpenProj.Show()
    End Sub

    Private Sub Compile_Click(sender As Object, e As EventArgs)
        ' pack.txt in the project folder is overwritten with the description before the
        ' destination is chosen, so it changes even if the folder dialog is then cancelled.
        Dim Described As String = InputBox("Please enter the texturepack description.", , "Description", 400, 400)
        System.IO.File.WriteAllText(LoadedProj & "\pack.txt", Described)
        FolderBrowserDialog1.ShowDialog()
        Dim path As String = FolderBrowserDialog1.SelectedPath
        If Not path = "" Then
            Dim toexe As New ExportProj
            Dim result As String = toexe.Export(path, LoadedProjName)
            MessageBox.Show(result)
        End If
    End Sub

    ''' <summary>
    ''' Resizing redraws only while an image is previewed; before that, SelectedNode may be Nothing.
    ''' </summary>
    Private Sub Main_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If IsPreviewed = True Then
            Dim prev As New Preview
            If CDbl(ToPreview.SelectedNode.Name) < 100 Then
                prev.ShowImage(Int(ToPreview.SelectedNode.Name), True, 0, 0)
            End If
        End If
    End Sub

    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (System.IO.Directory.Exists(Application.StartupPath & "\core\") = False) Then
            System.IO.Directory.CreateDirectory(Application.StartupPath & "\core\")
        End If
    End Sub

    Private Sub Main_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Drawn at each paint, as a drawing made once at load is painted over.
        e.Graphics.DrawRectangle(Pens.Black, 232, 41, 634, 497)
    End Sub
    ''' <summary>
    ''' PrevX and PrevY serve two drags: Panel4 stores the pointer position inside the panel, and
    ''' Panel1 stores the image offset at the press.
    ''' </summary>
    Dim PrevX As Integer
    Dim PrevY As Integer
    Private Sub Panel4_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDown
        PrevX = e.X
        PrevY = e.Y
    End Sub
    ''' <summary>
    ''' The window moves by the pointer's travel since the press. Pressed at (10,5) and now at
    ''' (30,5), it moves 20 to the right; because the panel moves with the window, the pointer
    ''' returns to near (10,5) in panel coordinates.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Dim MoveForm As New Point
        If Lmouse = True Then
            MoveForm.Y = Me.Location.Y + (e.Y - PrevY)
            MoveForm.X = Me.Location.X + (e.X - PrevX)
            Me.Location = MoveForm
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        CreatingNew.Show()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        OpenProj.Show()
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        ' Export is blocked until a project has been loaded, unlike Compile_Click.
        If IsLoaded = True Then
            Dim Described As String = InputBox("Please enter the texturepack description.", , "Description", 400, 400)
            System.IO.File.WriteAllText(LoadedProj & "\pack.txt", Described)
            FolderBrowserDialog1.ShowDialog()
            Dim path As String = FolderBrowserDialog1.SelectedPath
            If Not path = "" Then
                Dim toexe As New ExportProj
                Dim result As String = toexe.Export(path, LoadedProjName)
                MessageBox.Show(result)
            End If
        End If
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' The file is created empty first so that the read in Edit_Click never fails on a missing
        ' file.
        If IO.File.Exists(Application.StartupPath & "\core\imageedit.txt") = False Then
            IO.File.Create(Application.StartupPath & "\core\imageedit.txt").Close()
        End If
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            System.IO.File.WriteAllText(Application.StartupPath & "\core\imageedit.txt", OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Me.Close()
    End Sub

    Private Sub Edit_Click(sender As Object, e As EventArgs) Handles Edit.Click
        ' An empty settings file means no editor was chosen, so the user is offered the file
        ' dialog before launching.
        If IsPreviewed = True Then
            If IO.File.Exists(Application.StartupPath & "\core\imageedit.txt") = False Then
                IO.File.Create(Application.StartupPath & "\core\imageedit.txt").Close()
            End If
            Dim location As String = System.IO.File.ReadAllText(Application.StartupPath & "\core\imageedit.txt")
            Select Case location
                Case ""
                    If MessageBox.Show("You haven't choosen an image editing software yet, would you like to do that now?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            System.IO.File.WriteAllText(Application.StartupPath & "\core\imageedit.txt", OpenFileDialog1.FileName)
                            location = System.IO.File.ReadAllText(Application.StartupPath & "\core\imageedit.txt")
                            ' Both the editor path and the image path are wrapped in double
                            ' quotes, so paths containing spaces reach the editor as two single
                            ' arguments.
                            Shell("""" & location & """ """ & CurrentlyPreviewing & """", AppWinStyle.NormalFocus)
                        End If
                    End If
                Case Else
                    Shell("""" & location & """ """ & CurrentlyPreviewing & """", AppWinStyle.NormalFocus)
            End Select
        End If
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If IsPreviewed = True Then
            Dim prev As New Preview
            If CDbl(ToPreview.SelectedNode.Name) < 100 Then
                prev.ShowImage(Int(ToPreview.SelectedNode.Name), False, 0, 0)
            End If
        End If
    End Sub

    Private Sub ZoomBox_Click(sender As Object, e As EventArgs) Handles ZoomBox.Click
        ' Clicking the box empties it so a new zoom value can be typed.
        ZoomBox.Text = ""
    End Sub
    Private Sub ZoomBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ZoomBox.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            Try
                ' Parsing only checks that the text is a whole number within Int32 range; on
                ' failure the message is shown and no redraw happens.
                Int32.Parse(ZoomBox.Text)
                Dim prev As New Preview
                If CDbl(ToPreview.SelectedNode.Name) < 100 Then
                    prev.ShowImage(Int(ToPreview.SelectedNode.Name), True, 0, 0)
                End If
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                MessageBox.Show("You must enter a number")
            End Try
            ' Marking Enter as handled keeps the key from reaching the text box.
            e.Handled = True
        End If

    End Sub

    Private Sub MouseClicky_Tick(sender As Object, e As EventArgs) Handles MouseClicky.Tick
        ' Polling on a timer keeps the button state known even when the pointer is outside the
        ' control that received the press.
        Lmouse = (GetAsyncKeyState(ChrW(Keys.LButton)) <> 0)
    End Sub

    Dim Y As Integer
    Dim X As Integer
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' Cursor position relative to the panel's top-left, computed from the form's location.
        ' Window borders are ignored, and the same formula on release cancels them out.
        X = MousePosition.X - (Panel1.Location.X + Me.Location.X)
        Y = MousePosition.Y - (Panel1.Location.Y + Me.Location.Y)
        PrevX = PreviewX
        PrevY = PreviewY
    End Sub


    ''' <summary>
    ''' The pan is applied only if Lmouse is still True, which holds when the release comes before
    ''' the next timer tick.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Dim OffsetX As Integer
        Dim OffsetY As Integer
        If Lmouse = True Then
            If IsPreviewed Then
                ' New offset = pointer position at release − position at press + offset at press.
                ' Pressed at (50,40) with offset (10,0) and released at (80,40), this gives
                ' OffsetX 40 and OffsetY 0.
                OffsetX = (MousePosition.X - Me.Location.X) - Panel1.Location.X - X + PrevX
                OffsetY = (MousePosition.Y - Me.Location.Y) - Panel1.Location.Y - Y + PrevY
                Dim prev As New Preview
                If CDbl(ToPreview.SelectedNode.Name) < 100 Then
                    prev.ShowImage(Int(ToPreview.SelectedNode.Name), False, OffsetX, OffsetY)
                End If
            End If
        End If
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Help.Show()
    End Sub

    Private Sub Panel4_Paint(sender As Object, e As PaintEventArgs) Handles Panel4.Paint

    End Sub

    Private Sub FileUpdate_Tick(sender As Object, e As EventArgs) Handles FileUpdate.Tick
        If IsPreviewed Then
            ' Last write times are compared as strings; any difference from LastEdit redraws the
            ' image, so changes saved by the external editor appear without reselecting the node.
            If Not LastEdit = System.IO.File.GetLastWriteTime(CurrentlyPreviewing).ToString AndAlso IsPreviewed Then
                Dim prev As New Preview
                If CDbl(ToPreview.SelectedNode.Name) < 100 Then
                    prev.ShowImage(Int(ToPreview.SelectedNode.Name), False, 0, 0)
                End If
            End If
        End If
    End Sub
End Class
