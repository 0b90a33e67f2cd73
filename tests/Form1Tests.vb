' Drives Form1 as a user would, with the chat client's stand-in in the client's place, and checks
' what the stand-in was asked: its standard output, or the status and mood text that it keeps.
Public Class Form1Tests

    ''' <summary>
    ''' Run swaps Console.Out for a StringWriter so every line the AxSkype and Client classes write
    ''' during act is captured. It shows the form first so its controls are created, disposes it
    ''' through Using, and restores the previous writer in Finally even if act or an assertion
    ''' throws, so later tests still write to the real console.
    ''' </summary>
    Private Shared Function Run(ByVal act As Action(Of Form)) As String
        Dim output As New System.IO.StringWriter()
        Dim previous = Console.Out
        Console.SetOut(output)
        Try
            Using form As New WindowsApplication1.Form1()
                form.Show()
                act(form)
            End Using
        Finally
            Console.SetOut(previous)
        End Try
        Return output.ToString()
    End Function

    ''' <summary>
    ''' Searches nested containers as well and takes the first match; an unknown name gives an empty
    ''' array, so indexing it throws rather than returning Nothing.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Click(ByVal form As Form, ByVal name As String)
        ' CType throws InvalidCastException if the named control is not a Button.
        CType(Find(form, name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartBringsTheWindowUpAndKeepsRunning()
        ' The executable path is wrapped in quotes so a base directory containing spaces stays one
        ' argument to mono.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Using program = Diagnostics.Process.Start("mono", """" & exe & """")
            ' Passes only if the process is still alive after five seconds, then kills it so it
            ' does not outlive the test.
            Threading.Thread.Sleep(5000)
            Dim running = Not program.HasExited
            If running Then program.Kill()
            Assert.True(running)
        End Using
    End Sub

    <Fact>
    Public Sub SendMessageSendsTheMessageBoxToTheContact()
        Dim output = Run(Sub(form)
                             Find(form, "TxtContact").Text = "alice"
                             Find(form, "TxtMessage").Text = "hello there"
                             Click(form, "BtnSend")
                         End Sub)
        ' The expected text matches the format that AxSkype.SendMessage writes: "Message to " &
        ' contact & ": " & text.
        Assert.Contains("Message to alice: hello there", output)
    End Sub

    <Fact>
    Public Sub CallContactCallsTheContact()
        Dim output = Run(Sub(form)
                             Find(form, "TxtContact").Text = "bob"
                             Click(form, "BtnCall")
                         End Sub)
        Assert.Contains("Call to bob", output)
    End Sub

    <Fact>
    Public Sub EachStatusButtonSetsItsOwnStatus()
        Run(Sub(form)
                Dim client = CType(Find(form, "AxSkype1"), AxSKYPE4COMLib.AxSkype)
                ' The status field defaults to cusOnline, the enum's zero value. Each pair's
                ' status differs from the one before it, so a button that sets nothing fails its
                ' assertion.
                For Each pair In {Tuple.Create("BtnOffline", SKYPE4COMLib.TUserStatus.cusOffline),
                                  Tuple.Create("BtnOnline", SKYPE4COMLib.TUserStatus.cusOnline),
                                  Tuple.Create("BtnAway", SKYPE4COMLib.TUserStatus.cusAway),
                                  Tuple.Create("BtnDoNotDisturb", SKYPE4COMLib.TUserStatus.cusDoNotDisturb),
                                  Tuple.Create("BtnInvisible", SKYPE4COMLib.TUserStatus.cusInvisible)}
                    Click(form, pair.Item1)
                    Assert.Equal(pair.Item2, client.CurrentUserStatus)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub MoodTextFollowsTheMoodBoxIncludingClearing()
        Run(Sub(form)
                Dim client = CType(Find(form, "AxSkype1"), AxSKYPE4COMLib.AxSkype)
                Find(form, "TxtMood").Text = "busy"
                ' Each assertion follows its assignment directly, so the profile must already hold
                ' the new text. The empty string case checks that clearing is passed on rather
                ' than skipped.
                Assert.Equal("busy", client.CurrentUserProfile.MoodText)
                Find(form, "TxtMood").Text = ""
                Assert.Equal("", client.CurrentUserProfile.MoodText)
            End Sub)
    End Sub

    <Fact>
    Public Sub OpenAndCloseStartAndShutDownTheClient()
        Dim output = Run(Sub(form)
                             Click(form, "BtnOpen")
                             Click(form, "BtnClose")
                         End Sub)
        ' The two lines must be adjacent, so start has to come before shutdown with nothing in
        ' between. The Booleans concatenate as "False".
        Assert.Contains("Client start: False, False" & Environment.NewLine & "Client shutdown", output)
    End Sub

    <Fact>
    Public Sub AboutAndHelpItemsShowTheirMessageBoxes()
        Run(Sub(form)
                Dim boxes = 0
                ' The timer ticks every 200 ms while a clicked item's box is open, closing and
                ' counting each open form other than the tested one. ToList copies the list first
                ' because closing a form changes Application.OpenForms.
                Using closer As New Timer With {.Interval = 200}
                    AddHandler closer.Tick, Sub()
                                                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToList()
                                                    boxes += 1
                                                    box.Close()
                                                Next
                                            End Sub
                    closer.Start()
                    For Each item In {Tuple.Create("AboutToolStripMenuItem", "VersionToolStripMenuItem", 1),
                                      Tuple.Create("AboutToolStripMenuItem", "CopyrightCToolStripMenuItem", 2),
                                      Tuple.Create("HelpToolStripMenuItem", "HowToCallToolStripMenuItem", 1),
                                      Tuple.Create("HelpToolStripMenuItem", "HowToMSGAContactToolStripMenuItem", 1),
                                      Tuple.Create("HelpToolStripMenuItem", "HowToChangeStatusToolStripMenuItem", 1)}
                        boxes = 0
                        CType(form.MainMenuStrip.Items(item.Item1), ToolStripMenuItem).DropDownItems(item.Item2).PerformClick()
                        Assert.Equal(item.Item3, boxes)
                    Next
                End Using
            End Sub)
    End Sub

End Class
