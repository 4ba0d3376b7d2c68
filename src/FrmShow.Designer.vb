<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmShow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmShow))
        Me.RichTextBoxShow = New System.Windows.Forms.RichTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RichTextBoxResult = New System.Windows.Forms.RichTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBoxImage = New System.Windows.Forms.PictureBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckBoxLNormalizarTexto = New System.Windows.Forms.CheckBox()
        Me.LabelPosition = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RichTextBoxURL = New System.Windows.Forms.RichTextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelInfor1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBarAutodestruccion = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelProtected = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.RichTextBoxNormalice = New System.Windows.Forms.RichTextBox()
        Me.TimerAutoD = New System.Windows.Forms.Timer(Me.components)
        Me.TimerGW = New System.Windows.Forms.Timer(Me.components)
        Me.TimerShow = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureBoxImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBoxShow
        '
        Me.RichTextBoxShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxShow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxShow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxShow.Location = New System.Drawing.Point(0, 28)
        Me.RichTextBoxShow.Name = "RichTextBoxShow"
        Me.RichTextBoxShow.ReadOnly = True
        Me.RichTextBoxShow.Size = New System.Drawing.Size(446, 251)
        Me.RichTextBoxShow.TabIndex = 0
        Me.RichTextBoxShow.Text = ""
        Me.RichTextBoxShow.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(108, 309)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 29)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Localizar cadena <<zentedex>>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBoxResult
        '
        Me.RichTextBoxResult.Location = New System.Drawing.Point(9, 73)
        Me.RichTextBoxResult.Name = "RichTextBoxResult"
        Me.RichTextBoxResult.Size = New System.Drawing.Size(500, 86)
        Me.RichTextBoxResult.TabIndex = 2
        Me.RichTextBoxResult.Text = ""
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(9, 310)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(93, 26)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Extraer script"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(9, 341)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(131, 35)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Obtener array de scripts"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(9, 165)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(500, 124)
        Me.RichTextBox2.TabIndex = 7
        Me.RichTextBox2.Text = ""
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(146, 341)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(105, 35)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Texto insert"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(275, 310)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 28)
        Me.Button5.TabIndex = 9
        Me.Button5.Text = "Borrar cadenas scripts"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBoxImage
        '
        Me.PictureBoxImage.Image = CType(resources.GetObject("PictureBoxImage.Image"), System.Drawing.Image)
        Me.PictureBoxImage.Location = New System.Drawing.Point(510, 78)
        Me.PictureBoxImage.Name = "PictureBoxImage"
        Me.PictureBoxImage.Size = New System.Drawing.Size(19, 19)
        Me.PictureBoxImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBoxImage.TabIndex = 10
        Me.PictureBoxImage.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(535, 78)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 19)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Insert Image"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CheckBoxLNormalizarTexto
        '
        Me.CheckBoxLNormalizarTexto.AutoSize = True
        Me.CheckBoxLNormalizarTexto.Checked = True
        Me.CheckBoxLNormalizarTexto.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxLNormalizarTexto.Location = New System.Drawing.Point(535, 103)
        Me.CheckBoxLNormalizarTexto.Name = "CheckBoxLNormalizarTexto"
        Me.CheckBoxLNormalizarTexto.Size = New System.Drawing.Size(165, 17)
        Me.CheckBoxLNormalizarTexto.TabIndex = 12
        Me.CheckBoxLNormalizarTexto.Text = "Limpieza del texto automatica"
        Me.CheckBoxLNormalizarTexto.UseVisualStyleBackColor = True
        '
        'LabelPosition
        '
        Me.LabelPosition.AutoSize = True
        Me.LabelPosition.Location = New System.Drawing.Point(808, 9)
        Me.LabelPosition.Name = "LabelPosition"
        Me.LabelPosition.Size = New System.Drawing.Size(44, 13)
        Me.LabelPosition.TabIndex = 13
        Me.LabelPosition.Text = "Position"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.Controls.Add(Me.RichTextBoxURL)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.RichTextBoxResult)
        Me.Panel1.Controls.Add(Me.PictureBoxImage)
        Me.Panel1.Controls.Add(Me.RichTextBox2)
        Me.Panel1.Controls.Add(Me.CheckBoxLNormalizarTexto)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.LabelPosition)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Location = New System.Drawing.Point(406, 625)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(664, 220)
        Me.Panel1.TabIndex = 14
        '
        'RichTextBoxURL
        '
        Me.RichTextBoxURL.Location = New System.Drawing.Point(9, 6)
        Me.RichTextBoxURL.Name = "RichTextBoxURL"
        Me.RichTextBoxURL.Size = New System.Drawing.Size(500, 61)
        Me.RichTextBoxURL.TabIndex = 23
        Me.RichTextBoxURL.Text = ""
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(509, 133)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(56, 26)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "CLS"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(515, 9)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(56, 26)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "CLS"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(576, 165)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(95, 29)
        Me.Button11.TabIndex = 22
        Me.Button11.Text = "Prueba HTML"
        Me.Button11.UseVisualStyleBackColor = True
        Me.Button11.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(515, 37)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 35)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "CLS"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelInfor1, Me.ToolStripProgressBarAutodestruccion, Me.ToolStripStatusLabelProtected})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 848)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1070, 22)
        Me.StatusStrip1.TabIndex = 18
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelInfor1
        '
        Me.ToolStripStatusLabelInfor1.Name = "ToolStripStatusLabelInfor1"
        Me.ToolStripStatusLabelInfor1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripProgressBarAutodestruccion
        '
        Me.ToolStripProgressBarAutodestruccion.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripProgressBarAutodestruccion.Name = "ToolStripProgressBarAutodestruccion"
        Me.ToolStripProgressBarAutodestruccion.Size = New System.Drawing.Size(100, 16)
        Me.ToolStripProgressBarAutodestruccion.Visible = False
        '
        'ToolStripStatusLabelProtected
        '
        Me.ToolStripStatusLabelProtected.Name = "ToolStripStatusLabelProtected"
        Me.ToolStripStatusLabelProtected.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1070, 25)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GuardarToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripDropDownButton1.Text = "Archivo"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'RichTextBoxNormalice
        '
        Me.RichTextBoxNormalice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxNormalice.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxNormalice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBoxNormalice.Location = New System.Drawing.Point(0, 285)
        Me.RichTextBoxNormalice.Name = "RichTextBoxNormalice"
        Me.RichTextBoxNormalice.Size = New System.Drawing.Size(446, 549)
        Me.RichTextBoxNormalice.TabIndex = 23
        Me.RichTextBoxNormalice.Text = ""
        Me.RichTextBoxNormalice.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(1070, 823)
        Me.WebBrowser1.TabIndex = 24
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FrmShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 870)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.RichTextBoxNormalice)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.RichTextBoxShow)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmShow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resultado de la decodificación - ZenteDex Messenger 1.0"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureBoxImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RichTextBoxShow As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxResult As System.Windows.Forms.RichTextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxImage As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ImageListEmotis As System.Windows.Forms.ImageList
    Friend WithEvents CheckBoxLNormalizarTexto As System.Windows.Forms.CheckBox
    Friend WithEvents LabelPosition As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelInfor1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBarAutodestruccion As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents GuardarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxNormalice As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxURL As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStripStatusLabelProtected As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimerAutoD As System.Windows.Forms.Timer
    Friend WithEvents TimerGW As System.Windows.Forms.Timer
    Friend WithEvents TimerShow As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
