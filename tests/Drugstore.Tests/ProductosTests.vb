Imports System.Data
Imports System.Linq

''' <summary>
''' Drives frmABMProductos against the database: adding, editing and deleting products, refusing a
''' product without a category, filtering by description, and retrying a save that failed on a
''' concurrency conflict. Each test seeds categories and products through TestSupport's table
''' adapters and then works through the form's controls. It checks either the form's dataset after
''' reopening the form or the table read afresh with a new adapter.
''' </summary>
Public Class ProductosTests
    Inherits FormTest

    Private Shared Function Open() As frmABMProductos
        Return OpenFromMain(Of frmABMProductos)(Function(m) m.btnProductos)
    End Function

    ' Fills every field but the stock.
    Private Shared Sub Fill(form As frmABMProductos, categoria As String, descripcion As String)
        ' Passing Nothing leaves the combo untouched, so the new row's categoriaID stays null;
        ' ProductWithoutCategoryIsRefusedAndNothingIsWritten relies on this.
        If categoria IsNot Nothing Then Pick(form.ComboBox1, categoria)
        Enter(form.DescripcionTextBox, descripcion)
        Enter(form.CodproveedorTextBox, "LAB-7")
        Enter(form.StockminimoTextBox, "3")
        Enter(form.PreciodecostoTextBox, "1.5")
        Enter(form.PreciodeventaTextBox, "2.25")
        Check(form.ActivoCheckBox, True)
    End Sub

    Private Shared Function Products(form As frmABMProductos) As String()
        Return form.DrugstoreDataSet.productos.Select(Function(p) String.Join("/", p.categoriaID, p.descripcion, p.codproveedor, p.stock, p.stockminimo, p.preciodecosto, p.preciodeventa, p.activo)).ToArray()
    End Function

    <Fact>
    Public Sub ProductsAreAddedEditedAndDeletedThroughTheForm()
        AddCategory("Analgésicos")
        Dim jarabes As Long = AddCategory("Jarabes")
        Dim form As frmABMProductos = Open()
        form.BindingNavigatorAddNewItem.PerformClick()
        Fill(form, "Jarabes", "Jarabe para la tos")
        ' The stock is typed last and left in the active box, so the next AddNew click must write
        ' it to the row.
        TypeIn(form.StockTextBox, "10")
        form.BindingNavigatorAddNewItem.PerformClick()
        Fill(form, "Jarabes", "Jarabe de miel")
        TypeIn(form.StockTextBox, "4")
        form.ProductosBindingNavigatorSaveItem.PerformClick()
        form.Close()

        form = Open()
        Assert.Equal({jarabes & "/Jarabe para la tos/LAB-7/10/3/1.5/2.25/True", jarabes & "/Jarabe de miel/LAB-7/4/3/1.5/2.25/True"}, Products(form))
        Assert.All(form.DrugstoreDataSet.productos, Sub(p) Assert.True(p.id > 0))
        ' The combo shows the name of the first row's category, not its categoriaID.
        Assert.Equal("Jarabes", form.ComboBox1.Text)
        Enter(form.StockTextBox, "7")
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        form.ProductosBindingNavigatorSaveItem.PerformClick()
        form.Close()

        form = Open()
        Assert.Equal({jarabes & "/Jarabe para la tos/LAB-7/7/3/1.5/2.25/True"}, Products(form))
    End Sub

    <Fact>
    Public Sub ProductWithoutCategoryIsRefusedAndNothingIsWritten()
        AddCategory("Jarabes")
        Dim form As frmABMProductos = Open()
        form.BindingNavigatorAddNewItem.PerformClick()
        Fill(form, Nothing, "Jarabe para la tos")
        TypeIn(form.StockTextBox, "10")
        ' The null categoriaID makes the save throw, and the next line reads the table afresh to
        ' show that nothing reached it.
        Assert.Throws(Of NoNullAllowedException)(Sub() form.ProductosBindingNavigatorSaveItem.PerformClick())
        Assert.Empty(New drugstoreDataSetTableAdapters.productosTableAdapter().GetData())
    End Sub

    <Fact>
    Public Sub SearchKeepsTheProductsWhoseDescriptionHoldsTheText()
        Dim categoria As Long = AddCategory("Varios")
        ' A quote, a percent sign and brackets in the descriptions check that the search text is
        ' matched literally, not as filter syntax.
        For Each descripcion As String In {"Ibuprofeno 400", "Ibuprofeno 600", "Paracetamol 500", "Crema D'Agua", "Gel 50% [aloe]"}
            AddProduct(categoria, descripcion, 5, 1)
        Next
        Dim form As frmABMProductos = Open()
        Dim shown = Function() form.ProductosBindingSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("descripcion"))).ToArray()

        Assert.True(form.txtBuscoDesc.Width >= 100)
        ' The position is moved to the last row before filtering, so the check after the filter
        ' shows that it lands on the first match.
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.txtBuscoDesc.Text = "profeno"
        Assert.Equal({"Ibuprofeno 400", "Ibuprofeno 600"}, shown())
        Assert.Equal("Ibuprofeno 400", form.DescripcionTextBox.Text)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal("Ibuprofeno 600", form.DescripcionTextBox.Text)
        form.txtBuscoDesc.Text = "D'Ag"
        Assert.Equal({"Crema D'Agua"}, shown())
        form.txtBuscoDesc.Text = "50% [a"
        Assert.Equal({"Gel 50% [aloe]"}, shown())
        ' A text of blanks only counts as no filter: all five products come back.
        form.txtBuscoDesc.Text = "   "
        Assert.Equal(5, shown().Length)
        form.txtBuscoDesc.Text = "500"
        Assert.Equal({"Paracetamol 500"}, shown())
        form.ProductosLimpiarBindingItem.PerformClick()
        Assert.Equal(5, shown().Length)
        Assert.Equal("", form.txtBuscoDesc.Text)
    End Sub

    <Fact>
    Public Sub FailedSaveWritesNothingAndCanBeRepeated()
        Dim categoria As Long = AddCategory("Jarabes")
        Dim stale As Long = AddProduct(categoria, "Jarabe viejo", 5, 1)
        Dim form As frmABMProductos = Open()
        ' Someone else deletes the product while the form shows it.
        Dim other As frmABMProductos = New frmABMProductos()
        other.Show()
        ' The second form's current row is the one seeded product, so this deletes stale from the
        ' database.
        other.BindingNavigatorDeleteItem.PerformClick()
        other.ProductosBindingNavigatorSaveItem.PerformClick()
        other.Close()

        form.BindingNavigatorAddNewItem.PerformClick()
        Fill(form, "Jarabes", "Jarabe nuevo")
        Enter(form.StockTextBox, "10")
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Enter(form.StockTextBox, "9")
        ' Saving the edit of the deleted row throws, and the empty table afterwards shows that the
        ' new row was not kept either.
        Assert.Throws(Of DBConcurrencyException)(Sub() form.ProductosBindingNavigatorSaveItem.PerformClick())
        Assert.Empty(New drugstoreDataSetTableAdapters.productosTableAdapter().GetData())

        ' Dropping the stale row from the dataset leaves only the pending insert, so the same save
        ' now succeeds.
        form.DrugstoreDataSet.productos.RemoveproductosRow(form.DrugstoreDataSet.productos.FindByid(stale))
        form.ProductosBindingNavigatorSaveItem.PerformClick()
        Assert.Equal({"Jarabe nuevo"}, New drugstoreDataSetTableAdapters.productosTableAdapter().GetData().Select(Function(p) p.descripcion))
    End Sub

End Class
