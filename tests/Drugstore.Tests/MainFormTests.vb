''' <summary>
''' Checks frmMain's caption and the texts of its four buttons. It then opens the two modeless forms
''' through OpenFromMain, and collects the captions of the two dialogs while each is shown.
''' </summary>
Public Class MainFormTests
    Inherits FormTest

    <Fact>
    Public Sub MainFormShowsItsFourButtonsAndEachOpensItsForm()
        Dim main As frmMain = MainForm()
        Assert.Equal("Drugstore Control", main.Text)
        Assert.Equal({"ABM Categorias", "ABM Productos", "Stock Mínimo", "Ventas"}, {main.btnABMCat.Text, main.btnProductos.Text, main.btnSTKMinimo.Text, main.Button1.Text})

        OpenFromMain(Of frmABMCategorias)(Function(m) m.btnABMCat).Close()
        OpenFromMain(Of frmABMProductos)(Function(m) m.btnProductos).Close()
        Dim shown As New List(Of String)
        WithDialog(Of frmSTKM)(Function(m) m.btnSTKMinimo, Sub(f) shown.Add(f.Text))
        WithDialog(Of frmVenta)(Function(m) m.Button1, Sub(f) shown.Add(f.Text))
        Assert.Equal({"Consulta de Stock mínimo", "Ventas"}, shown)
    End Sub

End Class
