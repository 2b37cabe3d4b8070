Public Class frmVenta

    Private Sub VentasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles VentasBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.VentasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrugstoreDataSet)

    End Sub

    Private Sub frmVenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.VentasTableAdapter.FillVentas(Me.DrugstoreDataSet.ventas)

    End Sub
End Class
