Imports ZenteDex.Structures.CL_LANVALIO_BiblioContacts
Imports ZenteDex.Publi.CL_motor_publicitario.CL_estructura_url_cliente
Imports System.Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each Friend WithEvents field can be reached from any code in the same assembly. Any method
    ''' of this class whose Handles clause names one of these fields is hooked to whatever object
    ''' the field holds at the time. Assigning a new object moves those handlers over to it, and
    ''' setting the field to Nothing unhooks them.
    ''' </summary>
    Friend WithEvents ToolStripMenuItemForeRed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmarilloToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AzulToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NegroToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RosaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ContextMenuStrip field only holds the menu. The menu appears on a control only after some
    ''' code shows it or assigns it to that control's ContextMenuStrip property.
    ''' </summary>
    Friend WithEvents ContextMenuStripBackColor As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' The trailing 1 keeps this name apart from NegroToolStripMenuItem above, because two fields
    ''' in one class cannot share a name. The two are separate objects and separate targets for
    ''' handlers.
    ''' </summary>
    Friend WithEvents NegroToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlancoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkBlueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkSlateGrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarkGreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStripEmotis As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EmoticonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuevoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuStripInsert As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A Button raises Click from the mouse or keyboard only while it is Enabled and Visible, so
    ''' handlers tied to these buttons stay quiet when either property is False.
    ''' </summary>
    Friend WithEvents ButtonDeshacer_C_D As System.Windows.Forms.Button
    Friend WithEvents ButtonShowMsg As System.Windows.Forms.Button
    Friend WithEvents ButtonEnviarEmail As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStripMainScriptFormTamaño As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TamañoDeLaPantallaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TodaLaPantallaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonFSerialization As System.Windows.Forms.Button
    ''' <summary>
    ''' A ToolStripDropDownButton shows its DropDownItems collection as a list when clicked. The
    ''' menu item fields below appear in a menu only once they are added to some item's
    ''' DropDownItems collection.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AyudaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SonidosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TamañoDeLaFuenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Fields are declared here with 12pt before 11pt, but that order has no effect on the screen.
    ''' Items show in the order they sit in their parent's DropDownItems collection.
    ''' </summary>
    Friend WithEvents FuenteDe9ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe10ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe12ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe11ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe16ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe18ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe24ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FuenteDe36ptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TipoDeFuenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArialToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimesNewRomanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComicSansToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TahomaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoDestrucciónToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents En20SegundosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuadradoPequeñoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CuadradoMedianoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanorámicoPequeñoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanorámicoMedianoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarquesinaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents En10SegundosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PictureBox draws nothing until its Image property is set, and it raises events through
    ''' WithEvents like the other controls.
    ''' </summary>
    Friend WithEvents PictureBoxDecoding As System.Windows.Forms.PictureBox
    Friend WithEvents LabelEtiMsgPreparate As System.Windows.Forms.Label
    Friend WithEvents FrmHTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EfectosFXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadaDeCorazonesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstrellasCayendoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NevadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LluviaDePrimaveraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemolinoDeColoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemolinoDeColores2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripSeparator only draws a dividing line between neighbouring items in its collection
    ''' and raises no Click of its own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InsertarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents URLDeImagenWebToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FechaYHoraToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PublicityToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitarPáginaDelProductoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like ToolStripDropDownButton4, this button shows a list only from its own DropDownItems. A
    ''' menu item held in one collection is moved, not copied, if it is added to another.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButtonWorld As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DivertirseEnYoomgocomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SerializationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Class-level Dim fields are Private and start at their defaults. Both Booleans here start
    ''' False until set.
    ''' </summary>
    Dim CancelUser As Boolean
    ''' <summary>
    ''' As a Private field, it is shared by every Partial part of FrmPrincipal. Any part of the
    ''' class may read or set it, while code outside the class cannot.
    ''' </summary>
    Dim MeSaveDocument As Boolean
    ''' <summary>
    ''' This is a Public field, not a property, so outside code can replace it without the form
    ''' being told.
    ''' </summary>
    Public Motor As Estructura_variables_motor_codificacion

    ''' <summary>
    ''' This counter starts at 0 when the form is created, and each new instance of the form starts
    ''' again from 0.
    ''' </summary>
    Dim CountFXShowForm As Integer

End Class
