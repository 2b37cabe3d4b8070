Public Class frmVenta

    Private Sub VentasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles VentasBindingNavigatorSaveItem.Click
        Me.Validate()
        ' The grid keeps a typed cell in its editor until EndEdit, which Mono's Validate does not call.
        Me.DataGridView1.EndEdit()
        Me.VentasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrugstoreDataSet)

    End Sub

    Private Sub frmVenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono's AddNew stays on the current row: move to the new one after the navigator has added it.
        AddHandler Me.BindingNavigatorAddNewItem.Click, Sub() Me.VentasBindingSource.MoveLast()
        Me.VentasTableAdapter.FillVentas(Me.DrugstoreDataSet.ventas)

    End Sub
End Class
