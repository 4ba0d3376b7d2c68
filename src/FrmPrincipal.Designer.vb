Partial Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.   
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipal))
        Me.RTBTC = New System.Windows.Forms.RichTextBox()
        Me.rTXT = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStripEdicion = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemCortar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemCopiar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemPegar = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItemCopiarTodo = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTCtrl = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxCodexPassword = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ButtonCadenaPrueba = New System.Windows.Forms.Button()
        Me.ButtonRTBTC_CLS = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RTCtrlCLS = New System.Windows.Forms.Button()
        Me.ButtonFSerialization = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelInfor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelMailStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNumCaracteres = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelLineas = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PanelOcultarRTXt = New System.Windows.Forms.Panel()
        Me.LabelEtiMsgPreparate = New System.Windows.Forms.Label()
        Me.LabelEtiMensaje = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ButtonShowMsg = New System.Windows.Forms.Button()
        Me.ButtonEnviarEmail = New System.Windows.Forms.Button()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPageContactos = New System.Windows.Forms.TabPage()
        Me.CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPageOpcionesEnvío = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxMailPriority = New System.Windows.Forms.ComboBox()
        Me.CheckBoxInstructions = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RichTextBoxAddAditionalMsg = New System.Windows.Forms.RichTextBox()
        Me.CheckBoxAdtionalMsg = New System.Windows.Forms.CheckBox()
        Me.ToolStripMenuPrincipal = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContextMenuStripForeColor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItemForeRed = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmarilloToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AzulToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NegroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RosaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NaranjaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OroToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripEmotis = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MásToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripMainScriptFormTamaño = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CuadradoPequeñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CuadradoMedianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanorámicoPequeñoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanorámicoMedianoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarquesinaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TodaLaPantallaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripInsert = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MurallaDeCristalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeyGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PublicityToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStripBackColor = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NegroToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlancoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkBlueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkSlateGrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarkGreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe11ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TimerStatusSendMail = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TimerFXButtonShowResult = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialogGif = New System.Windows.Forms.OpenFileDialog()
        Me.PublicityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RichTextBoxPubli = New System.Windows.Forms.RichTextBox()
        Me.TimerUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.RichTextBoxDecodingResult = New System.Windows.Forms.RichTextBox()
        Me.PictureBoxPubli = New System.Windows.Forms.PictureBox()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.NuevoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.CrearPerfilDeContraseñaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonEdition = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DeshacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RehacerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CortarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PegarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CopiarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BorrarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeleccionarTodoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.InsertarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.URLDeImagenWebToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FechaYHoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.OpcionesGeneralesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonScriptsMain = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ColorDelTextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorDeFondoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmoticonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TamañoDeLaPantallaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SonidosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TamañoDeLaFuenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe9ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe10ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe12ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe14ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe16ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe18ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe24ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FuenteDe36ptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TipoDeFuenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArialToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TahomaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TimesNewRomanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComicSansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoDestrucciónToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En10SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En15SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En20SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En30SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En45SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En1MinutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En2MinutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.En5MinutosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlCierreDeVentanaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProtegerDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AplicarMurallaDeCristalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Durante10SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Durante15SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Durante20SegundosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Segundos30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Segundos45ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MinutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Minutos2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Minutos5ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EfectosFXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CascadaDeCorazonesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstrellasCayendoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NevadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LluviaDePrimaveraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemolinoDeColoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemolinoDeColores2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButtonPrivate = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KEYGeneratorToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FrmHTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PublicityToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerializationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AyudaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.VisitarPáginaDelProductoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AcercaDeZenteDexMessengerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBoxDecoding = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStripTextBoxPassword = New System.Windows.Forms.TextBox()
        Me.ButtonDeshacer_C_D = New System.Windows.Forms.Button()
        Me.ButtonCodificar = New System.Windows.Forms.Button()
        Me.ButtonDecodificar = New System.Windows.Forms.Button()
        Me.ToolStripButtonAgregarContacto = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEliminarContacto = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonSelectAllContacts = New System.Windows.Forms.ToolStripButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStripDropDownButtonWorld = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DivertirseEnYoomgocomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ContextMenuStripEdicion.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.PanelOcultarRTXt.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPageContactos.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.TabPageOpcionesEnvío.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ToolStripMenuPrincipal.SuspendLayout()
        Me.ContextMenuStripForeColor.SuspendLayout()
        Me.ContextMenuStripEmotis.SuspendLayout()
        Me.ContextMenuStripMainScriptFormTamaño.SuspendLayout()
        Me.ContextMenuStripInsert.SuspendLayout()
        Me.ContextMenuStripBackColor.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPubli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxDecoding, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RTBTC
        '
        Me.RTBTC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RTBTC.Location = New System.Drawing.Point(3, 3)
        Me.RTBTC.Name = "RTBTC"
        Me.RTBTC.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTBTC.Size = New System.Drawing.Size(561, 139)
        Me.RTBTC.TabIndex = 0
        Me.RTBTC.Text = ""
        '
        'rTXT
        '
        Me.rTXT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rTXT.BackColor = System.Drawing.Color.White
        Me.rTXT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rTXT.ContextMenuStrip = Me.ContextMenuStripEdicion
        Me.rTXT.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rTXT.ForeColor = System.Drawing.Color.Black
        Me.rTXT.HideSelection = False
        Me.rTXT.Location = New System.Drawing.Point(3, 22)
        Me.rTXT.Name = "rTXT"
        Me.rTXT.Size = New System.Drawing.Size(374, 245)
        Me.rTXT.TabIndex = 1
        Me.rTXT.Text = ""
        '
        'ContextMenuStripEdicion
        '
        Me.ContextMenuStripEdicion.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemCortar, Me.ToolStripMenuItemCopiar, Me.ToolStripMenuItemPegar, Me.ToolStripSeparator7, Me.ToolStripMenuItemCopiarTodo})
        Me.ContextMenuStripEdicion.Name = "ContextMenuStrip1"
        Me.ContextMenuStripEdicion.Size = New System.Drawing.Size(131, 98)
        '
        'ToolStripMenuItemCortar
        '
        Me.ToolStripMenuItemCortar.Name = "ToolStripMenuItemCortar"
        Me.ToolStripMenuItemCortar.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItemCortar.Text = "Cortar"
        '
        'ToolStripMenuItemCopiar
        '
        Me.ToolStripMenuItemCopiar.Name = "ToolStripMenuItemCopiar"
        Me.ToolStripMenuItemCopiar.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItemCopiar.Text = "Copiar"
        '
        'ToolStripMenuItemPegar
        '
        Me.ToolStripMenuItemPegar.Name = "ToolStripMenuItemPegar"
        Me.ToolStripMenuItemPegar.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItemPegar.Text = "Pegar"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(127, 6)
        '
        'ToolStripMenuItemCopiarTodo
        '
        Me.ToolStripMenuItemCopiarTodo.Name = "ToolStripMenuItemCopiarTodo"
        Me.ToolStripMenuItemCopiarTodo.Size = New System.Drawing.Size(130, 22)
        Me.ToolStripMenuItemCopiarTodo.Text = "Copiar todo"
        '
        'RTCtrl
        '
        Me.RTCtrl.Location = New System.Drawing.Point(8, 16)
        Me.RTCtrl.Name = "RTCtrl"
        Me.RTCtrl.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.RTCtrl.Size = New System.Drawing.Size(558, 256)
        Me.RTCtrl.TabIndex = 3
        Me.RTCtrl.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxCodexPassword)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.ButtonFSerialization)
        Me.GroupBox1.Location = New System.Drawing.Point(492, 802)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(630, 54)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "controles de uso privado"
        Me.GroupBox1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(347, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "CodexPassword"
        '
        'TextBoxCodexPassword
        '
        Me.TextBoxCodexPassword.Location = New System.Drawing.Point(436, 25)
        Me.TextBoxCodexPassword.Name = "TextBoxCodexPassword"
        Me.TextBoxCodexPassword.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxCodexPassword.TabIndex = 35
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 66)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(582, 687)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.ButtonCadenaPrueba)
        Me.Panel2.Controls.Add(Me.ButtonRTBTC_CLS)
        Me.Panel2.Controls.Add(Me.RTBTC)
        Me.Panel2.Location = New System.Drawing.Point(6, 363)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(572, 207)
        Me.Panel2.TabIndex = 34
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(346, 150)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(85, 17)
        Me.RadioButton2.TabIndex = 37
        Me.RadioButton2.Text = "Desencriptar"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(273, 150)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(67, 17)
        Me.RadioButton1.TabIndex = 36
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Encriptar"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(137, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 23)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "CALL MOTOR CODEX"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ButtonCadenaPrueba
        '
        Me.ButtonCadenaPrueba.Location = New System.Drawing.Point(6, 148)
        Me.ButtonCadenaPrueba.Name = "ButtonCadenaPrueba"
        Me.ButtonCadenaPrueba.Size = New System.Drawing.Size(125, 21)
        Me.ButtonCadenaPrueba.TabIndex = 34
        Me.ButtonCadenaPrueba.Text = "cadena prueba"
        Me.ButtonCadenaPrueba.UseVisualStyleBackColor = True
        '
        'ButtonRTBTC_CLS
        '
        Me.ButtonRTBTC_CLS.Location = New System.Drawing.Point(509, 3)
        Me.ButtonRTBTC_CLS.Name = "ButtonRTBTC_CLS"
        Me.ButtonRTBTC_CLS.Size = New System.Drawing.Size(55, 24)
        Me.ButtonRTBTC_CLS.TabIndex = 33
        Me.ButtonRTBTC_CLS.Text = "Cls"
        Me.ButtonRTBTC_CLS.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Controls.Add(Me.RTCtrlCLS)
        Me.Panel3.Controls.Add(Me.RTCtrl)
        Me.Panel3.Location = New System.Drawing.Point(4, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(572, 281)
        Me.Panel3.TabIndex = 35
        '
        'RTCtrlCLS
        '
        Me.RTCtrlCLS.Location = New System.Drawing.Point(511, 16)
        Me.RTCtrlCLS.Name = "RTCtrlCLS"
        Me.RTCtrlCLS.Size = New System.Drawing.Size(55, 24)
        Me.RTCtrlCLS.TabIndex = 32
        Me.RTCtrlCLS.Text = "Cls"
        Me.RTCtrlCLS.UseVisualStyleBackColor = True
        '
        'ButtonFSerialization
        '
        Me.ButtonFSerialization.Location = New System.Drawing.Point(10, 19)
        Me.ButtonFSerialization.Name = "ButtonFSerialization"
        Me.ButtonFSerialization.Size = New System.Drawing.Size(112, 24)
        Me.ButtonFSerialization.TabIndex = 26
        Me.ButtonFSerialization.Text = "Form Serialization"
        Me.ButtonFSerialization.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelInfor, Me.ToolStripStatusLabelMailStatus, Me.ToolStripStatusLabelNumCaracteres, Me.ToolStripStatusLabelLineas, Me.ToolStripDropDownButtonWorld})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 639)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(382, 22)
        Me.StatusStrip1.TabIndex = 41
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelInfor
        '
        Me.ToolStripStatusLabelInfor.AutoSize = False
        Me.ToolStripStatusLabelInfor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelInfor.Name = "ToolStripStatusLabelInfor"
        Me.ToolStripStatusLabelInfor.Padding = New System.Windows.Forms.Padding(10, 0, 20, 10)
        Me.ToolStripStatusLabelInfor.Size = New System.Drawing.Size(180, 17)
        '
        'ToolStripStatusLabelMailStatus
        '
        Me.ToolStripStatusLabelMailStatus.Name = "ToolStripStatusLabelMailStatus"
        Me.ToolStripStatusLabelMailStatus.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabelMailStatus.Visible = False
        '
        'ToolStripStatusLabelNumCaracteres
        '
        Me.ToolStripStatusLabelNumCaracteres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabelNumCaracteres.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelNumCaracteres.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabelNumCaracteres.Name = "ToolStripStatusLabelNumCaracteres"
        Me.ToolStripStatusLabelNumCaracteres.Size = New System.Drawing.Size(73, 17)
        Me.ToolStripStatusLabelNumCaracteres.Text = "Carácteres: 0"
        '
        'ToolStripStatusLabelLineas
        '
        Me.ToolStripStatusLabelLineas.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabelLineas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripStatusLabelLineas.Name = "ToolStripStatusLabelLineas"
        Me.ToolStripStatusLabelLineas.Size = New System.Drawing.Size(51, 17)
        Me.ToolStripStatusLabelLineas.Text = "Líneas: 0"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.Color.Azure
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 28)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel1.Controls.Add(Me.PanelOcultarRTXt)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.rTXT)
        Me.SplitContainer1.Panel1.Controls.Add(Me.LabelEtiMensaje)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ShapeContainer1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonShowMsg)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonEnviarEmail)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(382, 542)
        Me.SplitContainer1.SplitterDistance = 315
        Me.SplitContainer1.TabIndex = 42
        '
        'PanelOcultarRTXt
        '
        Me.PanelOcultarRTXt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelOcultarRTXt.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelOcultarRTXt.Controls.Add(Me.LabelEtiMsgPreparate)
        Me.PanelOcultarRTXt.Controls.Add(Me.PictureBoxDecoding)
        Me.PanelOcultarRTXt.Location = New System.Drawing.Point(1, 22)
        Me.PanelOcultarRTXt.Name = "PanelOcultarRTXt"
        Me.PanelOcultarRTXt.Size = New System.Drawing.Size(377, 245)
        Me.PanelOcultarRTXt.TabIndex = 44
        Me.PanelOcultarRTXt.Visible = False
        '
        'LabelEtiMsgPreparate
        '
        Me.LabelEtiMsgPreparate.AutoSize = True
        Me.LabelEtiMsgPreparate.ForeColor = System.Drawing.Color.Gray
        Me.LabelEtiMsgPreparate.Location = New System.Drawing.Point(2, 6)
        Me.LabelEtiMsgPreparate.Name = "LabelEtiMsgPreparate"
        Me.LabelEtiMsgPreparate.Size = New System.Drawing.Size(203, 13)
        Me.LabelEtiMsgPreparate.TabIndex = 1
        Me.LabelEtiMsgPreparate.Text = "El mensaje está listo para su visualización"
        '
        'LabelEtiMensaje
        '
        Me.LabelEtiMensaje.AutoSize = True
        Me.LabelEtiMensaje.Location = New System.Drawing.Point(3, 6)
        Me.LabelEtiMensaje.Name = "LabelEtiMensaje"
        Me.LabelEtiMensaje.Size = New System.Drawing.Size(99, 13)
        Me.LabelEtiMensaje.TabIndex = 38
        Me.LabelEtiMensaje.Text = "Editor de mensajes:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(380, 313)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.BorderWidth = 5
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.SelectionColor = System.Drawing.Color.Yellow
        Me.LineShape1.X1 = 670
        Me.LineShape1.X2 = 710
        Me.LineShape1.Y1 = 272
        Me.LineShape1.Y2 = 272
        '
        'ButtonShowMsg
        '
        Me.ButtonShowMsg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonShowMsg.Enabled = False
        Me.ButtonShowMsg.Location = New System.Drawing.Point(90, 186)
        Me.ButtonShowMsg.Name = "ButtonShowMsg"
        Me.ButtonShowMsg.Size = New System.Drawing.Size(106, 28)
        Me.ButtonShowMsg.TabIndex = 39
        Me.ButtonShowMsg.Text = "Ver resultado"
        Me.ButtonShowMsg.UseVisualStyleBackColor = True
        '
        'ButtonEnviarEmail
        '
        Me.ButtonEnviarEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonEnviarEmail.Enabled = False
        Me.ButtonEnviarEmail.Location = New System.Drawing.Point(6, 186)
        Me.ButtonEnviarEmail.Name = "ButtonEnviarEmail"
        Me.ButtonEnviarEmail.Size = New System.Drawing.Size(78, 28)
        Me.ButtonEnviarEmail.TabIndex = 40
        Me.ButtonEnviarEmail.Text = "Enviar"
        Me.ButtonEnviarEmail.UseVisualStyleBackColor = True
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.TabPageContactos)
        Me.TabControl.Controls.Add(Me.TabPageOpcionesEnvío)
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Location = New System.Drawing.Point(6, 3)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(371, 175)
        Me.TabControl.TabIndex = 37
        '
        'TabPageContactos
        '
        Me.TabPageContactos.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageContactos.Controls.Add(Me.CheckedListBox)
        Me.TabPageContactos.Controls.Add(Me.ToolStrip3)
        Me.TabPageContactos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TabPageContactos.Location = New System.Drawing.Point(4, 22)
        Me.TabPageContactos.Name = "TabPageContactos"
        Me.TabPageContactos.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageContactos.Size = New System.Drawing.Size(363, 149)
        Me.TabPageContactos.TabIndex = 0
        Me.TabPageContactos.Text = "Contactos"
        '
        'CheckedListBox
        '
        Me.CheckedListBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CheckedListBox.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CheckedListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CheckedListBox.CheckOnClick = True
        Me.CheckedListBox.ForeColor = System.Drawing.Color.SteelBlue
        Me.CheckedListBox.FormattingEnabled = True
        Me.CheckedListBox.HorizontalScrollbar = True
        Me.CheckedListBox.Location = New System.Drawing.Point(3, 10)
        Me.CheckedListBox.Name = "CheckedListBox"
        Me.CheckedListBox.Size = New System.Drawing.Size(356, 92)
        Me.CheckedListBox.TabIndex = 36
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonAgregarContacto, Me.ToolStripSeparator2, Me.ToolStripButtonEliminarContacto, Me.ToolStripSeparator3, Me.ToolStripButtonSelectAllContacts, Me.ToolStripSeparator4})
        Me.ToolStrip3.Location = New System.Drawing.Point(3, 121)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip3.Size = New System.Drawing.Size(357, 25)
        Me.ToolStrip3.TabIndex = 35
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'TabPageOpcionesEnvío
        '
        Me.TabPageOpcionesEnvío.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageOpcionesEnvío.Controls.Add(Me.GroupBox2)
        Me.TabPageOpcionesEnvío.Controls.Add(Me.Label5)
        Me.TabPageOpcionesEnvío.Controls.Add(Me.TextBoxSubject)
        Me.TabPageOpcionesEnvío.ForeColor = System.Drawing.Color.Black
        Me.TabPageOpcionesEnvío.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOpcionesEnvío.Name = "TabPageOpcionesEnvío"
        Me.TabPageOpcionesEnvío.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOpcionesEnvío.Size = New System.Drawing.Size(363, 149)
        Me.TabPageOpcionesEnvío.TabIndex = 1
        Me.TabPageOpcionesEnvío.Text = "Opciones de envío"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ComboBoxMailPriority)
        Me.GroupBox2.Controls.Add(Me.CheckBoxInstructions)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 55)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(347, 83)
        Me.GroupBox2.TabIndex = 58
        Me.GroupBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Prioridad:"
        '
        'ComboBoxMailPriority
        '
        Me.ComboBoxMailPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxMailPriority.FormattingEnabled = True
        Me.ComboBoxMailPriority.Items.AddRange(New Object() {"Baja", "Normal", "Máxima"})
        Me.ComboBoxMailPriority.Location = New System.Drawing.Point(65, 19)
        Me.ComboBoxMailPriority.Name = "ComboBoxMailPriority"
        Me.ComboBoxMailPriority.Size = New System.Drawing.Size(115, 21)
        Me.ComboBoxMailPriority.TabIndex = 56
        '
        'CheckBoxInstructions
        '
        Me.CheckBoxInstructions.AutoSize = True
        Me.CheckBoxInstructions.Location = New System.Drawing.Point(11, 55)
        Me.CheckBoxInstructions.Name = "CheckBoxInstructions"
        Me.CheckBoxInstructions.Size = New System.Drawing.Size(310, 17)
        Me.CheckBoxInstructions.TabIndex = 52
        Me.CheckBoxInstructions.Text = "El destinatario recibe los consejos de descarga de ZenteDex."
        Me.CheckBoxInstructions.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Asunto del mensaje:"
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSubject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxSubject.Location = New System.Drawing.Point(8, 31)
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(346, 20)
        Me.TextBoxSubject.TabIndex = 54
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RichTextBoxAddAditionalMsg)
        Me.TabPage1.Controls.Add(Me.CheckBoxAdtionalMsg)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(363, 149)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Body"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RichTextBoxAddAditionalMsg
        '
        Me.RichTextBoxAddAditionalMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxAddAditionalMsg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBoxAddAditionalMsg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBoxAddAditionalMsg.Enabled = False
        Me.RichTextBoxAddAditionalMsg.Location = New System.Drawing.Point(3, 29)
        Me.RichTextBoxAddAditionalMsg.Name = "RichTextBoxAddAditionalMsg"
        Me.RichTextBoxAddAditionalMsg.Size = New System.Drawing.Size(353, 116)
        Me.RichTextBoxAddAditionalMsg.TabIndex = 55
        Me.RichTextBoxAddAditionalMsg.Text = ""
        '
        'CheckBoxAdtionalMsg
        '
        Me.CheckBoxAdtionalMsg.AutoSize = True
        Me.CheckBoxAdtionalMsg.Location = New System.Drawing.Point(4, 9)
        Me.CheckBoxAdtionalMsg.Name = "CheckBoxAdtionalMsg"
        Me.CheckBoxAdtionalMsg.Size = New System.Drawing.Size(219, 17)
        Me.CheckBoxAdtionalMsg.TabIndex = 54
        Me.CheckBoxAdtionalMsg.Text = "Incluir un mensaje  adicional sin encriptar"
        Me.CheckBoxAdtionalMsg.UseVisualStyleBackColor = True
        '
        'ToolStripMenuPrincipal
        '
        Me.ToolStripMenuPrincipal.BackColor = System.Drawing.SystemColors.MenuBar
        Me.ToolStripMenuPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripDropDownButtonEdition, Me.ToolStripDropDownButton5, Me.ToolStripSeparator5, Me.ToolStripDropDownButtonScriptsMain, Me.ToolStripDropDownButtonPrivate, Me.ToolStripDropDownButton4})
        Me.ToolStripMenuPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripMenuPrincipal.Name = "ToolStripMenuPrincipal"
        Me.ToolStripMenuPrincipal.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStripMenuPrincipal.Size = New System.Drawing.Size(382, 25)
        Me.ToolStripMenuPrincipal.TabIndex = 43
        Me.ToolStripMenuPrincipal.Text = "ToolStrip1"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ContextMenuStripForeColor
        '
        Me.ContextMenuStripForeColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemForeRed, Me.VerdeToolStripMenuItem, Me.AmarilloToolStripMenuItem, Me.AzulToolStripMenuItem, Me.NegroToolStripMenuItem, Me.RosaToolStripMenuItem, Me.NaranjaToolStripMenuItem, Me.GrisToolStripMenuItem, Me.OroToolStripMenuItem})
        Me.ContextMenuStripForeColor.Name = "ContextMenuStripForeColor"
        Me.ContextMenuStripForeColor.OwnerItem = Me.ColorDelTextoToolStripMenuItem
        Me.ContextMenuStripForeColor.Size = New System.Drawing.Size(113, 202)
        '
        'ToolStripMenuItemForeRed
        '
        Me.ToolStripMenuItemForeRed.ForeColor = System.Drawing.Color.Red
        Me.ToolStripMenuItemForeRed.Name = "ToolStripMenuItemForeRed"
        Me.ToolStripMenuItemForeRed.Size = New System.Drawing.Size(112, 22)
        Me.ToolStripMenuItemForeRed.Text = "Rojo"
        '
        'VerdeToolStripMenuItem
        '
        Me.VerdeToolStripMenuItem.ForeColor = System.Drawing.Color.LimeGreen
        Me.VerdeToolStripMenuItem.Name = "VerdeToolStripMenuItem"
        Me.VerdeToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.VerdeToolStripMenuItem.Text = "Verde"
        '
        'AmarilloToolStripMenuItem
        '
        Me.AmarilloToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AmarilloToolStripMenuItem.Name = "AmarilloToolStripMenuItem"
        Me.AmarilloToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.AmarilloToolStripMenuItem.Text = "Amarillo"
        '
        'AzulToolStripMenuItem
        '
        Me.AzulToolStripMenuItem.ForeColor = System.Drawing.Color.Blue
        Me.AzulToolStripMenuItem.Name = "AzulToolStripMenuItem"
        Me.AzulToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.AzulToolStripMenuItem.Text = "Azul"
        '
        'NegroToolStripMenuItem
        '
        Me.NegroToolStripMenuItem.Name = "NegroToolStripMenuItem"
        Me.NegroToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.NegroToolStripMenuItem.Text = "Negro"
        '
        'RosaToolStripMenuItem
        '
        Me.RosaToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RosaToolStripMenuItem.Name = "RosaToolStripMenuItem"
        Me.RosaToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.RosaToolStripMenuItem.Text = "Rosa"
        '
        'NaranjaToolStripMenuItem
        '
        Me.NaranjaToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.NaranjaToolStripMenuItem.Name = "NaranjaToolStripMenuItem"
        Me.NaranjaToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.NaranjaToolStripMenuItem.Text = "Naranja"
        '
        'GrisToolStripMenuItem
        '
        Me.GrisToolStripMenuItem.ForeColor = System.Drawing.Color.Gray
        Me.GrisToolStripMenuItem.Name = "GrisToolStripMenuItem"
        Me.GrisToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.GrisToolStripMenuItem.Text = "Gris"
        '
        'OroToolStripMenuItem
        '
        Me.OroToolStripMenuItem.ForeColor = System.Drawing.Color.Goldenrod
        Me.OroToolStripMenuItem.Name = "OroToolStripMenuItem"
        Me.OroToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.OroToolStripMenuItem.Text = "Oro"
        '
        'ContextMenuStripEmotis
        '
        Me.ContextMenuStripEmotis.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MásToolStripMenuItem})
        Me.ContextMenuStripEmotis.Name = "ContextMenuStripEmotis"
        Me.ContextMenuStripEmotis.OwnerItem = Me.EmoticonToolStripMenuItem
        Me.ContextMenuStripEmotis.Size = New System.Drawing.Size(123, 26)
        '
        'MásToolStripMenuItem
        '
        Me.MásToolStripMenuItem.Name = "MásToolStripMenuItem"
        Me.MásToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.MásToolStripMenuItem.Text = "Archivo..."
        '
        'ContextMenuStripMainScriptFormTamaño
        '
        Me.ContextMenuStripMainScriptFormTamaño.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CuadradoPequeñoToolStripMenuItem, Me.CuadradoMedianoToolStripMenuItem, Me.PanorámicoPequeñoToolStripMenuItem, Me.PanorámicoMedianoToolStripMenuItem, Me.MarquesinaToolStripMenuItem, Me.DocumentoToolStripMenuItem, Me.TodaLaPantallaToolStripMenuItem})
        Me.ContextMenuStripMainScriptFormTamaño.Name = "ContextMenuStripMainScriptFormTamaño"
        Me.ContextMenuStripMainScriptFormTamaño.OwnerItem = Me.TamañoDeLaPantallaToolStripMenuItem
        Me.ContextMenuStripMainScriptFormTamaño.Size = New System.Drawing.Size(226, 158)
        '
        'CuadradoPequeñoToolStripMenuItem
        '
        Me.CuadradoPequeñoToolStripMenuItem.Name = "CuadradoPequeñoToolStripMenuItem"
        Me.CuadradoPequeñoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.CuadradoPequeñoToolStripMenuItem.Text = "330 * 330 Cuadrado pequeño"
        '
        'CuadradoMedianoToolStripMenuItem
        '
        Me.CuadradoMedianoToolStripMenuItem.Name = "CuadradoMedianoToolStripMenuItem"
        Me.CuadradoMedianoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.CuadradoMedianoToolStripMenuItem.Text = "440 * 440 Cuadrado mediano"
        '
        'PanorámicoPequeñoToolStripMenuItem
        '
        Me.PanorámicoPequeñoToolStripMenuItem.Name = "PanorámicoPequeñoToolStripMenuItem"
        Me.PanorámicoPequeñoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.PanorámicoPequeñoToolStripMenuItem.Text = "415 * 260 Panorámico pequeño"
        '
        'PanorámicoMedianoToolStripMenuItem
        '
        Me.PanorámicoMedianoToolStripMenuItem.Name = "PanorámicoMedianoToolStripMenuItem"
        Me.PanorámicoMedianoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.PanorámicoMedianoToolStripMenuItem.Text = "515 * 360 Panorámico mediano"
        '
        'MarquesinaToolStripMenuItem
        '
        Me.MarquesinaToolStripMenuItem.Name = "MarquesinaToolStripMenuItem"
        Me.MarquesinaToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.MarquesinaToolStripMenuItem.Text = "290 * 600 Marquesina"
        '
        'DocumentoToolStripMenuItem
        '
        Me.DocumentoToolStripMenuItem.Name = "DocumentoToolStripMenuItem"
        Me.DocumentoToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.DocumentoToolStripMenuItem.Text = "700 * 600 Documento"
        '
        'TodaLaPantallaToolStripMenuItem
        '
        Me.TodaLaPantallaToolStripMenuItem.Name = "TodaLaPantallaToolStripMenuItem"
        Me.TodaLaPantallaToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.TodaLaPantallaToolStripMenuItem.Text = "Toda la pantalla"
        '
        'ContextMenuStripInsert
        '
        Me.ContextMenuStripInsert.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MurallaDeCristalToolStripMenuItem, Me.KeyGeneratorToolStripMenuItem, Me.PublicityToolStripMenuItem1})
        Me.ContextMenuStripInsert.Name = "ContextMenuStripInsert"
        Me.ContextMenuStripInsert.Size = New System.Drawing.Size(155, 70)
        '
        'MurallaDeCristalToolStripMenuItem
        '
        Me.MurallaDeCristalToolStripMenuItem.Name = "MurallaDeCristalToolStripMenuItem"
        Me.MurallaDeCristalToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.MurallaDeCristalToolStripMenuItem.Text = "Muralla de cristal"
        Me.MurallaDeCristalToolStripMenuItem.Visible = False
        '
        'KeyGeneratorToolStripMenuItem
        '
        Me.KeyGeneratorToolStripMenuItem.Name = "KeyGeneratorToolStripMenuItem"
        Me.KeyGeneratorToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.KeyGeneratorToolStripMenuItem.Text = "Key Generator"
        Me.KeyGeneratorToolStripMenuItem.Visible = False
        '
        'PublicityToolStripMenuItem1
        '
        Me.PublicityToolStripMenuItem1.Name = "PublicityToolStripMenuItem1"
        Me.PublicityToolStripMenuItem1.Size = New System.Drawing.Size(154, 22)
        Me.PublicityToolStripMenuItem1.Text = "Publicity"
        Me.PublicityToolStripMenuItem1.Visible = False
        '
        'ContextMenuStripBackColor
        '
        Me.ContextMenuStripBackColor.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NegroToolStripMenuItem1, Me.BlancoToolStripMenuItem, Me.DarkBlueToolStripMenuItem, Me.DarkSlateGrayToolStripMenuItem, Me.DarkGreenToolStripMenuItem})
        Me.ContextMenuStripBackColor.Name = "ContextMenuStripBackColor"
        Me.ContextMenuStripBackColor.Size = New System.Drawing.Size(150, 114)
        '
        'NegroToolStripMenuItem1
        '
        Me.NegroToolStripMenuItem1.Name = "NegroToolStripMenuItem1"
        Me.NegroToolStripMenuItem1.Size = New System.Drawing.Size(149, 22)
        Me.NegroToolStripMenuItem1.Text = "Negro"
        '
        'BlancoToolStripMenuItem
        '
        Me.BlancoToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.BlancoToolStripMenuItem.Name = "BlancoToolStripMenuItem"
        Me.BlancoToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.BlancoToolStripMenuItem.Text = "Blanco"
        '
        'DarkBlueToolStripMenuItem
        '
        Me.DarkBlueToolStripMenuItem.ForeColor = System.Drawing.Color.DarkBlue
        Me.DarkBlueToolStripMenuItem.Name = "DarkBlueToolStripMenuItem"
        Me.DarkBlueToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DarkBlueToolStripMenuItem.Text = "Dark Blue"
        '
        'DarkSlateGrayToolStripMenuItem
        '
        Me.DarkSlateGrayToolStripMenuItem.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.DarkSlateGrayToolStripMenuItem.Name = "DarkSlateGrayToolStripMenuItem"
        Me.DarkSlateGrayToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DarkSlateGrayToolStripMenuItem.Text = "Dark Slate Gray"
        '
        'DarkGreenToolStripMenuItem
        '
        Me.DarkGreenToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGreen
        Me.DarkGreenToolStripMenuItem.Name = "DarkGreenToolStripMenuItem"
        Me.DarkGreenToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.DarkGreenToolStripMenuItem.Text = "Dark Green"
        '
        'FuenteDe11ptToolStripMenuItem
        '
        Me.FuenteDe11ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe11ptToolStripMenuItem.Name = "FuenteDe11ptToolStripMenuItem"
        Me.FuenteDe11ptToolStripMenuItem.Size = New System.Drawing.Size(333, 50)
        Me.FuenteDe11ptToolStripMenuItem.Text = "Fuente de 14pt"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'TimerFXButtonShowResult
        '
        Me.TimerFXButtonShowResult.Interval = 250
        '
        'OpenFileDialogGif
        '
        Me.OpenFileDialogGif.DefaultExt = "gif"
        Me.OpenFileDialogGif.FileName = "OpenFileDialog2"
        Me.OpenFileDialogGif.Filter = "(*.gif)|*.gif"
        '
        'PublicityToolStripMenuItem
        '
        Me.PublicityToolStripMenuItem.Name = "PublicityToolStripMenuItem"
        Me.PublicityToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.PublicityToolStripMenuItem.Text = "Publicity"
        '
        'RichTextBoxPubli
        '
        Me.RichTextBoxPubli.Location = New System.Drawing.Point(589, 54)
        Me.RichTextBoxPubli.Name = "RichTextBoxPubli"
        Me.RichTextBoxPubli.Size = New System.Drawing.Size(500, 145)
        Me.RichTextBoxPubli.TabIndex = 45
        Me.RichTextBoxPubli.Text = ""
        Me.RichTextBoxPubli.Visible = False
        '
        'TimerUpdate
        '
        Me.TimerUpdate.Interval = 300000
        '
        'RichTextBoxDecodingResult
        '
        Me.RichTextBoxDecodingResult.Location = New System.Drawing.Point(462, 275)
        Me.RichTextBoxDecodingResult.Name = "RichTextBoxDecodingResult"
        Me.RichTextBoxDecodingResult.Size = New System.Drawing.Size(500, 145)
        Me.RichTextBoxDecodingResult.TabIndex = 46
        Me.RichTextBoxDecodingResult.Text = ""
        Me.RichTextBoxDecodingResult.Visible = False
        '
        'PictureBoxPubli
        '
        Me.PictureBoxPubli.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.PictureBoxPubli.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ErrorProvider1.SetIconAlignment(Me.PictureBoxPubli, System.Windows.Forms.ErrorIconAlignment.TopLeft)
        Me.PictureBoxPubli.ImageLocation = ""
        Me.PictureBoxPubli.Location = New System.Drawing.Point(-4, 576)
        Me.PictureBoxPubli.Name = "PictureBoxPubli"
        Me.PictureBoxPubli.Size = New System.Drawing.Size(390, 60)
        Me.PictureBoxPubli.TabIndex = 44
        Me.PictureBoxPubli.TabStop = False
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuevoToolStripMenuItem, Me.ToolStripSeparator10, Me.AbrirToolStripMenuItem, Me.GuardarToolStripMenuItem, Me.ToolStripSeparator8, Me.CrearPerfilDeContraseñaToolStripMenuItem, Me.ToolStripSeparator12, Me.SalirToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(65, 22)
        Me.ToolStripDropDownButton1.Text = "Archivo   "
        '
        'NuevoToolStripMenuItem
        '
        Me.NuevoToolStripMenuItem.Name = "NuevoToolStripMenuItem"
        Me.NuevoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NuevoToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.NuevoToolStripMenuItem.Text = "Nuevo"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(178, 6)
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'GuardarToolStripMenuItem
        '
        Me.GuardarToolStripMenuItem.Name = "GuardarToolStripMenuItem"
        Me.GuardarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GuardarToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.GuardarToolStripMenuItem.Text = "Guardar"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(178, 6)
        '
        'CrearPerfilDeContraseñaToolStripMenuItem
        '
        Me.CrearPerfilDeContraseñaToolStripMenuItem.Name = "CrearPerfilDeContraseñaToolStripMenuItem"
        Me.CrearPerfilDeContraseñaToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CrearPerfilDeContraseñaToolStripMenuItem.Text = "Perfiles de contraseña"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(178, 6)
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'ToolStripDropDownButtonEdition
        '
        Me.ToolStripDropDownButtonEdition.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButtonEdition.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeshacerToolStripMenuItem, Me.RehacerToolStripMenuItem, Me.ToolStripSeparator6, Me.CortarToolStripMenuItem, Me.ToolStripMenuItem1, Me.PegarToolStripMenuItem, Me.ToolStripSeparator9, Me.CopiarTodoToolStripMenuItem, Me.BorrarTodoToolStripMenuItem, Me.SeleccionarTodoToolStripMenuItem, Me.ToolStripSeparator11, Me.InsertarToolStripMenuItem})
        Me.ToolStripDropDownButtonEdition.Image = CType(resources.GetObject("ToolStripDropDownButtonEdition.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonEdition.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonEdition.Name = "ToolStripDropDownButtonEdition"
        Me.ToolStripDropDownButtonEdition.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripDropDownButtonEdition.Text = "Edición   "
        '
        'DeshacerToolStripMenuItem
        '
        Me.DeshacerToolStripMenuItem.Enabled = False
        Me.DeshacerToolStripMenuItem.Name = "DeshacerToolStripMenuItem"
        Me.DeshacerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.DeshacerToolStripMenuItem.Text = "Deshacer"
        Me.DeshacerToolStripMenuItem.Visible = False
        '
        'RehacerToolStripMenuItem
        '
        Me.RehacerToolStripMenuItem.Enabled = False
        Me.RehacerToolStripMenuItem.Name = "RehacerToolStripMenuItem"
        Me.RehacerToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.RehacerToolStripMenuItem.Text = "Rehacer"
        Me.RehacerToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(150, 6)
        '
        'CortarToolStripMenuItem
        '
        Me.CortarToolStripMenuItem.Name = "CortarToolStripMenuItem"
        Me.CortarToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CortarToolStripMenuItem.Text = "Cortar"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem1.Text = "Copiar"
        '
        'PegarToolStripMenuItem
        '
        Me.PegarToolStripMenuItem.Name = "PegarToolStripMenuItem"
        Me.PegarToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.PegarToolStripMenuItem.Text = "Pegar"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(150, 6)
        '
        'CopiarTodoToolStripMenuItem
        '
        Me.CopiarTodoToolStripMenuItem.Name = "CopiarTodoToolStripMenuItem"
        Me.CopiarTodoToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CopiarTodoToolStripMenuItem.Text = "Copiar todo"
        '
        'BorrarTodoToolStripMenuItem
        '
        Me.BorrarTodoToolStripMenuItem.Name = "BorrarTodoToolStripMenuItem"
        Me.BorrarTodoToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.BorrarTodoToolStripMenuItem.Text = "Borrar todo"
        '
        'SeleccionarTodoToolStripMenuItem
        '
        Me.SeleccionarTodoToolStripMenuItem.Name = "SeleccionarTodoToolStripMenuItem"
        Me.SeleccionarTodoToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.SeleccionarTodoToolStripMenuItem.Text = "Seleccionar todo"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(150, 6)
        '
        'InsertarToolStripMenuItem
        '
        Me.InsertarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.URLDeImagenWebToolStripMenuItem, Me.FechaYHoraToolStripMenuItem})
        Me.InsertarToolStripMenuItem.Name = "InsertarToolStripMenuItem"
        Me.InsertarToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.InsertarToolStripMenuItem.Text = "Insertar"
        '
        'URLDeImagenWebToolStripMenuItem
        '
        Me.URLDeImagenWebToolStripMenuItem.Name = "URLDeImagenWebToolStripMenuItem"
        Me.URLDeImagenWebToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.URLDeImagenWebToolStripMenuItem.Text = "Imagen desde web..."
        '
        'FechaYHoraToolStripMenuItem
        '
        Me.FechaYHoraToolStripMenuItem.Name = "FechaYHoraToolStripMenuItem"
        Me.FechaYHoraToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.FechaYHoraToolStripMenuItem.Text = "Fecha y hora"
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpcionesGeneralesToolStripMenuItem})
        Me.ToolStripDropDownButton5.Image = CType(resources.GetObject("ToolStripDropDownButton5.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripDropDownButton5.Text = "Opciones"
        '
        'OpcionesGeneralesToolStripMenuItem
        '
        Me.OpcionesGeneralesToolStripMenuItem.Name = "OpcionesGeneralesToolStripMenuItem"
        Me.OpcionesGeneralesToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.OpcionesGeneralesToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OpcionesGeneralesToolStripMenuItem.Text = "Opciones generales"
        '
        'ToolStripDropDownButtonScriptsMain
        '
        Me.ToolStripDropDownButtonScriptsMain.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButtonScriptsMain.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorDelTextoToolStripMenuItem, Me.ColorDeFondoToolStripMenuItem, Me.EmoticonToolStripMenuItem, Me.TamañoDeLaPantallaToolStripMenuItem, Me.SonidosToolStripMenuItem, Me.TamañoDeLaFuenteToolStripMenuItem, Me.TipoDeFuenteToolStripMenuItem, Me.AutoDestrucciónToolStripMenuItem, Me.ProtegerDocumentoToolStripMenuItem, Me.AplicarMurallaDeCristalToolStripMenuItem, Me.EfectosFXToolStripMenuItem})
        Me.ToolStripDropDownButtonScriptsMain.Image = CType(resources.GetObject("ToolStripDropDownButtonScriptsMain.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonScriptsMain.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonScriptsMain.Name = "ToolStripDropDownButtonScriptsMain"
        Me.ToolStripDropDownButtonScriptsMain.Size = New System.Drawing.Size(61, 22)
        Me.ToolStripDropDownButtonScriptsMain.Text = "Scripts   "
        '
        'ColorDelTextoToolStripMenuItem
        '
        Me.ColorDelTextoToolStripMenuItem.DropDown = Me.ContextMenuStripForeColor
        Me.ColorDelTextoToolStripMenuItem.Name = "ColorDelTextoToolStripMenuItem"
        Me.ColorDelTextoToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ColorDelTextoToolStripMenuItem.Text = "Color del texto"
        '
        'ColorDeFondoToolStripMenuItem
        '
        Me.ColorDeFondoToolStripMenuItem.DropDown = Me.ContextMenuStripBackColor
        Me.ColorDeFondoToolStripMenuItem.Name = "ColorDeFondoToolStripMenuItem"
        Me.ColorDeFondoToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ColorDeFondoToolStripMenuItem.Text = "Color de fondo"
        '
        'EmoticonToolStripMenuItem
        '
        Me.EmoticonToolStripMenuItem.DropDown = Me.ContextMenuStripEmotis
        Me.EmoticonToolStripMenuItem.Name = "EmoticonToolStripMenuItem"
        Me.EmoticonToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.EmoticonToolStripMenuItem.Text = "Emoticon"
        '
        'TamañoDeLaPantallaToolStripMenuItem
        '
        Me.TamañoDeLaPantallaToolStripMenuItem.DropDown = Me.ContextMenuStripMainScriptFormTamaño
        Me.TamañoDeLaPantallaToolStripMenuItem.Name = "TamañoDeLaPantallaToolStripMenuItem"
        Me.TamañoDeLaPantallaToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TamañoDeLaPantallaToolStripMenuItem.Text = "Tamaño de la pantalla"
        '
        'SonidosToolStripMenuItem
        '
        Me.SonidosToolStripMenuItem.Name = "SonidosToolStripMenuItem"
        Me.SonidosToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.SonidosToolStripMenuItem.Text = "Sonidos FX"
        '
        'TamañoDeLaFuenteToolStripMenuItem
        '
        Me.TamañoDeLaFuenteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FuenteDe9ptToolStripMenuItem, Me.FuenteDe10ptToolStripMenuItem, Me.FuenteDe12ptToolStripMenuItem, Me.FuenteDe14ptToolStripMenuItem, Me.FuenteDe16ptToolStripMenuItem, Me.FuenteDe18ptToolStripMenuItem, Me.FuenteDe24ptToolStripMenuItem, Me.FuenteDe36ptToolStripMenuItem})
        Me.TamañoDeLaFuenteToolStripMenuItem.Name = "TamañoDeLaFuenteToolStripMenuItem"
        Me.TamañoDeLaFuenteToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TamañoDeLaFuenteToolStripMenuItem.Text = "Tamaño de la fuente"
        '
        'FuenteDe9ptToolStripMenuItem
        '
        Me.FuenteDe9ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe9ptToolStripMenuItem.Name = "FuenteDe9ptToolStripMenuItem"
        Me.FuenteDe9ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe9ptToolStripMenuItem.Text = "Fuente de 9pt"
        '
        'FuenteDe10ptToolStripMenuItem
        '
        Me.FuenteDe10ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe10ptToolStripMenuItem.Name = "FuenteDe10ptToolStripMenuItem"
        Me.FuenteDe10ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe10ptToolStripMenuItem.Text = "Fuente de 10pt"
        '
        'FuenteDe12ptToolStripMenuItem
        '
        Me.FuenteDe12ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe12ptToolStripMenuItem.Name = "FuenteDe12ptToolStripMenuItem"
        Me.FuenteDe12ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe12ptToolStripMenuItem.Text = "Fuente de 12pt"
        '
        'FuenteDe14ptToolStripMenuItem
        '
        Me.FuenteDe14ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe14ptToolStripMenuItem.Name = "FuenteDe14ptToolStripMenuItem"
        Me.FuenteDe14ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe14ptToolStripMenuItem.Text = "Fuente de 14pt"
        '
        'FuenteDe16ptToolStripMenuItem
        '
        Me.FuenteDe16ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe16ptToolStripMenuItem.Name = "FuenteDe16ptToolStripMenuItem"
        Me.FuenteDe16ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe16ptToolStripMenuItem.Text = "Fuente de 16pt"
        '
        'FuenteDe18ptToolStripMenuItem
        '
        Me.FuenteDe18ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe18ptToolStripMenuItem.Name = "FuenteDe18ptToolStripMenuItem"
        Me.FuenteDe18ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe18ptToolStripMenuItem.Text = "Fuente de 18pt"
        '
        'FuenteDe24ptToolStripMenuItem
        '
        Me.FuenteDe24ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe24ptToolStripMenuItem.Name = "FuenteDe24ptToolStripMenuItem"
        Me.FuenteDe24ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe24ptToolStripMenuItem.Text = "Fuente de 24pt"
        '
        'FuenteDe36ptToolStripMenuItem
        '
        Me.FuenteDe36ptToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FuenteDe36ptToolStripMenuItem.Name = "FuenteDe36ptToolStripMenuItem"
        Me.FuenteDe36ptToolStripMenuItem.Size = New System.Drawing.Size(300, 44)
        Me.FuenteDe36ptToolStripMenuItem.Text = "Fuente de 36pt"
        '
        'TipoDeFuenteToolStripMenuItem
        '
        Me.TipoDeFuenteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArialToolStripMenuItem, Me.TahomaToolStripMenuItem, Me.TimesNewRomanToolStripMenuItem, Me.ComicSansToolStripMenuItem})
        Me.TipoDeFuenteToolStripMenuItem.Name = "TipoDeFuenteToolStripMenuItem"
        Me.TipoDeFuenteToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TipoDeFuenteToolStripMenuItem.Text = "Tipo de fuente"
        '
        'ArialToolStripMenuItem
        '
        Me.ArialToolStripMenuItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ArialToolStripMenuItem.Name = "ArialToolStripMenuItem"
        Me.ArialToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ArialToolStripMenuItem.Text = "Arial"
        '
        'TahomaToolStripMenuItem
        '
        Me.TahomaToolStripMenuItem.Name = "TahomaToolStripMenuItem"
        Me.TahomaToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TahomaToolStripMenuItem.Text = "Tahoma"
        '
        'TimesNewRomanToolStripMenuItem
        '
        Me.TimesNewRomanToolStripMenuItem.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimesNewRomanToolStripMenuItem.Name = "TimesNewRomanToolStripMenuItem"
        Me.TimesNewRomanToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.TimesNewRomanToolStripMenuItem.Text = "Times New Roman"
        '
        'ComicSansToolStripMenuItem
        '
        Me.ComicSansToolStripMenuItem.Font = New System.Drawing.Font("Comic Sans MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComicSansToolStripMenuItem.Name = "ComicSansToolStripMenuItem"
        Me.ComicSansToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ComicSansToolStripMenuItem.Text = "Comic Sans"
        '
        'AutoDestrucciónToolStripMenuItem
        '
        Me.AutoDestrucciónToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.En10SegundosToolStripMenuItem, Me.En15SegundosToolStripMenuItem, Me.En20SegundosToolStripMenuItem, Me.En30SegundosToolStripMenuItem, Me.En45SegundosToolStripMenuItem, Me.En1MinutoToolStripMenuItem, Me.En2MinutosToolStripMenuItem, Me.En5MinutosToolStripMenuItem, Me.AlCierreDeVentanaToolStripMenuItem})
        Me.AutoDestrucciónToolStripMenuItem.Name = "AutoDestrucciónToolStripMenuItem"
        Me.AutoDestrucciónToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.AutoDestrucciónToolStripMenuItem.Text = "Autodestrucción"
        '
        'En10SegundosToolStripMenuItem
        '
        Me.En10SegundosToolStripMenuItem.Name = "En10SegundosToolStripMenuItem"
        Me.En10SegundosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En10SegundosToolStripMenuItem.Text = "En 10 segundos"
        '
        'En15SegundosToolStripMenuItem
        '
        Me.En15SegundosToolStripMenuItem.Name = "En15SegundosToolStripMenuItem"
        Me.En15SegundosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En15SegundosToolStripMenuItem.Text = "En 15 segundos"
        '
        'En20SegundosToolStripMenuItem
        '
        Me.En20SegundosToolStripMenuItem.Name = "En20SegundosToolStripMenuItem"
        Me.En20SegundosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En20SegundosToolStripMenuItem.Text = "En 20 segundos"
        '
        'En30SegundosToolStripMenuItem
        '
        Me.En30SegundosToolStripMenuItem.Name = "En30SegundosToolStripMenuItem"
        Me.En30SegundosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En30SegundosToolStripMenuItem.Text = "En 30 segundos"
        '
        'En45SegundosToolStripMenuItem
        '
        Me.En45SegundosToolStripMenuItem.Name = "En45SegundosToolStripMenuItem"
        Me.En45SegundosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En45SegundosToolStripMenuItem.Text = "En 45 segundos"
        '
        'En1MinutoToolStripMenuItem
        '
        Me.En1MinutoToolStripMenuItem.Name = "En1MinutoToolStripMenuItem"
        Me.En1MinutoToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En1MinutoToolStripMenuItem.Text = "En 1 minuto"
        '
        'En2MinutosToolStripMenuItem
        '
        Me.En2MinutosToolStripMenuItem.Name = "En2MinutosToolStripMenuItem"
        Me.En2MinutosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En2MinutosToolStripMenuItem.Text = "En 2 minutos"
        '
        'En5MinutosToolStripMenuItem
        '
        Me.En5MinutosToolStripMenuItem.Name = "En5MinutosToolStripMenuItem"
        Me.En5MinutosToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.En5MinutosToolStripMenuItem.Text = "En 5 minutos"
        '
        'AlCierreDeVentanaToolStripMenuItem
        '
        Me.AlCierreDeVentanaToolStripMenuItem.Name = "AlCierreDeVentanaToolStripMenuItem"
        Me.AlCierreDeVentanaToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AlCierreDeVentanaToolStripMenuItem.Text = "Al cierre de ventana"
        '
        'ProtegerDocumentoToolStripMenuItem
        '
        Me.ProtegerDocumentoToolStripMenuItem.Name = "ProtegerDocumentoToolStripMenuItem"
        Me.ProtegerDocumentoToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ProtegerDocumentoToolStripMenuItem.Text = "Proteger documento"
        '
        'AplicarMurallaDeCristalToolStripMenuItem
        '
        Me.AplicarMurallaDeCristalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Durante10SegundosToolStripMenuItem, Me.Durante15SegundosToolStripMenuItem, Me.Durante20SegundosToolStripMenuItem, Me.Segundos30ToolStripMenuItem, Me.Segundos45ToolStripMenuItem1, Me.MinutoToolStripMenuItem, Me.Minutos2ToolStripMenuItem, Me.Minutos5ToolStripMenuItem1})
        Me.AplicarMurallaDeCristalToolStripMenuItem.Name = "AplicarMurallaDeCristalToolStripMenuItem"
        Me.AplicarMurallaDeCristalToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.AplicarMurallaDeCristalToolStripMenuItem.Text = "Aplicar muralla de cristal..."
        '
        'Durante10SegundosToolStripMenuItem
        '
        Me.Durante10SegundosToolStripMenuItem.Name = "Durante10SegundosToolStripMenuItem"
        Me.Durante10SegundosToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.Durante10SegundosToolStripMenuItem.Text = "10 segundos"
        '
        'Durante15SegundosToolStripMenuItem
        '
        Me.Durante15SegundosToolStripMenuItem.Name = "Durante15SegundosToolStripMenuItem"
        Me.Durante15SegundosToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.Durante15SegundosToolStripMenuItem.Text = "15 segundos"
        '
        'Durante20SegundosToolStripMenuItem
        '
        Me.Durante20SegundosToolStripMenuItem.Name = "Durante20SegundosToolStripMenuItem"
        Me.Durante20SegundosToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.Durante20SegundosToolStripMenuItem.Text = "20 segundos"
        '
        'Segundos30ToolStripMenuItem
        '
        Me.Segundos30ToolStripMenuItem.Name = "Segundos30ToolStripMenuItem"
        Me.Segundos30ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.Segundos30ToolStripMenuItem.Text = "30 segundos"
        '
        'Segundos45ToolStripMenuItem1
        '
        Me.Segundos45ToolStripMenuItem1.Name = "Segundos45ToolStripMenuItem1"
        Me.Segundos45ToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.Segundos45ToolStripMenuItem1.Text = "45 segundos"
        '
        'MinutoToolStripMenuItem
        '
        Me.MinutoToolStripMenuItem.Name = "MinutoToolStripMenuItem"
        Me.MinutoToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.MinutoToolStripMenuItem.Text = "1 minuto"
        '
        'Minutos2ToolStripMenuItem
        '
        Me.Minutos2ToolStripMenuItem.Name = "Minutos2ToolStripMenuItem"
        Me.Minutos2ToolStripMenuItem.Size = New System.Drawing.Size(135, 22)
        Me.Minutos2ToolStripMenuItem.Text = "2 minutos"
        '
        'Minutos5ToolStripMenuItem1
        '
        Me.Minutos5ToolStripMenuItem1.Name = "Minutos5ToolStripMenuItem1"
        Me.Minutos5ToolStripMenuItem1.Size = New System.Drawing.Size(135, 22)
        Me.Minutos5ToolStripMenuItem1.Text = "5 minutos"
        '
        'EfectosFXToolStripMenuItem
        '
        Me.EfectosFXToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CascadaDeCorazonesToolStripMenuItem, Me.EstrellasCayendoToolStripMenuItem, Me.NevadaToolStripMenuItem, Me.LluviaDePrimaveraToolStripMenuItem, Me.RemolinoDeColoresToolStripMenuItem, Me.RemolinoDeColores2ToolStripMenuItem})
        Me.EfectosFXToolStripMenuItem.Name = "EfectosFXToolStripMenuItem"
        Me.EfectosFXToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.EfectosFXToolStripMenuItem.Text = "Efectos FX"
        '
        'CascadaDeCorazonesToolStripMenuItem
        '
        Me.CascadaDeCorazonesToolStripMenuItem.Name = "CascadaDeCorazonesToolStripMenuItem"
        Me.CascadaDeCorazonesToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.CascadaDeCorazonesToolStripMenuItem.Text = "Cascada de corazones"
        '
        'EstrellasCayendoToolStripMenuItem
        '
        Me.EstrellasCayendoToolStripMenuItem.Name = "EstrellasCayendoToolStripMenuItem"
        Me.EstrellasCayendoToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.EstrellasCayendoToolStripMenuItem.Text = "Estrellas cayendo"
        '
        'NevadaToolStripMenuItem
        '
        Me.NevadaToolStripMenuItem.Name = "NevadaToolStripMenuItem"
        Me.NevadaToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.NevadaToolStripMenuItem.Text = "Nevada de invierno"
        '
        'LluviaDePrimaveraToolStripMenuItem
        '
        Me.LluviaDePrimaveraToolStripMenuItem.Name = "LluviaDePrimaveraToolStripMenuItem"
        Me.LluviaDePrimaveraToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.LluviaDePrimaveraToolStripMenuItem.Text = "Lluvia de primavera"
        '
        'RemolinoDeColoresToolStripMenuItem
        '
        Me.RemolinoDeColoresToolStripMenuItem.Name = "RemolinoDeColoresToolStripMenuItem"
        Me.RemolinoDeColoresToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RemolinoDeColoresToolStripMenuItem.Text = "Remolino de colores"
        '
        'RemolinoDeColores2ToolStripMenuItem
        '
        Me.RemolinoDeColores2ToolStripMenuItem.Name = "RemolinoDeColores2ToolStripMenuItem"
        Me.RemolinoDeColores2ToolStripMenuItem.Size = New System.Drawing.Size(182, 22)
        Me.RemolinoDeColores2ToolStripMenuItem.Text = "Remolino de colores 2"
        '
        'ToolStripDropDownButtonPrivate
        '
        Me.ToolStripDropDownButtonPrivate.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButtonPrivate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButtonPrivate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KEYGeneratorToolStripMenuItem1, Me.FrmHTToolStripMenuItem, Me.PublicityToolStripMenuItem2, Me.SerializationToolStripMenuItem})
        Me.ToolStripDropDownButtonPrivate.Image = CType(resources.GetObject("ToolStripDropDownButtonPrivate.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButtonPrivate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonPrivate.Name = "ToolStripDropDownButtonPrivate"
        Me.ToolStripDropDownButtonPrivate.Size = New System.Drawing.Size(54, 22)
        Me.ToolStripDropDownButtonPrivate.Text = "Private"
        '
        'KEYGeneratorToolStripMenuItem1
        '
        Me.KEYGeneratorToolStripMenuItem1.Name = "KEYGeneratorToolStripMenuItem1"
        Me.KEYGeneratorToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.KEYGeneratorToolStripMenuItem1.Text = "KEY Generator"
        '
        'FrmHTToolStripMenuItem
        '
        Me.FrmHTToolStripMenuItem.Name = "FrmHTToolStripMenuItem"
        Me.FrmHTToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.FrmHTToolStripMenuItem.Text = "FrmHT"
        '
        'PublicityToolStripMenuItem2
        '
        Me.PublicityToolStripMenuItem2.Name = "PublicityToolStripMenuItem2"
        Me.PublicityToolStripMenuItem2.Size = New System.Drawing.Size(144, 22)
        Me.PublicityToolStripMenuItem2.Text = "Publicity"
        '
        'SerializationToolStripMenuItem
        '
        Me.SerializationToolStripMenuItem.Name = "SerializationToolStripMenuItem"
        Me.SerializationToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SerializationToolStripMenuItem.Text = "Serialization"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AyudaToolStripMenuItem, Me.ToolStripSeparator1, Me.VisitarPáginaDelProductoToolStripMenuItem, Me.AcercaDeZenteDexMessengerToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripDropDownButton4.Text = "Ayuda"
        '
        'AyudaToolStripMenuItem
        '
        Me.AyudaToolStripMenuItem.Name = "AyudaToolStripMenuItem"
        Me.AyudaToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AyudaToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AyudaToolStripMenuItem.Text = "Ayuda de uso"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(219, 6)
        '
        'VisitarPáginaDelProductoToolStripMenuItem
        '
        Me.VisitarPáginaDelProductoToolStripMenuItem.Name = "VisitarPáginaDelProductoToolStripMenuItem"
        Me.VisitarPáginaDelProductoToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.VisitarPáginaDelProductoToolStripMenuItem.Text = "Visitar página del producto"
        '
        'AcercaDeZenteDexMessengerToolStripMenuItem
        '
        Me.AcercaDeZenteDexMessengerToolStripMenuItem.Name = "AcercaDeZenteDexMessengerToolStripMenuItem"
        Me.AcercaDeZenteDexMessengerToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AcercaDeZenteDexMessengerToolStripMenuItem.Text = "Acerca de ZenteDex Messenger"
        '
        'PictureBoxDecoding
        '
        Me.PictureBoxDecoding.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxDecoding.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBoxDecoding.Image = CType(resources.GetObject("PictureBoxDecoding.Image"), System.Drawing.Image)
        Me.PictureBoxDecoding.Location = New System.Drawing.Point(323, 3)
        Me.PictureBoxDecoding.Name = "PictureBoxDecoding"
        Me.PictureBoxDecoding.Size = New System.Drawing.Size(60, 53)
        Me.PictureBoxDecoding.TabIndex = 0
        Me.PictureBoxDecoding.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.images.panelpassword
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.ToolStripTextBoxPassword)
        Me.Panel1.Controls.Add(Me.ButtonDeshacer_C_D)
        Me.Panel1.Controls.Add(Me.ButtonCodificar)
        Me.Panel1.Controls.Add(Me.ButtonDecodificar)
        Me.Panel1.Location = New System.Drawing.Point(3, 273)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(374, 37)
        Me.Panel1.TabIndex = 43
        '
        'ToolStripTextBoxPassword
        '
        Me.ToolStripTextBoxPassword.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBoxPassword.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.ToolStripTextBoxPassword.Location = New System.Drawing.Point(254, 12)
        Me.ToolStripTextBoxPassword.MaxLength = 20
        Me.ToolStripTextBoxPassword.Name = "ToolStripTextBoxPassword"
        Me.ToolStripTextBoxPassword.Size = New System.Drawing.Size(124, 13)
        Me.ToolStripTextBoxPassword.TabIndex = 44
        Me.ToolStripTextBoxPassword.Text = "(CONTRASEÑA)"
        '
        'ButtonDeshacer_C_D
        '
        Me.ButtonDeshacer_C_D.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDeshacer_C_D.Enabled = False
        Me.ButtonDeshacer_C_D.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonDeshacer_C_D.Location = New System.Drawing.Point(170, 6)
        Me.ButtonDeshacer_C_D.Name = "ButtonDeshacer_C_D"
        Me.ButtonDeshacer_C_D.Size = New System.Drawing.Size(77, 28)
        Me.ButtonDeshacer_C_D.TabIndex = 43
        Me.ButtonDeshacer_C_D.Text = "Deshacer"
        Me.ButtonDeshacer_C_D.UseVisualStyleBackColor = True
        '
        'ButtonCodificar
        '
        Me.ButtonCodificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCodificar.Enabled = False
        Me.ButtonCodificar.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonCodificar.Location = New System.Drawing.Point(3, 6)
        Me.ButtonCodificar.Name = "ButtonCodificar"
        Me.ButtonCodificar.Size = New System.Drawing.Size(78, 28)
        Me.ButtonCodificar.TabIndex = 39
        Me.ButtonCodificar.Text = "Codificar"
        Me.ButtonCodificar.UseVisualStyleBackColor = True
        '
        'ButtonDecodificar
        '
        Me.ButtonDecodificar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonDecodificar.Enabled = False
        Me.ButtonDecodificar.FlatAppearance.BorderColor = System.Drawing.Color.LightSteelBlue
        Me.ButtonDecodificar.Location = New System.Drawing.Point(87, 6)
        Me.ButtonDecodificar.Name = "ButtonDecodificar"
        Me.ButtonDecodificar.Size = New System.Drawing.Size(77, 28)
        Me.ButtonDecodificar.TabIndex = 40
        Me.ButtonDecodificar.Text = "Decodificar"
        Me.ButtonDecodificar.UseVisualStyleBackColor = True
        '
        'ToolStripButtonAgregarContacto
        '
        Me.ToolStripButtonAgregarContacto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonAgregarContacto.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonAgregarContacto.Image = CType(resources.GetObject("ToolStripButtonAgregarContacto.Image"), System.Drawing.Image)
        Me.ToolStripButtonAgregarContacto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAgregarContacto.Name = "ToolStripButtonAgregarContacto"
        Me.ToolStripButtonAgregarContacto.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripButtonAgregarContacto.Text = "Agregar contacto   "
        '
        'ToolStripButtonEliminarContacto
        '
        Me.ToolStripButtonEliminarContacto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonEliminarContacto.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonEliminarContacto.Image = CType(resources.GetObject("ToolStripButtonEliminarContacto.Image"), System.Drawing.Image)
        Me.ToolStripButtonEliminarContacto.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEliminarContacto.Name = "ToolStripButtonEliminarContacto"
        Me.ToolStripButtonEliminarContacto.Size = New System.Drawing.Size(106, 22)
        Me.ToolStripButtonEliminarContacto.Text = "Eliminar contactos   "
        '
        'ToolStripButtonSelectAllContacts
        '
        Me.ToolStripButtonSelectAllContacts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripButtonSelectAllContacts.ForeColor = System.Drawing.Color.Black
        Me.ToolStripButtonSelectAllContacts.Image = CType(resources.GetObject("ToolStripButtonSelectAllContacts.Image"), System.Drawing.Image)
        Me.ToolStripButtonSelectAllContacts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSelectAllContacts.Name = "ToolStripButtonSelectAllContacts"
        Me.ToolStripButtonSelectAllContacts.Size = New System.Drawing.Size(104, 22)
        Me.ToolStripButtonSelectAllContacts.Text = "Seleccionar todos   "
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(198, 176)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'ToolStripDropDownButtonWorld
        '
        Me.ToolStripDropDownButtonWorld.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripDropDownButtonWorld.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripDropDownButtonWorld.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DivertirseEnYoomgocomToolStripMenuItem})
        Me.ToolStripDropDownButtonWorld.Image = My.Resources.images.edit_add
        Me.ToolStripDropDownButtonWorld.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButtonWorld.Name = "ToolStripDropDownButtonWorld"
        Me.ToolStripDropDownButtonWorld.Size = New System.Drawing.Size(52, 20)
        Me.ToolStripDropDownButtonWorld.Text = "Mundo"
        '
        'DivertirseEnYoomgocomToolStripMenuItem
        '
        Me.DivertirseEnYoomgocomToolStripMenuItem.Image = My.Resources.images.gdm
        Me.DivertirseEnYoomgocomToolStripMenuItem.Name = "DivertirseEnYoomgocomToolStripMenuItem"
        Me.DivertirseEnYoomgocomToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.DivertirseEnYoomgocomToolStripMenuItem.Text = "Divertirse en Mivilin.com"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripDropDownButton2.Text = "Scripts"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripDropDownButton3.Text = "ToolStripDropDownButton3"
        '
        'FrmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(382, 661)
        Me.Controls.Add(Me.PictureBoxPubli)
        Me.Controls.Add(Me.ToolStripMenuPrincipal)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RichTextBoxPubli)
        Me.Controls.Add(Me.RichTextBoxDecodingResult)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmPrincipal"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZenteDex Messenger 1.0 BETA"
        Me.ContextMenuStripEdicion.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.PanelOcultarRTXt.ResumeLayout(False)
        Me.PanelOcultarRTXt.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPageContactos.ResumeLayout(False)
        Me.TabPageContactos.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.TabPageOpcionesEnvío.ResumeLayout(False)
        Me.TabPageOpcionesEnvío.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ToolStripMenuPrincipal.ResumeLayout(False)
        Me.ToolStripMenuPrincipal.PerformLayout()
        Me.ContextMenuStripForeColor.ResumeLayout(False)
        Me.ContextMenuStripEmotis.ResumeLayout(False)
        Me.ContextMenuStripMainScriptFormTamaño.ResumeLayout(False)
        Me.ContextMenuStripInsert.ResumeLayout(False)
        Me.ContextMenuStripBackColor.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPubli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxDecoding, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
