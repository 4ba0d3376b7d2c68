<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInternet_control
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelInfor = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelInfor
        '
        Me.LabelInfor.Location = New System.Drawing.Point(12, 12)
        Me.LabelInfor.Name = "LabelInfor"
        Me.LabelInfor.Size = New System.Drawing.Size(360, 60)
        Me.LabelInfor.TabIndex = 0
        Me.LabelInfor.Text = "No hay conexión a Internet. No podrá enviar mensajes por correo ni se mostrará la publicidad."
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(272, 80)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(100, 28)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Aceptar"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'FrmInternet_control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AcceptButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(384, 118)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Sin conexión a Internet - ZenteDex Messenger 1.0"
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelInfor)
        Me.Name = "FrmInternet_control"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelInfor As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
