<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOptions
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
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageMail = New System.Windows.Forms.TabPage()
        Me.TabPageClave = New System.Windows.Forms.TabPage()
        Me.TabPageAudio = New System.Windows.Forms.TabPage()
        Me.LabelNameUserMail = New System.Windows.Forms.Label()
        Me.TextBoxNameUserMail = New System.Windows.Forms.TextBox()
        Me.LabelEmailUser = New System.Windows.Forms.Label()
        Me.TextBoxEmailUser = New System.Windows.Forms.TextBox()
        Me.ButtonSaveConfigUserMail = New System.Windows.Forms.Button()
        Me.LabelInforEmailUserOk = New System.Windows.Forms.Label()
        Me.CheckBoxPasswordApplication = New System.Windows.Forms.CheckBox()
        Me.TextBoxPasswordApplication = New System.Windows.Forms.TextBox()
        Me.ButtonSavePasswordApplication = New System.Windows.Forms.Button()
        Me.LabelSoundCodify = New System.Windows.Forms.Label()
        Me.ComboBoxSoundCodify = New System.Windows.Forms.ComboBox()
        Me.LabelSoundDecodify = New System.Windows.Forms.Label()
        Me.ComboBoxSoundDecodify = New System.Windows.Forms.ComboBox()
        Me.LabelSoundMail = New System.Windows.Forms.Label()
        Me.ComboBoxSoundMail = New System.Windows.Forms.ComboBox()
        Me.CheckBoxNoSounds = New System.Windows.Forms.CheckBox()
        Me.ButtonSaveAudio = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageMail)
        Me.TabControl1.Controls.Add(Me.TabPageClave)
        Me.TabControl1.Controls.Add(Me.TabPageAudio)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(400, 200)
        Me.TabControl1.TabIndex = 0
        '
        'TabPageMail
        '
        Me.TabPageMail.Controls.Add(Me.LabelNameUserMail)
        Me.TabPageMail.Controls.Add(Me.TextBoxNameUserMail)
        Me.TabPageMail.Controls.Add(Me.LabelEmailUser)
        Me.TabPageMail.Controls.Add(Me.TextBoxEmailUser)
        Me.TabPageMail.Controls.Add(Me.ButtonSaveConfigUserMail)
        Me.TabPageMail.Controls.Add(Me.LabelInforEmailUserOk)
        Me.TabPageMail.Name = "TabPageMail"
        Me.TabPageMail.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMail.UseVisualStyleBackColor = True
        '
        'LabelNameUserMail
        '
        Me.LabelNameUserMail.AutoSize = True
        Me.LabelNameUserMail.Location = New System.Drawing.Point(12, 15)
        Me.LabelNameUserMail.Name = "LabelNameUserMail"
        Me.LabelNameUserMail.TabIndex = 0
        '
        'TextBoxNameUserMail
        '
        Me.TextBoxNameUserMail.Location = New System.Drawing.Point(15, 33)
        Me.TextBoxNameUserMail.Name = "TextBoxNameUserMail"
        Me.TextBoxNameUserMail.Size = New System.Drawing.Size(360, 20)
        Me.TextBoxNameUserMail.TabIndex = 1
        '
        'LabelEmailUser
        '
        Me.LabelEmailUser.AutoSize = True
        Me.LabelEmailUser.Location = New System.Drawing.Point(12, 62)
        Me.LabelEmailUser.Name = "LabelEmailUser"
        Me.LabelEmailUser.TabIndex = 2
        '
        'TextBoxEmailUser
        '
        Me.TextBoxEmailUser.Location = New System.Drawing.Point(15, 80)
        Me.TextBoxEmailUser.Name = "TextBoxEmailUser"
        Me.TextBoxEmailUser.Size = New System.Drawing.Size(360, 20)
        Me.TextBoxEmailUser.TabIndex = 3
        '
        'ButtonSaveConfigUserMail
        '
        Me.ButtonSaveConfigUserMail.Location = New System.Drawing.Point(255, 110)
        Me.ButtonSaveConfigUserMail.Name = "ButtonSaveConfigUserMail"
        Me.ButtonSaveConfigUserMail.Size = New System.Drawing.Size(120, 28)
        Me.ButtonSaveConfigUserMail.TabIndex = 4
        Me.ButtonSaveConfigUserMail.UseVisualStyleBackColor = True
        '
        'LabelInforEmailUserOk
        '
        Me.LabelInforEmailUserOk.Location = New System.Drawing.Point(12, 145)
        Me.LabelInforEmailUserOk.Name = "LabelInforEmailUserOk"
        Me.LabelInforEmailUserOk.Size = New System.Drawing.Size(363, 20)
        Me.LabelInforEmailUserOk.TabIndex = 5
        '
        'TabPageClave
        '
        Me.TabPageClave.Controls.Add(Me.CheckBoxPasswordApplication)
        Me.TabPageClave.Controls.Add(Me.TextBoxPasswordApplication)
        Me.TabPageClave.Controls.Add(Me.ButtonSavePasswordApplication)
        Me.TabPageClave.Name = "TabPageClave"
        Me.TabPageClave.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageClave.UseVisualStyleBackColor = True
        '
        'CheckBoxPasswordApplication
        '
        Me.CheckBoxPasswordApplication.AutoSize = True
        Me.CheckBoxPasswordApplication.Location = New System.Drawing.Point(15, 18)
        Me.CheckBoxPasswordApplication.Name = "CheckBoxPasswordApplication"
        Me.CheckBoxPasswordApplication.TabIndex = 0
        Me.CheckBoxPasswordApplication.UseVisualStyleBackColor = True
        '
        'TextBoxPasswordApplication
        '
        Me.TextBoxPasswordApplication.Enabled = False
        Me.TextBoxPasswordApplication.Location = New System.Drawing.Point(15, 45)
        Me.TextBoxPasswordApplication.Name = "TextBoxPasswordApplication"
        Me.TextBoxPasswordApplication.Size = New System.Drawing.Size(360, 20)
        Me.TextBoxPasswordApplication.TabIndex = 1
        '
        'ButtonSavePasswordApplication
        '
        Me.ButtonSavePasswordApplication.Location = New System.Drawing.Point(255, 75)
        Me.ButtonSavePasswordApplication.Name = "ButtonSavePasswordApplication"
        Me.ButtonSavePasswordApplication.Size = New System.Drawing.Size(120, 28)
        Me.ButtonSavePasswordApplication.TabIndex = 2
        Me.ButtonSavePasswordApplication.UseVisualStyleBackColor = True
        '
        'TabPageAudio
        '
        Me.TabPageAudio.Controls.Add(Me.LabelSoundCodify)
        Me.TabPageAudio.Controls.Add(Me.ComboBoxSoundCodify)
        Me.TabPageAudio.Controls.Add(Me.LabelSoundDecodify)
        Me.TabPageAudio.Controls.Add(Me.ComboBoxSoundDecodify)
        Me.TabPageAudio.Controls.Add(Me.LabelSoundMail)
        Me.TabPageAudio.Controls.Add(Me.ComboBoxSoundMail)
        Me.TabPageAudio.Controls.Add(Me.CheckBoxNoSounds)
        Me.TabPageAudio.Controls.Add(Me.ButtonSaveAudio)
        Me.TabPageAudio.Name = "TabPageAudio"
        Me.TabPageAudio.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAudio.UseVisualStyleBackColor = True
        '
        'LabelSoundCodify
        '
        Me.LabelSoundCodify.AutoSize = True
        Me.LabelSoundCodify.Location = New System.Drawing.Point(12, 18)
        Me.LabelSoundCodify.Name = "LabelSoundCodify"
        Me.LabelSoundCodify.TabIndex = 0
        '
        'ComboBoxSoundCodify
        '
        Me.ComboBoxSoundCodify.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSoundCodify.Location = New System.Drawing.Point(175, 15)
        Me.ComboBoxSoundCodify.Name = "ComboBoxSoundCodify"
        Me.ComboBoxSoundCodify.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxSoundCodify.TabIndex = 1
        '
        'LabelSoundDecodify
        '
        Me.LabelSoundDecodify.AutoSize = True
        Me.LabelSoundDecodify.Location = New System.Drawing.Point(12, 50)
        Me.LabelSoundDecodify.Name = "LabelSoundDecodify"
        Me.LabelSoundDecodify.TabIndex = 2
        '
        'ComboBoxSoundDecodify
        '
        Me.ComboBoxSoundDecodify.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSoundDecodify.Location = New System.Drawing.Point(175, 47)
        Me.ComboBoxSoundDecodify.Name = "ComboBoxSoundDecodify"
        Me.ComboBoxSoundDecodify.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxSoundDecodify.TabIndex = 3
        '
        'LabelSoundMail
        '
        Me.LabelSoundMail.AutoSize = True
        Me.LabelSoundMail.Location = New System.Drawing.Point(12, 82)
        Me.LabelSoundMail.Name = "LabelSoundMail"
        Me.LabelSoundMail.TabIndex = 4
        '
        'ComboBoxSoundMail
        '
        Me.ComboBoxSoundMail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSoundMail.Location = New System.Drawing.Point(175, 79)
        Me.ComboBoxSoundMail.Name = "ComboBoxSoundMail"
        Me.ComboBoxSoundMail.Size = New System.Drawing.Size(200, 21)
        Me.ComboBoxSoundMail.TabIndex = 5
        '
        'CheckBoxNoSounds
        '
        Me.CheckBoxNoSounds.AutoSize = True
        Me.CheckBoxNoSounds.Location = New System.Drawing.Point(15, 114)
        Me.CheckBoxNoSounds.Name = "CheckBoxNoSounds"
        Me.CheckBoxNoSounds.TabIndex = 6
        Me.CheckBoxNoSounds.UseVisualStyleBackColor = True
        '
        'ButtonSaveAudio
        '
        Me.ButtonSaveAudio.Location = New System.Drawing.Point(255, 141)
        Me.ButtonSaveAudio.Name = "ButtonSaveAudio"
        Me.ButtonSaveAudio.Size = New System.Drawing.Size(120, 28)
        Me.ButtonSaveAudio.TabIndex = 7
        Me.ButtonSaveAudio.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 223)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Modo desarrollo"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(292, 218)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(120, 28)
        Me.ButtonClose.TabIndex = 2
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'FrmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 256)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "FrmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageMail As System.Windows.Forms.TabPage
    Friend WithEvents TabPageClave As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAudio As System.Windows.Forms.TabPage
    Friend WithEvents LabelNameUserMail As System.Windows.Forms.Label
    Friend WithEvents TextBoxNameUserMail As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmailUser As System.Windows.Forms.Label
    Friend WithEvents TextBoxEmailUser As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSaveConfigUserMail As System.Windows.Forms.Button
    Friend WithEvents LabelInforEmailUserOk As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPasswordApplication As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxPasswordApplication As System.Windows.Forms.TextBox
    Friend WithEvents ButtonSavePasswordApplication As System.Windows.Forms.Button
    Friend WithEvents LabelSoundCodify As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSoundCodify As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSoundDecodify As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSoundDecodify As System.Windows.Forms.ComboBox
    Friend WithEvents LabelSoundMail As System.Windows.Forms.Label
    Friend WithEvents ComboBoxSoundMail As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxNoSounds As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonSaveAudio As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
