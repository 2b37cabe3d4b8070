Imports System.Linq

''' <summary>
''' Drives frmABMCategorias through adding, editing and deleting categories. After each save it
''' reopens the form from frmMain, so every check reads what the database gave back rather than the
''' form's own rows.
''' </summary>
Public Class CategoriasTests
    Inherits FormTest

    Private Shared Function Open() As frmABMCategorias
        Return OpenFromMain(Of frmABMCategorias)(Function(m) m.btnABMCat)
    End Function

    Private Shared Function Names(form As frmABMCategorias) As String()
        Return form.DrugstoreDataSet.categorias.Select(Function(c) c.nombrecat & "/" & c.Activa).ToArray()
    End Function

    <Fact>
    Public Sub CategoriesAreAddedEditedAndDeletedThroughTheForm()
        Dim form As frmABMCategorias = Open()
        form.BindingNavigatorAddNewItem.PerformClick()
        TypeIn(form.NombrecatTextBox, "Jarabes")
        ' TypeIn left "Jarabes" unwritten in the active text box, so this click must write it
        ' through WriteTypedField before the navigator adds the next row.
        form.BindingNavigatorAddNewItem.PerformClick()
        ' Only the second row is unchecked; the first gets no Check at all, so the True expected
        ' for it comes from the new row alone.
        Check(form.ActivaCheckBox, False)
        TypeIn(form.NombrecatTextBox, "Cremas")
        form.CategoriasBindingNavigatorSaveItem.PerformClick()
        form.Close()

        form = Open()
        Assert.Equal({"Jarabes/True", "Cremas/False"}, Names(form))
        Assert.All(form.DrugstoreDataSet.categorias, Sub(c) Assert.True(c.idcat > 0))
        Assert.Equal(form.DrugstoreDataSet.categorias(0).idcat.ToString(), form.IdcatTextBox.Text)
        Enter(form.NombrecatTextBox, "Jarabes y gotas")
        form.BindingNavigatorMoveLastItem.PerformClick()
        form.BindingNavigatorDeleteItem.PerformClick()
        form.CategoriasBindingNavigatorSaveItem.PerformClick()
        form.Close()

        form = Open()
        Assert.Equal({"Jarabes y gotas/True"}, Names(form))
        form.Close()
    End Sub

End Class
