Imports System.Data
Imports System.Linq
Imports Drugstore.drugstoreDataSetTableAdapters

' Drives the program's forms the way frmMain opens them, against the SQL Server stand-in that the
' test command starts.
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        EmptyDatabase()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
            form.Dispose()
        Next
    End Sub

End Class

Friend Module TestSupport

    Public Sub EmptyDatabase()
        Dim data As New drugstoreDataSet()
        Dim manager As New TableAdapterManager With {
            .categoriasTableAdapter = New categoriasTableAdapter(),
            .productosTableAdapter = New productosTableAdapter(),
            .ventasTableAdapter = New ventasTableAdapter()}
        manager.categoriasTableAdapter.Fill(data.categorias)
        manager.productosTableAdapter.Fill(data.productos)
        manager.ventasTableAdapter.FillVentas(data.ventas)
        For Each table As DataTable In data.Tables
            For Each row As DataRow In table.Rows.Cast(Of DataRow)().ToList()
                row.Delete()
            Next
        Next
        manager.UpdateAll(data)
    End Sub

    Public Function AddCategory(name As String) As Long
        Dim data As New drugstoreDataSet()
        Dim row As drugstoreDataSet.categoriasRow = data.categorias.AddcategoriasRow(name, True)
        Dim manager As New TableAdapterManager With {.categoriasTableAdapter = New categoriasTableAdapter()}
        manager.UpdateAll(data)
        Return row.idcat
    End Function

    Public Function AddProduct(categoria As Long, descripcion As String, stock As Long, stockminimo As Long) As Long
        Dim data As New drugstoreDataSet()
        Dim row As drugstoreDataSet.productosRow = data.productos.AddproductosRow(categoria, descripcion, "LAB-7", stock, stockminimo, 1.5F, 2.25F, True)
        Dim manager As New TableAdapterManager With {.productosTableAdapter = New productosTableAdapter()}
        manager.UpdateAll(data)
        Return row.id
    End Function

    Public Function MainForm() As frmMain
        Dim main As frmMain = Drugstore.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    ' Clicks a button of frmMain that shows a form modeless, and hands back that form.
    Public Function OpenFromMain(Of T As Form)(button As Func(Of frmMain, Button)) As T
        button(MainForm()).PerformClick()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ' Clicks a button of frmMain that opens a dialog, runs check on the dialog while it is shown, then closes it.
    Public Sub WithDialog(Of T As Form)(button As Func(Of frmMain, Button), check As Action(Of T))
        Dim failure As Exception = Nothing
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub(sender, e)
                     Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                     If dialog Is Nothing OrElse Not dialog.Visible Then Return
                     RemoveHandler Application.Idle, onIdle
                     Try
                         check(dialog)
                     Catch ex As Exception
                         failure = ex
                     End Try
                     dialog.Close()
                 End Sub
        AddHandler Application.Idle, onIdle
        button(MainForm()).PerformClick()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Types a value into a bound control and leaves it, so that its binding writes the value to the row.
    Public Sub Enter(control As Control, value As String)
        control.Text = value
        control.DataBindings(0).WriteValue()
    End Sub

    ' Types a value into a control and stays in it, as a last field before "Guardar datos" or "Agregar nuevo".
    Public Sub TypeIn(control As Control, value As String)
        control.FindForm().ActiveControl = control
        control.Text = value
    End Sub

    Public Sub Pick(combo As ComboBox, text As String)
        combo.SelectedIndex = combo.FindStringExact(text)
        combo.DataBindings(0).WriteValue()
    End Sub

    Public Sub Check(box As CheckBox, value As Boolean)
        box.Checked = value
        box.DataBindings(0).WriteValue()
    End Sub

End Module
