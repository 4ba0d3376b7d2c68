<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPasswordPerfil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPasswordPerfil))
        Me.ToolStripDropDown1 = New System.Windows.Forms.ToolStripDropDown()
        Me.ToolStripDropDownMenu1 = New System.Windows.Forms.ToolStripDropDownMenu()
        Me.TextBoxNamePerfil = New System.Windows.Forms.TextBox()
        Me.TabControlDataPerfiles = New System.Windows.Forms.TabControl()
        Me.TabPageCreatePerfil = New System.Windows.Forms.TabPage()
        Me.LabelEtiSplashPerfil = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LabelInfor = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonSavePerfil = New System.Windows.Forms.Button()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPagePerfilesDataBase = New System.Windows.Forms.TabPage()
        Me.LabelInfor2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ButtonErasePerfil = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxPasswordItem = New System.Windows.Forms.TextBox()
        Me.ButtonLoadPerfil = New System.Windows.Forms.Button()
        Me.ListBoxNamesPerfiles = New System.Windows.Forms.ListBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TimerLabelInfor = New System.Windows.Forms.Timer(Me.components)
        Me.TabControlDataPerfiles.SuspendLayout()
        Me.TabPageCreatePerfil.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPagePerfilesDataBase.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripDropDown1
        '
        Me.ToolStripDropDown1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStripDropDown1.Name = "ToolStripDropDown1"
        Me.ToolStripDropDown1.Size = New System.Drawing.Size(2, 4)
        '
        'ToolStripDropDownMenu1
        '
        Me.ToolStripDropDownMenu1.Name = "ToolStripDropDownMenu1"
        Me.ToolStripDropDownMenu1.Size = New System.Drawing.Size(61, 4)
        '
        'TextBoxNamePerfil
        '
        Me.TextBoxNamePerfil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxNamePerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxNamePerfil.ForeColor = System.Drawing.Color.CadetBlue
        Me.TextBoxNamePerfil.Location = New System.Drawing.Point(20, 50)
        Me.TextBoxNamePerfil.Name = "TextBoxNamePerfil"
        Me.TextBoxNamePerfil.Size = New System.Drawing.Size(388, 21)
        Me.TextBoxNamePerfil.TabIndex = 0
        '
        'TabControlDataPerfiles
        '
        Me.TabControlDataPerfiles.Controls.Add(Me.TabPageCreatePerfil)
        Me.TabControlDataPerfiles.Controls.Add(Me.TabPagePerfilesDataBase)
        Me.TabControlDataPerfiles.Location = New System.Drawing.Point(3, 31)
        Me.TabControlDataPerfiles.Name = "TabControlDataPerfiles"
        Me.TabControlDataPerfiles.SelectedIndex = 0
        Me.TabControlDataPerfiles.Size = New System.Drawing.Size(467, 336)
        Me.TabControlDataPerfiles.TabIndex = 3
        '
        'TabPageCreatePerfil
        '
        Me.TabPageCreatePerfil.Controls.Add(Me.LabelEtiSplashPerfil)
        Me.TabPageCreatePerfil.Controls.Add(Me.GroupBox1)
        Me.TabPageCreatePerfil.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCreatePerfil.Name = "TabPageCreatePerfil"
        Me.TabPageCreatePerfil.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCreatePerfil.Size = New System.Drawing.Size(459, 310)
        Me.TabPageCreatePerfil.TabIndex = 0
        Me.TabPageCreatePerfil.Text = "Crear nuevo"
        Me.TabPageCreatePerfil.UseVisualStyleBackColor = True
        '
        'LabelEtiSplashPerfil
        '
        Me.LabelEtiSplashPerfil.BackColor = System.Drawing.Color.Transparent
        Me.LabelEtiSplashPerfil.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtiSplashPerfil.ForeColor = System.Drawing.Color.Gray
        Me.LabelEtiSplashPerfil.Location = New System.Drawing.Point(25, 12)
        Me.LabelEtiSplashPerfil.Name = "LabelEtiSplashPerfil"
        Me.LabelEtiSplashPerfil.Size = New System.Drawing.Size(417, 78)
        Me.LabelEtiSplashPerfil.TabIndex = 7
        Me.LabelEtiSplashPerfil.Text = "Perfiles de contraseña"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LabelInfor)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ButtonSavePerfil)
        Me.GroupBox1.Controls.Add(Me.TextBoxNamePerfil)
        Me.GroupBox1.Controls.Add(Me.TextBoxPassword)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 189)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Crear nuevo perfil de contraseña"
        '
        'LabelInfor
        '
        Me.LabelInfor.AutoSize = True
        Me.LabelInfor.Location = New System.Drawing.Point(19, 166)
        Me.LabelInfor.Name = "LabelInfor"
        Me.LabelInfor.Size = New System.Drawing.Size(0, 13)
        Me.LabelInfor.TabIndex = 9
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Nombre del perfil"
        '
        'ButtonSavePerfil
        '
        Me.ButtonSavePerfil.Location = New System.Drawing.Point(293, 109)
        Me.ButtonSavePerfil.Name = "ButtonSavePerfil"
        Me.ButtonSavePerfil.Size = New System.Drawing.Size(115, 32)
        Me.ButtonSavePerfil.TabIndex = 2
        Me.ButtonSavePerfil.Text = "Guardar perfil"
        Me.ButtonSavePerfil.UseVisualStyleBackColor = True
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPassword.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBoxPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPassword.ForeColor = System.Drawing.Color.CadetBlue
        Me.TextBoxPassword.Location = New System.Drawing.Point(20, 114)
        Me.TextBoxPassword.MaxLength = 15
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.Size = New System.Drawing.Size(181, 21)
        Me.TextBoxPassword.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Contraseña asignada"
        '
        'TabPagePerfilesDataBase
        '
        Me.TabPagePerfilesDataBase.Controls.Add(Me.LabelInfor2)
        Me.TabPagePerfilesDataBase.Controls.Add(Me.GroupBox2)
        Me.TabPagePerfilesDataBase.Controls.Add(Me.ListBoxNamesPerfiles)
        Me.TabPagePerfilesDataBase.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePerfilesDataBase.Name = "TabPagePerfilesDataBase"
        Me.TabPagePerfilesDataBase.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPagePerfilesDataBase.Size = New System.Drawing.Size(459, 310)
        Me.TabPagePerfilesDataBase.TabIndex = 1
        Me.TabPagePerfilesDataBase.Text = "Perfiles almacenados"
        Me.TabPagePerfilesDataBase.UseVisualStyleBackColor = True
        '
        'LabelInfor2
        '
        Me.LabelInfor2.AutoSize = True
        Me.LabelInfor2.Location = New System.Drawing.Point(13, 286)
        Me.LabelInfor2.Name = "LabelInfor2"
        Me.LabelInfor2.Size = New System.Drawing.Size(0, 13)
        Me.LabelInfor2.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ButtonErasePerfil)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBoxPasswordItem)
        Me.GroupBox2.Controls.Add(Me.ButtonLoadPerfil)
        Me.GroupBox2.Location = New System.Drawing.Point(236, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(217, 260)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        '
        'ButtonErasePerfil
        '
        Me.ButtonErasePerfil.Enabled = False
        Me.ButtonErasePerfil.Location = New System.Drawing.Point(19, 170)
        Me.ButtonErasePerfil.Name = "ButtonErasePerfil"
        Me.ButtonErasePerfil.Size = New System.Drawing.Size(185, 29)
        Me.ButtonErasePerfil.TabIndex = 6
        Me.ButtonErasePerfil.Text = "Eliminar perfil"
        Me.ButtonErasePerfil.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(62, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(107, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Contraseña asignada"
        '
        'TextBoxPasswordItem
        '
        Me.TextBoxPasswordItem.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxPasswordItem.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPasswordItem.Location = New System.Drawing.Point(19, 67)
        Me.TextBoxPasswordItem.Name = "TextBoxPasswordItem"
        Me.TextBoxPasswordItem.ReadOnly = True
        Me.TextBoxPasswordItem.Size = New System.Drawing.Size(185, 22)
        Me.TextBoxPasswordItem.TabIndex = 2
        Me.TextBoxPasswordItem.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonLoadPerfil
        '
        Me.ButtonLoadPerfil.Location = New System.Drawing.Point(19, 135)
        Me.ButtonLoadPerfil.Name = "ButtonLoadPerfil"
        Me.ButtonLoadPerfil.Size = New System.Drawing.Size(185, 29)
        Me.ButtonLoadPerfil.TabIndex = 0
        Me.ButtonLoadPerfil.Text = "Usar perfil"
        Me.ButtonLoadPerfil.UseVisualStyleBackColor = True
        '
        'ListBoxNamesPerfiles
        '
        Me.ListBoxNamesPerfiles.BackColor = System.Drawing.SystemColors.Control
        Me.ListBoxNamesPerfiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBoxNamesPerfiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBoxNamesPerfiles.ForeColor = System.Drawing.Color.SteelBlue
        Me.ListBoxNamesPerfiles.FormattingEnabled = True
        Me.ListBoxNamesPerfiles.ItemHeight = 16
        Me.ListBoxNamesPerfiles.Location = New System.Drawing.Point(16, 15)
        Me.ListBoxNamesPerfiles.Name = "ListBoxNamesPerfiles"
        Me.ListBoxNamesPerfiles.Size = New System.Drawing.Size(214, 258)
        Me.ListBoxNamesPerfiles.TabIndex = 0
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(355, 376)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 32)
        Me.Button2.TabIndex = 0
        Me.Button2.Text = "Cerrar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-176, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(352, 341)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.TabControlDataPerfiles)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Location = New System.Drawing.Point(145, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(477, 418)
        Me.Panel1.TabIndex = 6
        '
        'TimerLabelInfor
        '
        Me.TimerLabelInfor.Interval = 4000
        '
        'FrmPasswordPerfil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(622, 417)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmPasswordPerfil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Perfiles de contraseña - ZenteDex Messenger 1.0"
        Me.TopMost = True
        Me.TabControlDataPerfiles.ResumeLayout(False)
        Me.TabPageCreatePerfil.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPagePerfilesDataBase.ResumeLayout(False)
        Me.TabPagePerfilesDataBase.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripDropDown1 As System.Windows.Forms.ToolStripDropDown
    Friend WithEvents ToolStripDropDownMenu1 As System.Windows.Forms.ToolStripDropDownMenu
    Friend WithEvents TextBoxNamePerfil As System.Windows.Forms.TextBox
    Friend WithEvents TabControlDataPerfiles As System.Windows.Forms.TabControl
    Friend WithEvents TabPageCreatePerfil As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPagePerfilesDataBase As System.Windows.Forms.TabPage
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ButtonSavePerfil As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents LabelEtiSplashPerfil As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPasswordItem As System.Windows.Forms.TextBox
    Friend WithEvents ButtonLoadPerfil As System.Windows.Forms.Button
    Friend WithEvents ListBoxNamesPerfiles As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelInfor As System.Windows.Forms.Label
    Friend WithEvents ButtonErasePerfil As System.Windows.Forms.Button
    Friend WithEvents TimerLabelInfor As System.Windows.Forms.Timer
    Friend WithEvents LabelInfor2 As System.Windows.Forms.Label
End Class
