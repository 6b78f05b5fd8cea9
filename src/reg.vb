''' <summary>
''' Lets the user enter a registration code: on load, TextBox2 is filled from the stored TCRG
''' setting, and OK writes the text back only when it matches one of three fixed codes. Button1
''' opens the register dialog modally.
''' </summary>
Public Class REG

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Only an exact match with one of these codes is saved. Any other text leaves the stored
        ' setting unchanged, but the dialog still closes with an OK result.
        If TextBox2.Text = "ASGF-ITUF-OKED-PEOK" Or TextBox2.Text = "YHDU-DOKSO-MCNS-PWOL" Or TextBox2.Text = "MDND-PWLK-OWKD-PWLD" Then
            My.Settings.TCRG = TextBox2.Text
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The register dialog is shown modally and disposed once it closes.
        Dim sd As New register
        sd.ShowDialog()
        sd.Dispose()

    End Sub

    Private Sub REG_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox2.Text = My.Settings.TCRG
    End Sub

End Class
