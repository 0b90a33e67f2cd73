Public Class Form1
    Private Sub AxSkype1_CommandEvent(ByVal sender As System.Object, ByVal e As AxSKYPE4COMLib._ISkypeEvents_CommandEvent) Handles AxSkype1.CommandEvent

    End Sub

    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        ' TextBox1 is the contact box and TextBox2 the message body. Neither is checked before
        ' sending.
        AxSkype1.SendMessage(TextBox1.Text, TextBox2.Text)
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' This runs on every keystroke, so each edit is pushed to the profile, including clearing
        ' the box.
        AxSkype1.CurrentUserProfile.MoodText = TextBox3.Text
    End Sub

    Private Sub BtnCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCall.Click
        ' This uses the same contact box as Send, so call and message always target the same
        ' contact.
        AxSkype1.PlaceCall(TextBox1.Text)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Button numbers don't follow the status order: 4 is Online, 3 Away, 2 Do Not Disturb, 1
    ''' Invisible and 5 Offline.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusOnline
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusAway
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusDoNotDisturb
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusInvisible
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusOffline
    End Sub

    ''' <summary>
    ''' Button7 is labelled "Close Skype" and Button6 "Open Skype".
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        AxSkype1.Client.Shutdown()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        AxSkype1.Client.Start(False, False)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CopyrightCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyrightCToolStripMenuItem.Click
        ' MsgBox is modal, so the second box appears only after the first is closed.
        MsgBox(" Skype comes from Microsoft this program has been a extra feature for it do not copy", MsgBoxStyle.OkOnly)
        MsgBox("no plagiarism from this program", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub VersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VersionToolStripMenuItem.Click
        MsgBox(" Version 1.0 MiniSkype", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToCallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToCallToolStripMenuItem.Click
        MsgBox(" To call enter contact name in contact box and click call", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToMSGAContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToMSGAContactToolStripMenuItem.Click
        MsgBox(" type in msg box a message then click send", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToChangeStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToChangeStatusToolStripMenuItem.Click
        MsgBox(" Change status by clicking any status button", MsgBoxStyle.OkOnly)
    End Sub

End Class
