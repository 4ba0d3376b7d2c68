<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveDocument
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
        Me.CheckBoxPermissionDate1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxHabilitarFechaLimite = New System.Windows.Forms.CheckBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.CheckBoxRead_only = New System.Windows.Forms.CheckBox()
        Me.TextBoxNameCreator = New System.Windows.Forms.TextBox()
        Me.TextBoxNameDestinatary = New System.Windows.Forms.TextBox()
        Me.LabelEtiCreator = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CheckBoxPermissionDate1
        '
        Me.CheckBoxPermissionDate1.AutoSize = True
        Me.CheckBoxPermissionDate1.Location = New System.Drawing.Point(112, 88)
        Me.CheckBoxPermissionDate1.Name = "CheckBoxPermissionDate1"
        Me.CheckBoxPermissionDate1.Size = New System.Drawing.Size(135, 17)
        Me.CheckBoxPermissionDate1.TabIndex = 0
        Me.CheckBoxPermissionDate1.Text = "Mostrar fecha creacion"
        Me.CheckBoxPermissionDate1.UseVisualStyleBackColor = True
        '
        'CheckBoxHabilitarFechaLimite
        '
        Me.CheckBoxHabilitarFechaLimite.AutoSize = True
        Me.CheckBoxHabilitarFechaLimite.Location = New System.Drawing.Point(112, 120)
        Me.CheckBoxHabilitarFechaLimite.Name = "CheckBoxHabilitarFechaLimite"
        Me.CheckBoxHabilitarFechaLimite.Size = New System.Drawing.Size(97, 17)
        Me.CheckBoxHabilitarFechaLimite.TabIndex = 1
        Me.CheckBoxHabilitarFechaLimite.Text = "Fecha limite on"
        Me.CheckBoxHabilitarFechaLimite.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(464, 400)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(104, 32)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.Text = "Button1"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'CheckBoxRead_only
        '
        Me.CheckBoxRead_only.AutoSize = True
        Me.CheckBoxRead_only.Location = New System.Drawing.Point(112, 160)
        Me.CheckBoxRead_only.Name = "CheckBoxRead_only"
        Me.CheckBoxRead_only.Size = New System.Drawing.Size(82, 17)
        Me.CheckBoxRead_only.TabIndex = 3
        Me.CheckBoxRead_only.Text = "Solo lectura"
        Me.CheckBoxRead_only.UseVisualStyleBackColor = True
        '
        'TextBoxNameCreator
        '
        Me.TextBoxNameCreator.Location = New System.Drawing.Point(184, 208)
        Me.TextBoxNameCreator.Name = "TextBoxNameCreator"
        Me.TextBoxNameCreator.Size = New System.Drawing.Size(304, 20)
        Me.TextBoxNameCreator.TabIndex = 4
        '
        'TextBoxNameDestinatary
        '
        Me.TextBoxNameDestinatary.Location = New System.Drawing.Point(184, 240)
        Me.TextBoxNameDestinatary.Name = "TextBoxNameDestinatary"
        Me.TextBoxNameDestinatary.Size = New System.Drawing.Size(304, 20)
        Me.TextBoxNameDestinatary.TabIndex = 5
        '
        'LabelEtiCreator
        '
        Me.LabelEtiCreator.AutoSize = True
        Me.LabelEtiCreator.Location = New System.Drawing.Point(112, 208)
        Me.LabelEtiCreator.Name = "LabelEtiCreator"
        Me.LabelEtiCreator.Size = New System.Drawing.Size(55, 13)
        Me.LabelEtiCreator.TabIndex = 6
        Me.LabelEtiCreator.Text = "Remitente"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(112, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Destinatario"
        '
        'FrmSaveDocument
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 450)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelEtiCreator)
        Me.Controls.Add(Me.TextBoxNameDestinatary)
        Me.Controls.Add(Me.TextBoxNameCreator)
        Me.Controls.Add(Me.CheckBoxRead_only)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.CheckBoxHabilitarFechaLimite)
        Me.Controls.Add(Me.CheckBoxPermissionDate1)
        Me.Name = "FrmSaveDocument"
        Me.Text = "FrmSaveDocument"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxPermissionDate1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxHabilitarFechaLimite As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents CheckBoxRead_only As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxNameCreator As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNameDestinatary As System.Windows.Forms.TextBox
    Friend WithEvents LabelEtiCreator As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
