Public Class frmABMCategorias

    Private Sub CategoriasBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles CategoriasBindingNavigatorSaveItem.Click
        Me.Validate()
        WriteTypedField()
        Me.CategoriasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrugstoreDataSet)

    End Sub

    ' Mono does not implement Validate, and its AddNew does not take the field still being typed in:
    ' write it, as Validate does. Handles runs this before the navigator's own AddNew.
    Private Sub WriteTypedField() Handles BindingNavigatorAddNewItem.Click
        For Each binding As Binding In Me.ActiveControl.DataBindings
            binding.WriteValue()
        Next
    End Sub

    Private Sub frmABMCategorias_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono's AddNew stays on the current row: move to the new one after the navigator has added it.
        AddHandler Me.BindingNavigatorAddNewItem.Click, Sub() Me.CategoriasBindingSource.MoveLast()
        Me.CategoriasTableAdapter.Fill(Me.DrugstoreDataSet.categorias)

    End Sub
End Class
