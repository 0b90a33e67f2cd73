''' <summary>
''' A Windows Forms front end over a Skype ActiveX control (AxSkype1). Button clicks and text box
''' contents are forwarded straight to the control: they send a chat message, place a call, set the
''' mood text, change the user's status, and start or shut down the client. The contact box is the
''' only input that more than one action shares, since both Send and Call read it. Help menu items
''' show fixed message boxes and do not touch the control.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The control's CommandEvent is bound here with an empty body, so command notifications are
    ''' received and ignored.
    ''' </summary>
    Private Sub AxSkype1_CommandEvent(ByVal sender As System.Object, ByVal e As AxSKYPE4COMLib._ISkypeEvents_CommandEvent) Handles AxSkype1.CommandEvent

    End Sub

    Private Sub BtnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSend.Click
        ' Neither the contact nor the message is checked before sending.
        AxSkype1.SendMessage(TxtContact.Text, TxtMessage.Text)
    End Sub

    Private Sub TxtMood_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMood.TextChanged
        ' This runs on every keystroke, so each edit is pushed to the profile, including clearing
        ' the box.
        AxSkype1.CurrentUserProfile.MoodText = TxtMood.Text
    End Sub

    Private Sub BtnCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCall.Click
        ' This uses the same contact box as Send, so call and message always target the same
        ' contact.
        AxSkype1.PlaceCall(TxtContact.Text)
    End Sub

    ''' <summary>
    ''' The message box's contents are read only when Send is clicked, unlike the mood box, whose
    ''' every change goes to the profile at once.
    ''' </summary>
    Private Sub TxtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMessage.TextChanged

    End Sub

    Private Sub BtnOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOnline.Click
        ' Each status button assigns one fixed TUserStatus value, so clicking several in a row
        ' leaves the status from the last one clicked.
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusOnline
    End Sub

    Private Sub BtnAway_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAway.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusAway
    End Sub

    Private Sub BtnDoNotDisturb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDoNotDisturb.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusDoNotDisturb
    End Sub

    Private Sub BtnInvisible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnInvisible.Click
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusInvisible
    End Sub

    Private Sub BtnOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOffline.Click
        ' Going offline only changes the user's status while the client keeps running, whereas
        ' Close shuts the client itself down.
        AxSkype1.CurrentUserStatus = SKYPE4COMLib.TUserStatus.cusOffline
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        AxSkype1.Client.Shutdown()
    End Sub

    Private Sub BtnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOpen.Click
        ' Open is the counterpart of Close: it acts on the client object rather than on the user's
        ' status.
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
        ' The version shown is a fixed string and is not read from the assembly's metadata.
        MsgBox(" Version 1.0 MiniSkype", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToCallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToCallToolStripMenuItem.Click
        ' This help text describes the contact box and BtnCall flow, so it needs updating if that
        ' flow changes.
        MsgBox(" To call enter contact name in contact box and click call", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToMSGAContactToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToMSGAContactToolStripMenuItem.Click
        MsgBox(" type in msg box a message then click send", MsgBoxStyle.OkOnly)
    End Sub

    Private Sub HowToChangeStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToChangeStatusToolStripMenuItem.Click
        MsgBox(" Change status by clicking any status button", MsgBoxStyle.OkOnly)
    End Sub

End Class
