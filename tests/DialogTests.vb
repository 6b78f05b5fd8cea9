Public Class DialogTests

    <Fact>
    Public Sub RegShowsTheStoredKeyAndKeepsItOnAWrongKey()
        Ui.Run(Sub()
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

End Class
