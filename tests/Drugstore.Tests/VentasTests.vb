Imports System.Linq

Public Class VentasTests
    Inherits FormTest

    ''' <summary>
    ''' Builds one string per committed grid row, skipping the placeholder new row and cell 0, and
    ''' joins the rest with "/" in invariant culture, so a date shows as "12/15/2026 10:30:00" and
    ''' 3.0F as "3".
    ''' </summary>
    Private Shared Function Sales(form As frmVenta) As String()
        Return form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(
            Function(r) String.Join("/", r.Cells.Cast(Of DataGridViewCell)().Skip(1).Select(Function(c) Convert.ToString(c.Value, Globalization.CultureInfo.InvariantCulture)))).ToArray()
    End Function

    ' Sets the cells from the second on, and types the last value into the cell's editor without leaving it.
    Private Shared Sub Type(row As DataGridViewRow, ParamArray values As Object())
        ' Value i goes to cell i + 1 because cell 0 is skipped; the last value is held back for
        ' the editor.
        For i As Integer = 0 To values.Length - 2
            row.Cells(i + 1).Value = values(i)
        Next
        ' With six values this is cell 6; with four values (the edit below) it is cell 4.
        row.DataGridView.CurrentCell = row.Cells(values.Length)
        row.DataGridView.BeginEdit(True)
        row.DataGridView.EditingControl.Text = Convert.ToString(values.Last(), Globalization.CultureInfo.InvariantCulture)
    End Sub

    <Fact>
    Public Sub SalesAreAddedEditedAndDeletedThroughTheForm()
        Dim fecha As New Date(2026, 12, 15, 10, 30, 0)
        Dim ids As Long() = Nothing
        ' Each block opens a new form, so the later blocks see only what the previous save kept.
        WithDialog(Of frmVenta)(Function(m) m.Button1,
            Sub(f)
                f.BindingNavigatorAddNewItem.PerformClick()
                Type(f.DataGridView1.Rows(f.VentasBindingSource.Position), fecha, 1001L, 7L, 2, 1.5F, 3.0F)
                f.BindingNavigatorAddNewItem.PerformClick()
                Type(f.DataGridView1.Rows(f.VentasBindingSource.Position), fecha.AddDays(1), 1002L, 8L, 1, 4.25F, 4.25F)
                f.VentasBindingNavigatorSaveItem.PerformClick()
            End Sub)
        WithDialog(Of frmVenta)(Function(m) m.Button1,
            Sub(f)
                Assert.Equal({"12/15/2026 10:30:00/1001/7/2/1.5/3", "12/16/2026 10:30:00/1002/8/1/4.25/4.25"}, Sales(f))
                ' The ids are kept so the final block can check that the edit kept the first row's
                ' idm.
                ids = f.DrugstoreDataSet.ventas.Select(Function(v) v.idm).ToArray()
                Assert.All(ids, Sub(idm) Assert.True(idm > 0))
                ' Only cell 4 changes, from 2 to 3; the last cell stays 3, as the final assert
                ' expects.
                Type(f.DataGridView1.Rows(0), fecha, 1001L, 7L, 3)
                ' Moving last first makes the delete remove the 1002 row.
                f.BindingNavigatorMoveLastItem.PerformClick()
                f.BindingNavigatorDeleteItem.PerformClick()
                f.VentasBindingNavigatorSaveItem.PerformClick()
            End Sub)
        WithDialog(Of frmVenta)(Function(m) m.Button1,
            Sub(f)
                Assert.Equal({"12/15/2026 10:30:00/1001/7/3/1.5/3"}, Sales(f))
                Assert.Equal(ids(0), f.DrugstoreDataSet.ventas(0).idm)
            End Sub)
    End Sub

End Class
