<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.btnABMCat = New System.Windows.Forms.Button()
        Me.btnProductos = New System.Windows.Forms.Button()
        Me.btnSTKMinimo = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnABMCat
        '
        Me.btnABMCat.Location = New System.Drawing.Point(13, 23)
        Me.btnABMCat.Name = "btnABMCat"
        Me.btnABMCat.Size = New System.Drawing.Size(337, 52)
        Me.btnABMCat.TabIndex = 0
        Me.btnABMCat.Text = "ABM Categorias"
        Me.btnABMCat.UseVisualStyleBackColor = True
        '
        'btnProductos
        '
        Me.btnProductos.Location = New System.Drawing.Point(13, 81)
        Me.btnProductos.Name = "btnProductos"
        Me.btnProductos.Size = New System.Drawing.Size(337, 52)
        Me.btnProductos.TabIndex = 1
        Me.btnProductos.Text = "ABM Productos"
        Me.btnProductos.UseVisualStyleBackColor = True
        '
        'btnSTKMinimo
        '
        Me.btnSTKMinimo.Location = New System.Drawing.Point(14, 139)
        Me.btnSTKMinimo.Name = "btnSTKMinimo"
        Me.btnSTKMinimo.Size = New System.Drawing.Size(161, 52)
        Me.btnSTKMinimo.TabIndex = 2
        Me.btnSTKMinimo.Text = "Stock Mínimo"
        Me.ToolTip1.SetToolTip(Me.btnSTKMinimo, "Ver stock mínimo")
        Me.btnSTKMinimo.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(189, 139)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 52)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Ventas"
        Me.ToolTip1.SetToolTip(Me.Button1, "Ver stock mínimo")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 320)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnSTKMinimo)
        Me.Controls.Add(Me.btnProductos)
        Me.Controls.Add(Me.btnABMCat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Drugstore Control"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnABMCat As System.Windows.Forms.Button
    Friend WithEvents btnProductos As System.Windows.Forms.Button
    Friend WithEvents btnSTKMinimo As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Button1 As Button
End Class
