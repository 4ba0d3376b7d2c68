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
        Me.ButtonCrearMailUser = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.TextBoxMailUser = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ButtonShowDialog = New System.Windows.Forms.Button
        Me.ButtonCrearBiblioContacts = New System.Windows.Forms.Button
        Me.TextBoxBiblioBin = New System.Windows.Forms.TextBox
        Me.ButtonCrearAudioConfig = New System.Windows.Forms.Button
        Me.TextBoxAudioConfig = New System.Windows.Forms.TextBox
        Me.TextBoxBiblioPerfil = New System.Windows.Forms.TextBox
        Me.ButtonCrearBiblioPerfil = New System.Windows.Forms.Button
        Me.ButtonPassword = New System.Windows.Forms.Button
        Me.TextBoxPassword = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ButtonCrearMailUser
        '
        Me.ButtonCrearMailUser.Location = New System.Drawing.Point(24, 12)
        Me.ButtonCrearMailUser.Name = "ButtonCrearMailUser"
        Me.ButtonCrearMailUser.Size = New System.Drawing.Size(164, 20)
        Me.ButtonCrearMailUser.TabIndex = 0
        Me.ButtonCrearMailUser.Text = "Crear mail user"
        Me.ButtonCrearMailUser.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(293, 188)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(116, 32)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Cerrar"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'TextBoxMailUser
        '
        Me.TextBoxMailUser.Location = New System.Drawing.Point(194, 12)
        Me.TextBoxMailUser.Name = "TextBoxMailUser"
        Me.TextBoxMailUser.Size = New System.Drawing.Size(215, 20)
        Me.TextBoxMailUser.TabIndex = 2
        Me.TextBoxMailUser.Text = "mailuser.bin"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ButtonShowDialog
        '
        Me.ButtonShowDialog.Location = New System.Drawing.Point(171, 188)
        Me.ButtonShowDialog.Name = "ButtonShowDialog"
        Me.ButtonShowDialog.Size = New System.Drawing.Size(116, 32)
        Me.ButtonShowDialog.TabIndex = 3
        Me.ButtonShowDialog.Text = "Shw dialog"
        Me.ButtonShowDialog.UseVisualStyleBackColor = True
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
        'ButtonCrearAudioConfig
        '
        Me.ButtonCrearAudioConfig.Location = New System.Drawing.Point(24, 64)
        Me.ButtonCrearAudioConfig.Name = "ButtonCrearAudioConfig"
        Me.ButtonCrearAudioConfig.Size = New System.Drawing.Size(164, 20)
        Me.ButtonCrearAudioConfig.TabIndex = 6
        Me.ButtonCrearAudioConfig.Text = "Crear audio config"
        Me.ButtonCrearAudioConfig.UseVisualStyleBackColor = True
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
        'ButtonCrearBiblioPerfil
        '
        Me.ButtonCrearBiblioPerfil.Location = New System.Drawing.Point(24, 90)
        Me.ButtonCrearBiblioPerfil.Name = "ButtonCrearBiblioPerfil"
        Me.ButtonCrearBiblioPerfil.Size = New System.Drawing.Size(164, 20)
        Me.ButtonCrearBiblioPerfil.TabIndex = 9
        Me.ButtonCrearBiblioPerfil.Text = "biblioteca perfiles"
        Me.ButtonCrearBiblioPerfil.UseVisualStyleBackColor = True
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
        Me.Controls.Add(Me.ButtonCrearBiblioPerfil)
        Me.Controls.Add(Me.TextBoxBiblioPerfil)
        Me.Controls.Add(Me.TextBoxAudioConfig)
        Me.Controls.Add(Me.ButtonCrearAudioConfig)
        Me.Controls.Add(Me.TextBoxBiblioBin)
        Me.Controls.Add(Me.ButtonCrearBiblioContacts)
        Me.Controls.Add(Me.ButtonShowDialog)
        Me.Controls.Add(Me.TextBoxMailUser)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonCrearMailUser)
        Me.Name = "FSerialization"
        Me.Text = "FSerialization"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonCrearMailUser As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents TextBoxMailUser As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonShowDialog As System.Windows.Forms.Button
    Friend WithEvents ButtonCrearBiblioContacts As System.Windows.Forms.Button
    Friend WithEvents TextBoxBiblioBin As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCrearAudioConfig As System.Windows.Forms.Button
    Friend WithEvents TextBoxAudioConfig As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxBiblioPerfil As System.Windows.Forms.TextBox
    Friend WithEvents ButtonCrearBiblioPerfil As System.Windows.Forms.Button
    Friend WithEvents ButtonPassword As System.Windows.Forms.Button
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
End Class
