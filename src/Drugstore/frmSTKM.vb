''' <summary>
''' On load, fills the dataset's productos table using the FillBySTKMinimo query.
''' </summary>
Public Class frmSTKM

    Private Sub frmSTKM_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.ProductosTableAdapter.FillBySTKMinimo(Me.DrugstoreDataSet.productos)

    End Sub
End Class
