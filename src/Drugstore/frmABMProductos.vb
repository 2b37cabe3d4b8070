Public Class frmABMProductos

    Private Sub ProductosBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles ProductosBindingNavigatorSaveItem.Click
        ' Validate and EndEdit push the pending edit into the row. Without them, UpdateAll skips
        ' it.
        Me.Validate()
        WriteTypedField()
        Me.ProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DrugstoreDataSet)

    End Sub

    ' Mono does not implement Validate, and its AddNew does not take the field still being typed in:
    ' write it, as Validate does. Handles runs this before the navigator's own AddNew.
    Private Sub WriteTypedField() Handles BindingNavigatorAddNewItem.Click
        For Each binding As Binding In Me.ActiveControl.DataBindings
            binding.WriteValue()
        Next
    End Sub

    Private Sub frmABMProductos_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Mono sizes an empty ToolStripTextBox by its text, to nothing: keep the search box wide enough to type in.
        Me.txtBuscoDesc.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        ' Mono's AddNew stays on the current row: move to the new one after the navigator has added it.
        AddHandler Me.BindingNavigatorAddNewItem.Click, Sub() Me.ProductosBindingSource.MoveLast()
        Me.CategoriasTableAdapter.Fill(Me.DrugstoreDataSet.categorias)
        Me.ProductosTableAdapter.Fill(Me.DrugstoreDataSet.productos)

    End Sub

    Private Sub FillByActivaToolStripButton_Click(sender As System.Object, e As System.EventArgs)
        Try
            Me.CategoriasTableAdapter.FillByActiva(Me.DrugstoreDataSet.categorias)
        Catch ex As System.Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub ProductosLimpiarBindingItem_Click(sender As System.Object, e As System.EventArgs) Handles ProductosLimpiarBindingItem.Click
        Me.ProductosBindingSource.RemoveFilter()
        txtBuscoDesc.Text = ""
    End Sub

    Private Sub txtBuscoDesc_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBuscoDesc.TextChanged
        ' Blank or spaces-only input clears the filter instead of applying one.
        If Trim(txtBuscoDesc.Text) = "" Then
            Me.ProductosBindingSource.RemoveFilter()
        Else
            ' Both * and % act as wildcards here, so the text matches anywhere in the description.
            ' Single quotes are doubled to keep the literal closed, and *, %, [ and ] typed in the text
            ' are bracketed so that they match themselves.
            ' Mono keeps a position past a shorter list: the search starts from the first row.
            Me.ProductosBindingSource.MoveFirst()
            Me.ProductosBindingSource.Filter = "descripcion LIKE '*" & Replace(System.Text.RegularExpressions.Regex.Replace(Trim(txtBuscoDesc.Text), "[*%\[\]]", "[$0]"), "'", "''") + "%'"
        End If
    End Sub

    Private Sub txtBuscoDesc_Click(sender As System.Object, e As System.EventArgs) Handles txtBuscoDesc.Click

    End Sub
End Class
