''' <summary>
''' Drives the program's dialogs through Ui, which runs each test body on its message-loop thread.
''' OnNextDialog registers an answer before the click that opens a modal dialog, and the answer
''' presses that dialog's buttons so the blocked click can return. Tests then check which dialogs
''' opened, in what order, and what was left in the settings or on screen.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub RegShowsTheStoredKeyAndKeepsItOnAWrongKey()
        Ui.Run(Sub()
                   ' TCRG is the setting the dialog must show in TextBox2, and it must still hold
                   ' after OK is pressed with a different key typed.
                   Global.braleNex.My.MySettings.Default.TCRG = "stored key"
                   Using dialog As New REG
                       dialog.Show()
                       Assert.Equal("stored key", dialog.TextBox2.Text)
                       dialog.TextBox2.Text = "AAAA-BBBB-CCCC-DDDD"
                       dialog.OK_Button.PerformClick()
                       Assert.Equal(DialogResult.OK, dialog.DialogResult)
                   End Using
                   Assert.Equal("stored key", Global.braleNex.My.MySettings.Default.TCRG)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpInformationOpensTheHelpDialog()
        TestData.Reset()
        Ui.WithMain(Sub(form)
                        Dim opened As Form = Nothing
                        Ui.OnNextDialog(Sub(dialog)
                                            opened = dialog
                                            DirectCast(dialog, help).OK_Button.PerformClick()
                                        End Sub)
                        form.HelpInformationToolStripMenuItem.PerformClick()
                        Assert.IsType(Of help)(opened)
                        Assert.False(opened.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub RegisterOpensRegWhoseButtonOpensTheShopPage()
        TestData.Reset()
        Ui.WithMain(Sub(form)
                        Dim opened As New List(Of Form)
                        ' The second answer is registered inside the first, so it only polls once
                        ' REG is already answered; the next unanswered modal form it finds is the
                        ' one Button1 opens.
                        Ui.OnNextDialog(Sub(reg)
                                            opened.Add(reg)
                                            Ui.OnNextDialog(Sub(shop)
                                                                opened.Add(shop)
                                                                DirectCast(shop, register).OK_Button.PerformClick()
                                                            End Sub)
                                            DirectCast(reg, REG).Button1.PerformClick()
                                            DirectCast(reg, REG).OK_Button.PerformClick()
                                        End Sub)
                        form.RegisterToolStripMenuItem.PerformClick()
                        Assert.Equal({GetType(REG), GetType(register)}, opened.Select(Function(dialog) dialog.GetType()))
                        ' REG must end closed by its OK button, not merely hidden behind the shop
                        ' dialog.
                        Assert.False(opened(0).Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub AboutNamesTheProgramAndItsVersion()
        TestData.Reset()
        Ui.WithMain(Sub(form)
                        Dim message As String = Nothing
                        Ui.OnNextDialog(Sub(box)
                                            message = Ui.TextOf(box)
                                            box.Close()
                                        End Sub)
                        form.AboutToolStripMenuItem.PerformClick()
                        ' The About box's text is collected with TextOf, which also reads the
                        ' message box's own string fields, and must name the assembly's version.
                        Assert.Contains("braleNex version " & GetType(main).Assembly.GetName().Version.ToString, message)
                    End Sub)
    End Sub

End Class
