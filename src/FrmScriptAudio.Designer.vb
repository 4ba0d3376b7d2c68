<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScriptAudio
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
        Me.ListBoxSounds = New System.Windows.Forms.ListBox()
        Me.ButtonPlay = New System.Windows.Forms.Button()
        Me.ButtonInsert = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBoxSounds
        '
        Me.ListBoxSounds.FormattingEnabled = True
        Me.ListBoxSounds.Location = New System.Drawing.Point(12, 12)
        Me.ListBoxSounds.Name = "ListBoxSounds"
        Me.ListBoxSounds.Size = New System.Drawing.Size(200, 264)
        Me.ListBoxSounds.TabIndex = 0
        '
        'ButtonPlay
        '
        Me.ButtonPlay.Location = New System.Drawing.Point(222, 12)
        Me.ButtonPlay.Name = "ButtonPlay"
        Me.ButtonPlay.Size = New System.Drawing.Size(110, 28)
        Me.ButtonPlay.TabIndex = 1
        Me.ButtonPlay.Text = "Escuchar"
        Me.ButtonPlay.UseVisualStyleBackColor = True
        '
        'ButtonInsert
        '
        Me.ButtonInsert.Location = New System.Drawing.Point(222, 46)
        Me.ButtonInsert.Name = "ButtonInsert"
        Me.ButtonInsert.Size = New System.Drawing.Size(110, 28)
        Me.ButtonInsert.TabIndex = 2
        Me.ButtonInsert.Text = "Insertar"
        Me.ButtonInsert.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(222, 248)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(110, 28)
        Me.ButtonClose.TabIndex = 3
        Me.ButtonClose.Text = "Cerrar"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'FrmScriptAudio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 288)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Sonidos - ZenteDex Messenger 1.0"
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonInsert)
        Me.Controls.Add(Me.ButtonPlay)
        Me.Controls.Add(Me.ListBoxSounds)
        Me.Name = "FrmScriptAudio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBoxSounds As System.Windows.Forms.ListBox
    Friend WithEvents ButtonPlay As System.Windows.Forms.Button
    Friend WithEvents ButtonInsert As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
