<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.AxSkype1 = New AxSKYPE4COMLib.AxSkype()
        Me.TxtContact = New System.Windows.Forms.TextBox()
        Me.BtnCall = New System.Windows.Forms.Button()
        Me.TxtMessage = New System.Windows.Forms.TextBox()
        Me.BtnSend = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.BtnOpen = New System.Windows.Forms.Button()
        Me.BtnOffline = New System.Windows.Forms.Button()
        Me.BtnOnline = New System.Windows.Forms.Button()
        Me.BtnAway = New System.Windows.Forms.Button()
        Me.BtnDoNotDisturb = New System.Windows.Forms.Button()
        Me.BtnInvisible = New System.Windows.Forms.Button()
        Me.TxtMood = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnUpdateMood = New System.Windows.Forms.Button()
        Me.AxSkype2 = New AxSKYPE4COMLib.AxSkype()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToCallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToMSGAContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToChangeStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyrightCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.AxSkype1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxSkype2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxSkype1
        '
        Me.AxSkype1.Enabled = True
        Me.AxSkype1.Location = New System.Drawing.Point(573, 334)
        Me.AxSkype1.Name = "AxSkype1"
        Me.AxSkype1.OcxState = CType(resources.GetObject("AxSkype1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSkype1.Size = New System.Drawing.Size(192, 192)
        Me.AxSkype1.TabIndex = 0
        '
        'TxtContact
        '
        Me.TxtContact.Location = New System.Drawing.Point(79, 21)
        Me.TxtContact.Name = "TxtContact"
        Me.TxtContact.Size = New System.Drawing.Size(493, 20)
        Me.TxtContact.TabIndex = 1
        '
        'BtnCall
        '
        Me.BtnCall.Location = New System.Drawing.Point(573, 21)
        Me.BtnCall.Name = "BtnCall"
        Me.BtnCall.Size = New System.Drawing.Size(75, 23)
        Me.BtnCall.TabIndex = 2
        Me.BtnCall.Text = "Call Contact"
        Me.BtnCall.UseVisualStyleBackColor = True
        '
        'TxtMessage
        '
        Me.TxtMessage.Location = New System.Drawing.Point(79, 50)
        Me.TxtMessage.Multiline = True
        Me.TxtMessage.Name = "TxtMessage"
        Me.TxtMessage.Size = New System.Drawing.Size(493, 123)
        Me.TxtMessage.TabIndex = 3
        '
        'BtnSend
        '
        Me.BtnSend.Location = New System.Drawing.Point(79, 169)
        Me.BtnSend.Name = "BtnSend"
        Me.BtnSend.Size = New System.Drawing.Size(493, 23)
        Me.BtnSend.TabIndex = 4
        Me.BtnSend.Text = "Send Message"
        Me.BtnSend.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnClose)
        Me.GroupBox1.Controls.Add(Me.BtnOpen)
        Me.GroupBox1.Controls.Add(Me.BtnOffline)
        Me.GroupBox1.Controls.Add(Me.BtnOnline)
        Me.GroupBox1.Controls.Add(Me.BtnAway)
        Me.GroupBox1.Controls.Add(Me.BtnDoNotDisturb)
        Me.GroupBox1.Controls.Add(Me.BtnInvisible)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 189)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(636, 207)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'BtnClose
        '
        Me.BtnClose.Location = New System.Drawing.Point(535, 9)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(95, 57)
        Me.BtnClose.TabIndex = 7
        Me.BtnClose.Text = "Close Skype"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'BtnOpen
        '
        Me.BtnOpen.Location = New System.Drawing.Point(535, 82)
        Me.BtnOpen.Name = "BtnOpen"
        Me.BtnOpen.Size = New System.Drawing.Size(95, 57)
        Me.BtnOpen.TabIndex = 6
        Me.BtnOpen.Text = "Open Skype"
        Me.BtnOpen.UseVisualStyleBackColor = True
        '
        'BtnOffline
        '
        Me.BtnOffline.Location = New System.Drawing.Point(107, 82)
        Me.BtnOffline.Name = "BtnOffline"
        Me.BtnOffline.Size = New System.Drawing.Size(95, 57)
        Me.BtnOffline.TabIndex = 5
        Me.BtnOffline.Text = "Offline"
        Me.BtnOffline.UseVisualStyleBackColor = True
        '
        'BtnOnline
        '
        Me.BtnOnline.BackgroundImage = My.Resources.Resources.skype_1_
        Me.BtnOnline.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BtnOnline.Location = New System.Drawing.Point(6, 19)
        Me.BtnOnline.Name = "BtnOnline"
        Me.BtnOnline.Size = New System.Drawing.Size(95, 57)
        Me.BtnOnline.TabIndex = 4
        Me.BtnOnline.Text = "                                                    Online"
        Me.BtnOnline.UseVisualStyleBackColor = True
        '
        'BtnAway
        '
        Me.BtnAway.Location = New System.Drawing.Point(6, 82)
        Me.BtnAway.Name = "BtnAway"
        Me.BtnAway.Size = New System.Drawing.Size(95, 57)
        Me.BtnAway.TabIndex = 3
        Me.BtnAway.Text = "Away"
        Me.BtnAway.UseVisualStyleBackColor = True
        '
        'BtnDoNotDisturb
        '
        Me.BtnDoNotDisturb.Location = New System.Drawing.Point(6, 145)
        Me.BtnDoNotDisturb.Name = "BtnDoNotDisturb"
        Me.BtnDoNotDisturb.Size = New System.Drawing.Size(95, 57)
        Me.BtnDoNotDisturb.TabIndex = 2
        Me.BtnDoNotDisturb.Text = "Do Not Disturb"
        Me.BtnDoNotDisturb.UseVisualStyleBackColor = True
        '
        'BtnInvisible
        '
        Me.BtnInvisible.Location = New System.Drawing.Point(107, 19)
        Me.BtnInvisible.Name = "BtnInvisible"
        Me.BtnInvisible.Size = New System.Drawing.Size(95, 57)
        Me.BtnInvisible.TabIndex = 1
        Me.BtnInvisible.Text = "Invisible"
        Me.BtnInvisible.UseVisualStyleBackColor = True
        '
        'TxtMood
        '
        Me.TxtMood.Location = New System.Drawing.Point(90, 397)
        Me.TxtMood.Multiline = True
        Me.TxtMood.Name = "TxtMood"
        Me.TxtMood.Size = New System.Drawing.Size(581, 27)
        Me.TxtMood.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 400)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Mood Message"
        '
        'BtnUpdateMood
        '
        Me.BtnUpdateMood.Location = New System.Drawing.Point(7, 430)
        Me.BtnUpdateMood.Name = "BtnUpdateMood"
        Me.BtnUpdateMood.Size = New System.Drawing.Size(95, 33)
        Me.BtnUpdateMood.TabIndex = 8
        Me.BtnUpdateMood.Text = "Update Mood"
        Me.BtnUpdateMood.UseVisualStyleBackColor = True
        '
        'AxSkype2
        '
        Me.AxSkype2.Enabled = True
        Me.AxSkype2.Location = New System.Drawing.Point(483, 493)
        Me.AxSkype2.Name = "AxSkype2"
        Me.AxSkype2.OcxState = CType(resources.GetObject("AxSkype2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSkype2.Size = New System.Drawing.Size(192, 192)
        Me.AxSkype2.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(-2, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Contact Name"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(660, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VersionToolStripMenuItem, Me.CopyrightCToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToCallToolStripMenuItem, Me.HowToMSGAContactToolStripMenuItem, Me.HowToChangeStatusToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HowToCallToolStripMenuItem
        '
        Me.HowToCallToolStripMenuItem.Name = "HowToCallToolStripMenuItem"
        Me.HowToCallToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HowToCallToolStripMenuItem.Text = "How To Call"
        '
        'HowToMSGAContactToolStripMenuItem
        '
        Me.HowToMSGAContactToolStripMenuItem.Name = "HowToMSGAContactToolStripMenuItem"
        Me.HowToMSGAContactToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HowToMSGAContactToolStripMenuItem.Text = "How To MSG A Contact"
        '
        'HowToChangeStatusToolStripMenuItem
        '
        Me.HowToChangeStatusToolStripMenuItem.Name = "HowToChangeStatusToolStripMenuItem"
        Me.HowToChangeStatusToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.HowToChangeStatusToolStripMenuItem.Text = "How To Change Status"
        '
        'VersionToolStripMenuItem
        '
        Me.VersionToolStripMenuItem.Name = "VersionToolStripMenuItem"
        Me.VersionToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VersionToolStripMenuItem.Text = "Version"
        '
        'CopyrightCToolStripMenuItem
        '
        Me.CopyrightCToolStripMenuItem.Name = "CopyrightCToolStripMenuItem"
        Me.CopyrightCToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CopyrightCToolStripMenuItem.Text = "Copyright (C)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(21, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "MSG Box"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 528)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AxSkype2)
        Me.Controls.Add(Me.BtnUpdateMood)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtMood)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnSend)
        Me.Controls.Add(Me.TxtMessage)
        Me.Controls.Add(Me.BtnCall)
        Me.Controls.Add(Me.TxtContact)
        Me.Controls.Add(Me.AxSkype1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MiniSkype"
        CType(Me.AxSkype1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AxSkype2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AxSkype1 As AxSKYPE4COMLib.AxSkype
    Friend WithEvents TxtContact As System.Windows.Forms.TextBox
    Friend WithEvents BtnCall As System.Windows.Forms.Button
    Friend WithEvents TxtMessage As System.Windows.Forms.TextBox
    Friend WithEvents BtnSend As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents BtnOpen As System.Windows.Forms.Button
    Friend WithEvents BtnOffline As System.Windows.Forms.Button
    Friend WithEvents BtnOnline As System.Windows.Forms.Button
    Friend WithEvents BtnAway As System.Windows.Forms.Button
    Friend WithEvents BtnDoNotDisturb As System.Windows.Forms.Button
    Friend WithEvents BtnInvisible As System.Windows.Forms.Button
    Friend WithEvents TxtMood As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnUpdateMood As System.Windows.Forms.Button
    Friend WithEvents AxSkype2 As AxSKYPE4COMLib.AxSkype
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyrightCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToCallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToMSGAContactToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToChangeStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
