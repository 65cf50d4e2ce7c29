''' <summary>
''' Handlers for the Help form. Clicking certain labels opens a forum page in the default browser
''' through Process.Start. Entering a section's container resizes the form to fit that section,
''' keeping the width at 540 and changing only the height.
''' </summary>
Public Class Help

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        System.Diagnostics.Process.Start("http://forum.example/user/author/")
    End Sub

    Private Sub ToUse_Enter(sender As Object, e As System.EventArgs) Handles ToUse.Enter
        ' Entering this section makes the form 550 high, the tallest of the three sections; the
        ' other two use 170 and 130.
        Me.Size = New Point(540, 550)
    End Sub

    Private Sub Intro_Enter(sender As Object, e As System.EventArgs) Handles Intro.Enter
        Me.Size = New Point(540, 170)
    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs) Handles Label7.Click
        System.Diagnostics.Process.Start("http://forum.example/topic/texturecraft/")
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs) Handles Label4.Click
        System.Diagnostics.Process.Start("http://forum.example/topic/team/")
    End Sub

    Private Sub Label8_Click(sender As System.Object, e As System.EventArgs) Handles Label8.Click
        System.Diagnostics.Process.Start("http://www.minecraftforum.net/topic/232701-181-19pre4update-103-mcpatcher-hd-fix-212/")
    End Sub

    Private Sub YouHelp_Enter(sender As Object, e As System.EventArgs) Handles YouHelp.Enter
        Me.Size = New Point(540, 130)
    End Sub

    Private Sub Label10_Click(sender As System.Object, e As System.EventArgs) Handles Label10.Click
        ' Opens the same page as Label7, so edit both if that address changes.
        System.Diagnostics.Process.Start("http://forum.example/topic/texturecraft/")
    End Sub
End Class
