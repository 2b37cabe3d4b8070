''' <summary>
''' Main menu that opens the other forms through their default instances: the category and product
''' forms open modelessly, while the minimum-stock and sale forms open modally.
''' </summary>
Public Class frmMain

    Private Sub btnABMCat_Click(sender As System.Object, e As System.EventArgs) Handles btnABMCat.Click
        frmABMCategorias.Show()
    End Sub

    Private Sub btnProductos_Click(sender As System.Object, e As System.EventArgs) Handles btnProductos.Click
        frmABMProductos.Show()
    End Sub

    Private Sub btnSTKMinimo_Click(sender As System.Object, e As System.EventArgs) Handles btnSTKMinimo.Click
        ' ShowDialog blocks this menu until the dialog closes.
        frmSTKM.ShowDialog()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        frmVenta.ShowDialog()
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
