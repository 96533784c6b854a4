<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Ingreso_Alumnos_V23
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
        Me.btnIngrsar = New System.Windows.Forms.Button()
        Me.lblMtricula = New System.Windows.Forms.Label()
        Me.txtMatricula = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btnIngrsar
        '
        Me.btnIngrsar.Location = New System.Drawing.Point(160, 97)
        Me.btnIngrsar.Name = "btnIngrsar"
        Me.btnIngrsar.Size = New System.Drawing.Size(75, 23)
        Me.btnIngrsar.TabIndex = 0
        Me.btnIngrsar.Text = "Ingresar"
        Me.btnIngrsar.UseVisualStyleBackColor = True
        '
        'lblMtricula
        '
        Me.lblMtricula.AutoSize = True
        Me.lblMtricula.Location = New System.Drawing.Point(51, 84)
        Me.lblMtricula.Name = "lblMtricula"
        Me.lblMtricula.Size = New System.Drawing.Size(50, 13)
        Me.lblMtricula.TabIndex = 1
        Me.lblMtricula.Text = "Matricula"
        '
        'txtMatricula
        '
        Me.txtMatricula.Location = New System.Drawing.Point(54, 100)
        Me.txtMatricula.Name = "txtMatricula"
        Me.txtMatricula.Size = New System.Drawing.Size(100, 20)
        Me.txtMatricula.TabIndex = 2
        '
        'Ingreso_Alumnos_V23
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.txtMatricula)
        Me.Controls.Add(Me.lblMtricula)
        Me.Controls.Add(Me.btnIngrsar)
        Me.Name = "Ingreso_Alumnos_V23"
        Me.Text = "Ingreso_Alumnos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnIngrsar As System.Windows.Forms.Button
    Friend WithEvents lblMtricula As System.Windows.Forms.Label
    Friend WithEvents txtMatricula As System.Windows.Forms.TextBox
End Class
