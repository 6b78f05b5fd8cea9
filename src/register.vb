''' <summary>
''' Shows a product-list web page in WebBrowser1 when the dialog loads. OK and Cancel close the
''' dialog with the matching result, which the REG dialog does not inspect.
''' </summary>
Public Class register

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Navigate starts loading the page and returns at once, so the page may finish after the
        ' dialog appears.
        WebBrowser1.Navigate("http://www.vendor.example/EShop/ProductList.aspx?CategoryID=101648a1-f395-4b7c-8868-d3d6036cad63")
    End Sub
End Class
