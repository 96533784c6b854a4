<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EC_V1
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
        Me.CMSEC10 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC09 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC12 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC04 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem53 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem54 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem55 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem56 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC03 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem52 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC02 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC01 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Apagar = New System.Windows.Forms.Button()
        Me.ReiniciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuspenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApagarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMSEC11 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Encender = New System.Windows.Forms.Button()
        Me.Cerrar_Sesion = New System.Windows.Forms.Button()
        Me.Reiniciar = New System.Windows.Forms.Button()
        Me.CMSEC10.SuspendLayout()
        Me.CMSEC09.SuspendLayout()
        Me.CMSEC12.SuspendLayout()
        Me.CMSEC04.SuspendLayout()
        Me.CMSEC03.SuspendLayout()
        Me.CMSEC02.SuspendLayout()
        Me.CMSEC01.SuspendLayout()
        Me.CMSEC11.SuspendLayout()
        Me.SuspendLayout()
        '
        'CMSEC10
        '
        Me.CMSEC10.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12})
        Me.CMSEC10.Name = "ContextMenuStrip1"
        Me.CMSEC10.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem9.Text = "Encender"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem10.Text = "Apagar"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem11.Text = "Suspender"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem12.Text = "Reiniciar"
        '
        'CMSEC09
        '
        Me.CMSEC09.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8})
        Me.CMSEC09.Name = "ContextMenuStrip1"
        Me.CMSEC09.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem5.Text = "Encender"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem6.Text = "Apagar"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem7.Text = "Suspender"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem8.Text = "Reiniciar"
        '
        'CMSEC12
        '
        Me.CMSEC12.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.CMSEC12.Name = "ContextMenuStrip1"
        Me.CMSEC12.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem1.Text = "Encender"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem2.Text = "Apagar"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem3.Text = "Suspender"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem4.Text = "Reiniciar"
        '
        'CMSEC04
        '
        Me.CMSEC04.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem53, Me.ToolStripMenuItem54, Me.ToolStripMenuItem55, Me.ToolStripMenuItem56})
        Me.CMSEC04.Name = "ContextMenuStrip1"
        Me.CMSEC04.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem53
        '
        Me.ToolStripMenuItem53.Name = "ToolStripMenuItem53"
        Me.ToolStripMenuItem53.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem53.Text = "Encender"
        '
        'ToolStripMenuItem54
        '
        Me.ToolStripMenuItem54.Name = "ToolStripMenuItem54"
        Me.ToolStripMenuItem54.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem54.Text = "Apagar"
        '
        'ToolStripMenuItem55
        '
        Me.ToolStripMenuItem55.Name = "ToolStripMenuItem55"
        Me.ToolStripMenuItem55.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem55.Text = "Suspender"
        '
        'ToolStripMenuItem56
        '
        Me.ToolStripMenuItem56.Name = "ToolStripMenuItem56"
        Me.ToolStripMenuItem56.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem56.Text = "Reiniciar"
        '
        'CMSEC03
        '
        Me.CMSEC03.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem49, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem52})
        Me.CMSEC03.Name = "ContextMenuStrip1"
        Me.CMSEC03.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem49.Text = "Encender"
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem50.Text = "Apagar"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem51.Text = "Suspender"
        '
        'ToolStripMenuItem52
        '
        Me.ToolStripMenuItem52.Name = "ToolStripMenuItem52"
        Me.ToolStripMenuItem52.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem52.Text = "Reiniciar"
        '
        'CMSEC02
        '
        Me.CMSEC02.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28})
        Me.CMSEC02.Name = "ContextMenuStrip1"
        Me.CMSEC02.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem25.Text = "Encender"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem26.Text = "Apagar"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem27.Text = "Suspender"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem28.Text = "Reiniciar"
        '
        'CMSEC01
        '
        Me.CMSEC01.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16})
        Me.CMSEC01.Name = "ContextMenuStrip1"
        Me.CMSEC01.Size = New System.Drawing.Size(130, 92)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem13.Text = "Encender"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem14.Text = "Apagar"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem15.Text = "Suspender"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(129, 22)
        Me.ToolStripMenuItem16.Text = "Reiniciar"
        '
        'Apagar
        '
        Me.Apagar.Location = New System.Drawing.Point(84, 50)
        Me.Apagar.Name = "Apagar"
        Me.Apagar.Size = New System.Drawing.Size(75, 23)
        Me.Apagar.TabIndex = 36
        Me.Apagar.Text = "Apagar"
        Me.Apagar.UseVisualStyleBackColor = True
        '
        'ReiniciarToolStripMenuItem
        '
        Me.ReiniciarToolStripMenuItem.Name = "ReiniciarToolStripMenuItem"
        Me.ReiniciarToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ReiniciarToolStripMenuItem.Text = "Reiniciar"
        '
        'SuspenderToolStripMenuItem
        '
        Me.SuspenderToolStripMenuItem.Name = "SuspenderToolStripMenuItem"
        Me.SuspenderToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SuspenderToolStripMenuItem.Text = "Suspender"
        '
        'ApagarToolStripMenuItem
        '
        Me.ApagarToolStripMenuItem.Name = "ApagarToolStripMenuItem"
        Me.ApagarToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ApagarToolStripMenuItem.Text = "Apagar"
        '
        'EncenderToolStripMenuItem
        '
        Me.EncenderToolStripMenuItem.Name = "EncenderToolStripMenuItem"
        Me.EncenderToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.EncenderToolStripMenuItem.Text = "Encender"
        '
        'CMSEC11
        '
        Me.CMSEC11.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EncenderToolStripMenuItem, Me.ApagarToolStripMenuItem, Me.SuspenderToolStripMenuItem, Me.ReiniciarToolStripMenuItem})
        Me.CMSEC11.Name = "ContextMenuStrip1"
        Me.CMSEC11.Size = New System.Drawing.Size(130, 92)
        '
        'Encender
        '
        Me.Encender.Location = New System.Drawing.Point(-1, 50)
        Me.Encender.Name = "Encender"
        Me.Encender.Size = New System.Drawing.Size(79, 23)
        Me.Encender.TabIndex = 39
        Me.Encender.Text = "Encender"
        Me.Encender.UseVisualStyleBackColor = True
        '
        'Cerrar_Sesion
        '
        Me.Cerrar_Sesion.Location = New System.Drawing.Point(242, 50)
        Me.Cerrar_Sesion.Name = "Cerrar_Sesion"
        Me.Cerrar_Sesion.Size = New System.Drawing.Size(79, 23)
        Me.Cerrar_Sesion.TabIndex = 38
        Me.Cerrar_Sesion.Text = "Hibernar"
        Me.Cerrar_Sesion.UseVisualStyleBackColor = True
        '
        'Reiniciar
        '
        Me.Reiniciar.Location = New System.Drawing.Point(161, 50)
        Me.Reiniciar.Name = "Reiniciar"
        Me.Reiniciar.Size = New System.Drawing.Size(75, 23)
        Me.Reiniciar.TabIndex = 37
        Me.Reiniciar.Text = "Reiniciar"
        Me.Reiniciar.UseVisualStyleBackColor = True
        '
        'EC_V1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 128)
        Me.Controls.Add(Me.Apagar)
        Me.Controls.Add(Me.Encender)
        Me.Controls.Add(Me.Cerrar_Sesion)
        Me.Controls.Add(Me.Reiniciar)
        Me.Name = "EC_V1"
        Me.Text = "V1"
        Me.CMSEC10.ResumeLayout(False)
        Me.CMSEC09.ResumeLayout(False)
        Me.CMSEC12.ResumeLayout(False)
        Me.CMSEC04.ResumeLayout(False)
        Me.CMSEC03.ResumeLayout(False)
        Me.CMSEC02.ResumeLayout(False)
        Me.CMSEC01.ResumeLayout(False)
        Me.CMSEC11.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CMSEC10 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC09 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC12 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC04 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem54 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC03 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC02 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC01 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Apagar As System.Windows.Forms.Button
    Friend WithEvents ReiniciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuspenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApagarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CMSEC11 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Encender As System.Windows.Forms.Button
    Friend WithEvents Cerrar_Sesion As System.Windows.Forms.Button
    Friend WithEvents Reiniciar As System.Windows.Forms.Button
End Class
