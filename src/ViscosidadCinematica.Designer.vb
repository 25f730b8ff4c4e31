<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViscosidadCinematica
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ViscosidadCinematica))
        Me.UdsViscosidadCinematica = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'UdsViscosidadCinematica
        '
        Me.UdsViscosidadCinematica.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.UdsViscosidadCinematica.FormattingEnabled = True
        Me.UdsViscosidadCinematica.Items.AddRange(New Object() {"m2/s", "cSt", "cm2/s", "ft2/s"})
        Me.UdsViscosidadCinematica.Location = New System.Drawing.Point(162, 23)
        Me.UdsViscosidadCinematica.Name = "UdsViscosidadCinematica"
        Me.UdsViscosidadCinematica.Size = New System.Drawing.Size(75, 21)
        Me.UdsViscosidadCinematica.TabIndex = 22
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(56, 21)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(98, 20)
        Me.TextBox1.TabIndex = 21
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(56, 62)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(181, 23)
        Me.Button1.TabIndex = 23
        Me.Button1.Text = "Aceptar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ViscosidadCinematica
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 101)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.UdsViscosidadCinematica)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ViscosidadCinematica"
        Me.Text = "Viscosidad Cinemática"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UdsViscosidadCinematica As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
