Public Class frmABMCategorias

    Private Sub CategoriasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles CategoriasBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.CategoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrugstoreDataSet)

    End Sub

    Private Sub frmABMCategorias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.CategoriasTableAdapter.Fill(Me.DrugstoreDataSet.categorias)

    End Sub
End Class
