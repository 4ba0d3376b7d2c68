<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSerialization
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button3 = New System.Windows.Forms.Button
        Me.ButtonCrearBiblioContacts = New System.Windows.Forms.Button
        Me.TextBoxBiblioBin = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.TextBoxAudioConfig = New System.Windows.Forms.TextBox
        Me.TextBoxBiblioPerfil = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.ButtonPassword = New System.Windows.Forms.Button
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(164, 20)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Crear mail user"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(293, 188)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 32)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(194, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(215, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = "mailuser.bin"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(171, 188)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 32)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Shw dialog"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ButtonCrearBiblioContacts
        '
        Me.ButtonCrearBiblioContacts.Location = New System.Drawing.Point(24, 38)
        Me.ButtonCrearBiblioContacts.Name = "ButtonCrearBiblioContacts"
        Me.ButtonCrearBiblioContacts.Size = New System.Drawing.Size(164, 20)
        Me.ButtonCrearBiblioContacts.TabIndex = 4
        Me.ButtonCrearBiblioContacts.Text = "Crear biblio contacts"
        Me.ButtonCrearBiblioContacts.UseVisualStyleBackColor = True
        '
        'TextBoxBiblioBin
        '
        Me.TextBoxBiblioBin.Location = New System.Drawing.Point(194, 39)
        Me.TextBoxBiblioBin.Name = "TextBoxBiblioBin"
        Me.TextBoxBiblioBin.Size = New System.Drawing.Size(215, 20)
        Me.TextBoxBiblioBin.TabIndex = 5
        Me.TextBoxBiblioBin.Text = "biblio.bin"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(24, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(164, 20)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Crear audio config"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBoxAudioConfig
        '
        Me.TextBoxAudioConfig.Location = New System.Drawing.Point(194, 64)
        Me.TextBoxAudioConfig.Name = "TextBoxAudioConfig"
        Me.TextBoxAudioConfig.Size = New System.Drawing.Size(215, 20)
        Me.TextBoxAudioConfig.TabIndex = 7
        Me.TextBoxAudioConfig.Text = "audio.bin"
        '
        'TextBoxBiblioPerfil
        '
        Me.TextBoxBiblioPerfil.Location = New System.Drawing.Point(194, 90)
        Me.TextBoxBiblioPerfil.Name = "TextBoxBiblioPerfil"
        Me.TextBoxBiblioPerfil.Size = New System.Drawing.Size(215, 20)
        Me.TextBoxBiblioPerfil.TabIndex = 8
        Me.TextBoxBiblioPerfil.Text = "biblioperfil.bin"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(24, 90)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(164, 20)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "biblioteca perfiles"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ButtonPassword
        '
        Me.ButtonPassword.Location = New System.Drawing.Point(24, 116)
        Me.ButtonPassword.Name = "ButtonPassword"
        Me.ButtonPassword.Size = New System.Drawing.Size(164, 20)
        Me.ButtonPassword.TabIndex = 11
        Me.ButtonPassword.Text = "Password"
        Me.ButtonPassword.UseVisualStyleBackColor = True
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.Location = New System.Drawing.Point(194, 116)
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(215, 20)
        Me.TextBoxPassword.TabIndex = 10
        Me.TextBoxPassword.Text = "xtc.bin"
        '
        'FSerialization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 239)
        Me.Controls.Add(Me.ButtonPassword)
        Me.Controls.Add(Me.TextBoxPassword)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.TextBoxBiblioPerfil)
        Me.Controls.Add(Me.TextBoxAudioConfig)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBoxBiblioBin)
        Me.Controls.Add(Me.ButtonCrearBiblioContacts)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "FSerialization"
        Me.Text = "FSerialization"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ButtonCrearBiblioContacts As System.Windows.Forms.Button
    Friend WithEvents TextBoxBiblioBin As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBoxAudioConfig As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBiblioPerfil As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
End Class
