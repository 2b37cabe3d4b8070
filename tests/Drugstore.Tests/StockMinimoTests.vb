Imports System.Linq

''' <summary>
''' Seeds products whose stock is below, at and above a minimum of 5. It then checks that frmSTKM's
''' grid, read while the dialog is shown, lists only the first two, by the description in the grid's
''' second column.
''' </summary>
Public Class StockMinimoTests
    Inherits FormTest

    <Fact>
    Public Sub ListsTheProductsAtOrUnderTheirMinimum()
        Dim categoria As Long = AddCategory("Varios")
        AddProduct(categoria, "Bajo", 1, 5)
        AddProduct(categoria, "Justo", 5, 5)
        AddProduct(categoria, "Sobra", 9, 5)
        Dim listed As String() = Nothing
        WithDialog(Of frmSTKM)(Function(m) m.btnSTKMinimo,
                               Sub(f) listed = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
        Assert.Equal({"Bajo", "Justo"}, listed)
    End Sub

End Class
