' Keeps the contact list of the main form and the editor's document state. BiblioContacts holds
' the contacts in memory and is stored with BinaryFormatter in biblio.bin beside the executable.
' After loading or deleting, PanelBox_Cargar_Biblioteca fills CheckedListBox in the same order as
' ArrayBiblio. Deletion depends on that order, because it matches checked positions in the list
' box to positions in ArrayBiblio. The rest of the file prompts to save before ending the process,
' wires the editor's context menu, and switches the editor between locked, unlocked and
' new-document modes.
Imports System.IO
Imports System.Net.Mail
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Net
Imports Microsoft.VisualBasic
Imports System.Collections.ArrayList
Imports System.Runtime.Serialization.Formatters.Binary

Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Contacts held in memory. Loading and deletion both replace this whole object rather than
    ''' editing it, so code that keeps a reference to the old instance will not see later changes.
    ''' </summary>
    Public BiblioContacts As New Structures.CL_LANVALIO_BiblioContacts
    Public ArrayControlsContacts As New System.Collections.ArrayList
    Public ClientWeb As New Publi.CL_motor_publicitario.CL_estructura_url_cliente
    Public Publicity As New Publi.CL_motor_publicitario
    Public FWeb As New System.Net.WebClient
    Public Cadena As String = ""
    Public ArrayABC As New System.Collections.Hashtable
    Public FScript As New Scripts.CLF_Scripts
    Public FOpt As New Functions.FrmOptions.CLF_FrmOptions

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so Yes and No never reach the normal close. Only Cancel, or a
    ''' save that is cancelled or fails, keeps the form open, through e.Cancel.
    ''' </summary>
    Private Sub FrmPrincipal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only when the editor has text and MeSaveDocument is True. And
        ' evaluates both sides. In every other case End ends the process at once.
        If Me.rTXT.Text.Length > 0 And Me.MeSaveDocument = True Then
            Dim MsgRes As MsgBoxResult = MsgBox("¿Desea guardar el documento antes de salir?", MsgBoxStyle.YesNoCancel, "ZenteDex Messenger 1.0")
            Select Case MsgRes
                Case MsgBoxResult.Yes
                    With Me
                        .SaveFileDialog1.Filter = ("RTF files (*.rtf)|*.rtf")
                        .SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                        .SaveFileDialog1.Title = ("ZenteDex Messenger 1.0 - Guardar documento")
                        .SaveFileDialog1.FileName = ""
                        .SaveFileDialog1.ShowDialog()
                        Try
                            ' If the dialog is dismissed the call fails on an empty file name, and
                            ' the program stays open with the document, as it does for a failed save.
                            Me.rTXT.SaveFile(Me.SaveFileDialog1.FileName)
                            Me.MeSaveDocument = False
                        Catch
                            If Me.SaveFileDialog1.FileName.Length > 0 Then MsgBox("No ha sido posible guardar este documento.", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
                            e.Cancel = True
                            Exit Sub
                        End Try
                    End With
                    End
                Case MsgBoxResult.No
                    End
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                    Exit Sub
                ' YesNoCancel never returns these three results; if one did, control would fall
                ' out of the Select and leave the form to close normally.
                Case MsgBoxResult.Ignore
                Case MsgBoxResult.Retry
                Case MsgBoxResult.Abort
            End Select
        Else
            End
        End If
    End Sub


    Public Sub S_serializar_biblioteca_de_contactos()
        Dim Bin As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim Current_path As String = My.Application.Info.DirectoryPath + "\biblio.bin"
        ' Opening happens outside the Try, so a missing biblio.bin makes FileMode.Open throw to
        ' the caller instead of reaching the message box below.
        Dim StreamFile As FileStream = IO.File.Open(Current_path, FileMode.Open)
        Try
            ' The whole BiblioContacts object, including its ArrayBiblio list, is written to the
            ' start of the existing file.
            Bin.Serialize(StreamFile, BiblioContacts)
            StreamFile.Close()
        Catch
            MsgBox("Me.REDIREC_GUARDAR_NUEVO_CONTACTO ")
            StreamFile.Close()
        End Try
    End Sub

    Public Sub S_Deserializar_biblioteca_de_contactos()
        Dim Bin As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Dim Current_path As String = My.Application.Info.DirectoryPath + "\biblio.bin"
        ' FileMode.Open requires biblio.bin to exist already, and a missing file throws before any
        ' state changes.
        Dim StreamFile As FileStream = IO.File.Open(Current_path, FileMode.Open)
        Try
            ' DirectCast accepts the result only if the stored object is this library type. If it
            ' is not, or the stream is damaged, the Finally still closes the file, the exception
            ' propagates and the list box is not refreshed.
            BiblioContacts = DirectCast(Bin.Deserialize(StreamFile), Structures.CL_LANVALIO_BiblioContacts)
        Finally
            StreamFile.Close()
        End Try
        ' Loading runs only after the stream is closed, so the displayed list always reflects the
        ' object that was just read.
        PanelBox_Cargar_Biblioteca(BiblioContacts)
    End Sub

    Public Sub PanelBox_Cargar_Biblioteca(ByVal Biblio As Structures.CL_LANVALIO_BiblioContacts)
        With Me
            .CheckedListBox.Items.Clear()
            Dim Item_string As String
            Dim EstructuraContact As Structures.Estructura_datos_nuevo_contacto
            For I As Integer = 0 To Biblio.ArrayBiblio.Count - 1
                ' Each entry must be an Estructura_datos_nuevo_contacto, or CType throws partway
                ' through and leaves the list half filled.
                EstructuraContact = CType(Biblio.ArrayBiblio.Item(I), Structures.Estructura_datos_nuevo_contacto)
                Item_string = EstructuraContact.Nombre + " : " + EstructuraContact.E_Mail
                .CheckedListBox.Items.Add(Item_string)
            Next
        End With
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RTCtrl.Clear()
    End Sub

    Private Function Validar_caracteres_password() As Boolean
        ' Text shorter than four characters shows the warning and then leaves the function without
        ' a Return, so the result is the Boolean default, False. Four or more characters returns
        ' True.
        If Me.ToolStripTextBoxPassword.Text.Length < 4 Then
            MsgBox("El password debe contener al menos cuatro caracteres")
        ElseIf Me.ToolStripTextBoxPassword.Text.Length >= 4 Then
            Return True
        End If
    End Function

    Public Sub CONFIGURAR_FORM()
        With Me
            ' The form's size is set first, since it resizes rTXT. The panel then covers the
            ' editor exactly. S_modo_nuevo_documento hides it again. If rTXT is moved or resized
            ' later, the panel has to follow.
            .Size = New Size(412, 688)
            .PanelOcultarRTXt.Size = Me.rTXT.Size
            .PanelOcultarRTXt.Location = Me.rTXT.Location


            .TimerUpdate.Start()


            With Me.rTXT
                .Font = New Font("Arial", 12, FontStyle.Regular, GraphicsUnit.Pixel)
                .ShowSelectionMargin = False
            End With
            ' Selects the second entry of the priority combo box, so the combo box needs at least
            ' two items before this runs.
            .ComboBoxMailPriority.SelectedIndex = 1
        End With

        With ContextMenuStripEdicion
            Dim n As Integer = 0
            ' Handlers are attached by position: 0 cut, 1 copy, 2 paste, 4 copy all. n jumps by 2,
            ' so item 3 gets no handler. Reordering the menu items changes which action each one
            ' runs.
            AddHandler .Items.Item(n).Click, AddressOf Me.Menu_Item_Cortar_portapapeles_texto
            n += 1
            AddHandler .Items.Item(n).Click, AddressOf Me.Menu_item_copiar_selection_text
            n += 1
            AddHandler .Items.Item(n).Click, AddressOf Me.Menu_Item_Pegar_portapapeles_texto_original
            n += 2
            AddHandler .Items.Item(n).Click, AddressOf Me.Menu_Item_Copiar_portapapeles_TODO_texto_original
        End With
    End Sub

    Private Sub Menu_item_copiar_selection_text(ByVal sender As Object, ByVal e As EventArgs)
        With Me.rTXT
            .Text.Normalize()
            .Copy()
        End With
    End Sub

    Private Sub Menu_Item_Cortar_portapapeles_texto(ByVal sender As Object, ByVal e As EventArgs)
        With Me.rTXT
            .Text.Normalize()
            .Cut()
        End With
    End Sub

    Private Sub Menu_Item_Copiar_portapapeles_TODO_texto_original(ByVal sender As Object, ByVal e As EventArgs)
        With Me.rTXT
            .Text.Normalize()
            ' SelectAll changes the user's selection before copying, and the selection is not
            ' restored afterwards.
            .SelectAll()
            .Copy()
        End With
    End Sub

    Private Sub Menu_Item_Pegar_portapapeles_texto_original(ByVal sender As Object, ByVal e As EventArgs)
        With Me.rTXT
            .Paste()
            .Text.Normalize()
        End With
    End Sub

    Private Sub ToolStripButtonAgregarContacto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonAgregarContacto.Click
        ' My.Forms returns the default instance, so repeated clicks reuse and re-show the same
        ' contact form instead of opening new ones.
        My.Forms.FrmNewContact.StartPosition = FormStartPosition.CenterScreen
        My.Forms.FrmNewContact.WindowState = FormWindowState.Normal
        My.Forms.FrmNewContact.TextBoxName.Focus()
        My.Forms.FrmNewContact.Show()
    End Sub

    Private Sub ToolStripButtonEliminarContacto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonEliminarContacto.Click
        Dim ContactsGood As New Structures.CL_LANVALIO_BiblioContacts
        Dim I, Y As Integer
        Dim Estructura_datos_base_contacto As Structures.Estructura_datos_nuevo_contacto
        ' CheckedIndices are positions in the list box, which match ArrayBiblio positions because
        ' both are filled in the same order.
        Dim IndexCheckedCollection As CheckedListBox.CheckedIndexCollection = Me.CheckedListBox.CheckedIndices
        Dim IsNotChecked As Boolean = True
        ' Rebuilds the library from the contacts that are not checked. For example, with three
        ' contacts and only index 1 checked, ContactsGood ends up holding contacts 0 and 2, in
        ' that order.
        For I = 0 To Me.BiblioContacts.ArrayBiblio.Count - 1
            For Y = 0 To IndexCheckedCollection.Count - 1
                If I = IndexCheckedCollection.Item(Y) Then
                    IsNotChecked = False
                End If
            Next
            If IsNotChecked = True Then
                Estructura_datos_base_contacto = CType(Me.BiblioContacts.ArrayBiblio.Item(I), Structures.Estructura_datos_nuevo_contacto)
                ContactsGood.ArrayBiblio.Add(Estructura_datos_base_contacto)
            End If
            ' The flag is reset for every contact. Without this, every contact after the first
            ' checked one would be dropped as well.
            IsNotChecked = True
        Next I
        'Borrar todos los datos del Biblio Contacts.ArrayBiblio
        Me.BiblioContacts.ArrayBiblio.Clear()
        ' The old list is cleared and then replaced by the filtered copy. The file is saved and
        ' the list box reloaded after this, so that disk, memory and display agree.
        Me.BiblioContacts = ContactsGood
        Me.S_serializar_biblioteca_de_contactos()
        Me.PanelBox_Cargar_Biblioteca(Me.BiblioContacts)
    End Sub

    Private Sub ToolStripButtonSelectAllContacts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButtonSelectAllContacts.Click
        ' Checks every row in the list box, which is the set that the delete button then removes.
        For I As Integer = 0 To Me.CheckedListBox.Items.Count - 1
            Me.CheckedListBox.SetItemChecked(I, True)
        Next
    End Sub


    ''' <summary>
    ''' Same prompt as the FormClosing handler, for the Exit menu. End does not raise FormClosing,
    ''' so the user is not asked twice. Cancel, or a save that is cancelled or fails, just returns,
    ''' because there is no close event to cancel here.
    ''' </summary>
    Private Sub s_exit_application()
        'CON ESTA FUNCIÓN, SE OBLIGA A SALIR EN CASO DE TENER
        'EN ORDEN SE SACA UN CUADRADITO PREGUNTANDO SI SE DESEA GUARDAR EL
        'DOCUMENTO, Y SE DA OPCIONES SI, NO O CANCELAR
        If Me.rTXT.Text.Length > 0 And Me.MeSaveDocument = True Then
            Dim MsgRes As MsgBoxResult = MsgBox("¿Desea guardar el documento antes de salir?", MsgBoxStyle.YesNoCancel, "ZenteDex Messenger 1.0")
            Select Case MsgRes
                Case MsgBoxResult.Yes
                    With Me
                        .SaveFileDialog1.Filter = ("RTF files (*.rtf)|*.rtf")
                        .SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
                        .SaveFileDialog1.Title = ("ZenteDex Messenger 1.0 - Guardar documento")
                        .SaveFileDialog1.FileName = ""
                        .SaveFileDialog1.ShowDialog()
                        Try
                            ' Fails when the dialog was dismissed and the file name is still
                            ' empty. The catch then stays silent and returns, leaving the program
                            ' running with the document.
                            Me.rTXT.SaveFile(Me.SaveFileDialog1.FileName)
                            Me.MeSaveDocument = False
                        Catch
                            If Me.SaveFileDialog1.FileName.Length > 0 Then MsgBox("No ha sido posible guardar este documento.", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
                            Exit Sub
                        End Try
                    End With
                    End
                Case MsgBoxResult.No
                    End
                Case MsgBoxResult.Cancel
                    Exit Sub
                Case MsgBoxResult.Ignore
                Case MsgBoxResult.Retry
                Case MsgBoxResult.Abort
            End Select
        Else
            End
        End If
    End Sub


    Private Sub SalirToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SalirToolStripMenuItem.Click
        Me.s_exit_application()
    End Sub

    Private Sub ToolStripButtonStopCifrado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only sets the two stop flags; this handler itself does not wait for anything to stop.
        Me.CancelUser = True
        Me.Motor.Stop_motor = True
    End Sub

    Private Sub ToolStripButtonOpciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub ButtonShowMsg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowMsg.Click
        With My.Forms.FrmShow
            .S_SHOW_FX_FORM()
            ' The results button's timer is stopped and its text is set back to black once the
            ' result form has been shown.
            Me.TimerFXButtonShowResult.Stop()
            Me.ButtonShowMsg.ForeColor = Color.Black
        End With
    End Sub


    ''' <summary>
    ''' Mirror of S_modo_desbloqueo_documento. Both touch the same seven controls, so a control
    ''' added to one list belongs in the other.
    ''' </summary>
    Public Sub S_modo_bloqueo_documento()
        With Me
            .GuardarToolStripMenuItem.Enabled = False
            .rTXT.Enabled = False
            .ButtonCodificar.Enabled = False
            .ButtonDeshacer_C_D.Enabled = False
            .ButtonDecodificar.Enabled = False
            .ButtonEnviarEmail.Enabled = False
            .ToolStripDropDownButtonEdition.Enabled = False
        End With
    End Sub

    Public Sub S_modo_desbloqueo_documento()
        With Me
            .GuardarToolStripMenuItem.Enabled = True
            .rTXT.Enabled = True
            .ButtonCodificar.Enabled = True
            .ButtonDeshacer_C_D.Enabled = True
            .ButtonDecodificar.Enabled = True
            .ButtonEnviarEmail.Enabled = True
            .ToolStripDropDownButtonEdition.Enabled = True
        End With
    End Sub

    Public Sub S_modo_nuevo_documento()

        With Me
            .rTXT.Clear()
            .rTXT.Enabled = True
            .rTXT.Focus()
            .GuardarToolStripMenuItem.Enabled = True

            ' A new, empty document starts with sending, showing and undo off, even though editing
            ' and saving are turned back on above.
            .ButtonEnviarEmail.Enabled = False
            .ButtonShowMsg.Enabled = False
            .ButtonDeshacer_C_D.Enabled = False
            .PanelOcultarRTXt.Visible = False
        End With

        With My.Forms.FrmShow
            ' The result form's browser is emptied before its backing file is removed.
            .WebBrowser1.DocumentText = Nothing
            'comprobar si el archivo existe, y luego borrarlo
            Dim dir As String = My.Application.Info.DirectoryPath
            ' Path.Combine builds the path under the application folder, for example
            ' DirectoryPath\javascript\document.html.
            dir = Path.Combine(dir, "javascript")
            dir = Path.Combine(dir, "document.html")
            Try
                ' Errors from checking or deleting the file are ignored, so the editor is reset
                ' even when the file is locked or cannot be removed.
                If File.Exists(dir) Then File.Delete(dir)
            Catch
                'nada que hacer
            End Try

        End With
    End Sub

    Private Sub FrmPrincipal_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

End Class
