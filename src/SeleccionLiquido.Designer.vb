<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SeleccionLiquido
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SeleccionLiquido))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Liquido = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ViscosidadDinamica = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Densidad = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Liquido, Me.ViscosidadDinamica, Me.Densidad})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 51)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(648, 228)
        Me.DataGridView1.TabIndex = 0
        '
        'Liquido
        '
        Me.Liquido.HeaderText = "Líquido"
        Me.Liquido.Name = "Liquido"
        Me.Liquido.ReadOnly = True
        Me.Liquido.Width = 385
        '
        'ViscosidadDinamica
        '
        Me.ViscosidadDinamica.HeaderText = "Viscosidad Dinámica (Pa·s)"
        Me.ViscosidadDinamica.Name = "ViscosidadDinamica"
        Me.ViscosidadDinamica.ReadOnly = True
        '
        'Densidad
        '
        Me.Densidad.HeaderText = "Densidad (kg/m3)"
        Me.Densidad.Name = "Densidad"
        Me.Densidad.ReadOnly = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(249, 306)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SeleccionLiquido
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 358)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SeleccionLiquido"
        Me.Text = "SeleccionLiquido"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Liquido As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ViscosidadDinamica As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Densidad As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
