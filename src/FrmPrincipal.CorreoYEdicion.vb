' Sends the editor's text by e-mail and handles the editing, formatting and emoticon commands of
' the main text box rTXT. Sending runs through a chain of early exits: network, non-empty text,
' mail configuration, checked recipients. It then builds the body and subject and hands everything
' to CLF_Mail.SEND_MAIL. A one-shot timer later finishes the "sent" state. rTXT_TextChanged is the
' shared hub: it updates the counters, toggles the encode buttons and sets MeSaveDocument. The
' load handler and the send warning both rely on it. The format menus turn an enum value into a
' script string through FScript, and INSERT_STRING_SCRIPT places that string in rTXT.
Imports ZenteDex.Email.Functions
Imports ZenteDex.Email
Imports ZenteDex.Structures
Imports ZenteDex.Scripts.CLF_Scripts

Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each check returns before anything is sent, in this order: network, text, configuration,
    ''' recipients. The user can therefore leave at any step without side effects. ButtonEnviarEmail
    ''' is disabled only on the confirmed unencoded path.
    ''' </summary>
    Private Sub SEND_EMAIL()
        Dim mail_ As New CLF_Mail
        Dim mail_prio As Net.Mail.MailPriority
        Dim Send_mail As Boolean
        Dim Asunto As String
        Dim AR As ArrayList
        Dim contact As Estructura_datos_nuevo_contacto
        Dim MY_CLIENT_SMTP As Structures.Email.CL_LANVALIO_Mail_config_client
        Dim FRMOPT As New ZenteDex.Functions.FrmOptions.CLF_FrmOptions

        'VERIFICAR SI CUENTA CON UNA CONEXIÓN DISPONIBLE PARA ENVIAR EL MENSAJE (ACCESO A INTERNET)
        If My.Computer.Network.IsAvailable = True Then
            'NADA - SEGUIMOS......
        Else
            ' My.Computer.Network.IsAvailable only tells whether some network connection is up,
            ' not whether the mail server can be reached. It is checked first, so an offline
            ' machine is told so before anything else is read.
            MsgBox("Ooops!! Parece que no estás conectado a Internet.", MsgBoxStyle.Information, "No es posible enviar correo.")
            Exit Sub
        End If

        'COMPROBAR SI HAY ALGO QUE ENVIAR!! 

        If rTXT.Text.Length > 0 Then ' EXISTE CONTENIDO - BIENNN....
        Else
            ' The length is taken from rTXT.Text, so formatting alone does not count as content.
            ' This runs before the configuration is loaded, so an empty editor never opens the
            ' configuration dialogs.
            MsgBox("Ooops!! No es posible enviar un texto vacío!.", MsgBoxStyle.Information, "No es posible enviar correo.")
            Exit Sub
        End If

        ''comprobar que la configuración de cliente existe y está generada o no
        MY_CLIENT_SMTP = FRMOPT.F_deserializar_configuracion_mail_config_()

        ' Lets the form process pending window messages after the configuration has been read and
        ' before a modal dialog may be opened.
        My.Application.DoEvents()

        ' Only an undefined configuration needs handling. A defined configuration matches the
        ' second case and carries on past the Select.
        Select Case MY_CLIENT_SMTP.IsDefined

            Case False
                ' FrmModalMsg is shown modally, so this line waits for the user. Its DialogResult,
                ' read right after, decides whether to abort or to open the options.
                FrmModalMsg.ShowDialog()

                ' No and Cancel both end the send. Yes opens the options form instead of sending,
                ' so the user has to press send again once the account is configured.
                Select Case FrmModalMsg.DialogResult

                    Case Windows.Forms.DialogResult.No

                        Exit Sub


                    Case Windows.Forms.DialogResult.Yes

                        ' The modal form has already closed when ShowDialog returned. Hide only
                        ' makes sure it stays out of view while the options form opens.
                        FrmModalMsg.Hide()

                        'Mostrar opciones.....
                        With FrmOptions

                            .WindowState = FormWindowState.Normal
                            .StartPosition = FormStartPosition.CenterScreen
                            ' Tab index 0 is selected so the options form opens on its first page,
                            ' where the mail user fields below live.
                            .TabControl1.SelectedIndex = 0
                            .Show()

                            ' These sample values are written after Show. They therefore replace
                            ' whatever the options form put in these boxes while it loaded, and
                            ' the user starts from placeholders.
                            .TextBoxEmailUser.Text = "ejemplo@hotmail.com"
                            .TextBoxNameUserMail.Text = "Mi nombre"
                            .TextBoxNameUserMail.Focus()

                        End With

                        ' Sending is not resumed after the options form opens; nothing of the
                        ' message has been built yet at this point.
                        Exit Sub

                    Case Windows.Forms.DialogResult.Cancel

                        Exit Sub


                End Select

            ' A defined configuration needs no action here; execution continues to the recipient
            ' collection below.
            Case True

        End Select

        'destinatarios válidos del mensaje

        AR = New ArrayList

        ' CheckedIndices holds the positions of the checked rows of CheckedListBox, not the
        ' contact objects themselves.
        Dim check_item As Windows.Forms.CheckedListBox.CheckedIndexCollection  ' accedemos a los items chequeados

        check_item = Me.CheckedListBox.CheckedIndices


        ' A contact is taken when its position in BiblioContacts.ArrayBiblio equals a checked row
        ' index. This assumes the list box shows the contacts in ArrayBiblio order. Example: with
        ' 3 contacts and rows 0 and 2 checked, AR gets contacts 0 and 2 in that order. Each index
        ' is checked at most once, so no contact is added twice. Checked rows beyond the end of
        ' ArrayBiblio are simply never matched.
        For i1 = 0 To BiblioContacts.ArrayBiblio.Count - 1

            For i2 = 0 To check_item.Count - 1

                If i1 = check_item.Item(i2) Then

                    ' The contact structure is stored in AR and passed whole to SEND_MAIL, which
                    ' receives the list of recipients.
                    contact = BiblioContacts.ArrayBiblio.Item(i1)

                    AR.Add(contact)

                End If

            Next

        Next

        'comprobar que hay suscriptores

        If AR.Count = 0 Then

            ' Reached when no row is checked, or when no checked row matches a position in
            ' ArrayBiblio.
            MsgBox("No hay direcciones de correo a las que enviar el mensaje!", MsgBoxStyle.Information, "Seleccione un destinatario")
            Exit Sub

        Else

            'Habían direcciones....continuamos....
        End If


        'construir el mensaje....

        Dim MsgBody As New System.Text.StringBuilder

        ' The header names the sender with the name and address read from the deserialized
        ' configuration, so the recipient sees who sent the message.
        MsgBody.Append(MY_CLIENT_SMTP.MyName & " (" & MY_CLIENT_SMTP.MyMail_direction & " ) te ha enviado un mensaje secreto desde ZenteDex Messenger.")

        ' Two vbCrLf in a row leave one blank line.
        MsgBody.Append(vbCrLf)
        MsgBody.Append(vbCrLf)

        ' Only the plain Text of rTXT is sent, so RichTextBox formatting is lost. Script strings
        ' inserted by the format and emoticon menus travel as ordinary text.
        MsgBody.Append(rTXT.Text)

        ' The extra message is added only when its check box is ticked. Four line breaks leave
        ' three blank lines between it and the main text.
        If CheckBoxAdtionalMsg.CheckState = CheckState.Checked Then

            MsgBody.Append(vbCrLf)
            MsgBody.Append(vbCrLf)
            MsgBody.Append(vbCrLf)
            MsgBody.Append(vbCrLf)
            MsgBody.Append("Mensaje adicional:")
            MsgBody.Append(vbCrLf)
            MsgBody.Append(RichTextBoxAddAditionalMsg.Text)

        End If

        ' These two breaks come after the body and the optional extra message, and before the
        ' optional instructions block.
        MsgBody.Append(vbCrLf)
        MsgBody.Append(vbCrLf)

        ' The instructions are added only when their check box is ticked; each line ends with its
        ' own vbCrLf.
        If CheckBoxInstructions.CheckState = CheckState.Checked Then


            MsgBody.Append("Instrucciones para leer el mensaje:" & vbCrLf)
            MsgBody.Append("Para decodificar este mensaje, necesitas el programa ZenteDex Messenger." & vbCrLf)
            MsgBody.Append("1) Copia el mensaje cifrado." & vbCrLf)
            MsgBody.Append("2) Pégalo en la caja de texto de ZenteDex Messenger" & vbCrLf)
            MsgBody.Append("3) ¡Necesitarás saber el password de decodificación! Sólo la persona que creó este mensaje lo conoce." & vbCrLf)

        End If


        ' Four breaks leave three blank lines before the closing lines, which are always added
        ' whatever the check boxes say.
        MsgBody.Append(vbCrLf)
        MsgBody.Append(vbCrLf)
        MsgBody.Append(vbCrLf)
        MsgBody.Append(vbCrLf)


        MsgBody.Append("Para descifrar este mensaje necesitas el software ZenteDex Messenger. Descargalo GRATIS desde http://www.mensajero.example")
        MsgBody.Append(vbCrLf)
        ' The text from ClientWeb.TexE_mail goes on its own line after the footer sentence, making
        ' it the last line of the body.
        MsgBody.Append(ClientWeb.TexE_mail) ' link del software...

        ' Combo index 0, 1 and 2 map to Low, Normal and High. With no selection (index -1),
        ' mail_prio keeps the enum's default value 0, which is MailPriority.Normal.
        Select Case ComboBoxMailPriority.SelectedIndex

            Case 0
                mail_prio = Net.Mail.MailPriority.Low

            Case 1
                mail_prio = Net.Mail.MailPriority.Normal

            Case 2
                mail_prio = Net.Mail.MailPriority.High

        End Select


        'construir asunto

        If TextBoxSubject.Text.Length > 0 Then

            ' With a subject typed, it is quoted after the sender's name. Example: MyName "N" and
            ' subject "S" give "Tienes un nuevo mensaje secreto!  N dice: S". Without a subject
            ' the next branch uses the name alone after "de:".
            Asunto = "Tienes un nuevo mensaje secreto!  " & "" & MY_CLIENT_SMTP.MyName & " dice: " & TextBoxSubject.Text
        Else

            Asunto = "Tienes un nuevo mensaje secreto!     de: " & "" & MY_CLIENT_SMTP.MyName

        End If

        ' An enabled ButtonCodificar is taken to mean the text is still plain. rTXT_TextChanged
        ' enables it whenever the editor has text. The user must confirm before plain text is
        ' sent; answering No leaves Send_mail False, so no status is shown.
        If ButtonCodificar.Enabled = True Then

            Dim Respuesta As MsgBoxResult
            Respuesta = MsgBox("Parece que este mensaje no está codificado. ¿Desea mandarlo igualmente?", MsgBoxStyle.YesNo, "Mensaje de aviso.")

            If Respuesta = MsgBoxResult.Yes Then

                Send_mail = mail_.SEND_MAIL(AR, MY_CLIENT_SMTP, MsgBody, Asunto, mail_prio)
                My.Application.DoEvents()
                ' The send button stays disabled after this call; only TimerStatusSendMail_Tick
                ' enables it again.
                ButtonEnviarEmail.Enabled = False
            End If


        ElseIf ButtonCodificar.Enabled = False Then

            ' With ButtonCodificar disabled, the text counts as encoded and is sent without
            ' asking.
            Send_mail = mail_.SEND_MAIL(AR, MY_CLIENT_SMTP, MsgBody, Asunto, mail_prio)
            My.Application.DoEvents()

        End If


        ' The "sent" state shown later comes from this timer, not from any signal out of
        ' SEND_MAIL. The Tick handler fires after the 10000 ms set below.
        If Send_mail = True Then

            Me.TimerStatusSendMail.Start()
            TimerStatusSendMail.Interval = 10000

            With Me

                ' The status label shows how many recipients were collected, for example "Enviando
                ' mensaje a 2 destinatario/s." for two checked contacts.
                .ToolStripStatusLabelInfor.Text = "Enviando mensaje a " & AR.Count.ToString & " destinatario/s."

                FrmDialogSendMsg.LabelInfor.Text = "Enviando mensaje, espere por favor..."
                ' The dialog is shown modeless so the timer keeps running;
                ' TimerStatusSendMail_Tick hides it.
                FrmDialogSendMsg.Show()

            End With

        Else


        End If


    End Sub

    ''' <summary>
    ''' The send button only delegates; all checks and the building of the message happen in
    ''' SEND_EMAIL.
    ''' </summary>
    Private Sub ButtonEnviarEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnviarEmail.Click

        SEND_EMAIL()

    End Sub

    ''' <summary>
    ''' Finishes the status that SEND_EMAIL started. It hides the mail status label, plays the sound
    ''' whose path is stored in FrmOptions.CONFIG_OPTIONS, reports success, hides the waiting dialog
    ''' and enables the send button again.
    ''' </summary>
    Private Sub TimerStatusSendMail_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerStatusSendMail.Tick


        With Me   ' detener timers....

            .ToolStripStatusLabelMailStatus.Visible = False

            FOpt.F_reproducir_audio_sistema(FrmOptions.CONFIG_OPTIONS.SoundSystem.SoundPath_X)

            ToolStripStatusLabelInfor.Text = "¡Mensaje enviado!"

        End With

        FrmDialogSendMsg.Hide()
        ButtonEnviarEmail.Enabled = True

        ' Stopping the timer makes the tick run once per send instead of repeating every 10
        ' seconds.
        Me.TimerStatusSendMail.Stop()

    End Sub


#Region "gestion editar text - ToolStripDropDownEdition"

    ''' <summary>
    ''' Undo and Redo work on the RichTextBox's own history, so they include changes made by the
    ''' script insertions and by Clear.
    ''' </summary>
    Private Sub DeshacerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeshacerToolStripMenuItem.Click

        rTXT.Undo()


    End Sub

    Private Sub RehacerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RehacerToolStripMenuItem.Click

        rTXT.Redo()


    End Sub


    ''' <summary>
    ''' The captions are rebuilt each time the menu opens, because the undo history changes while
    ''' the user types. An empty UndoActionName or RedoActionName means there is nothing to undo or
    ''' redo. The item is then disabled and shows its bare caption; otherwise the action name is
    ''' added to the caption.
    ''' </summary>
    Private Sub ToolStripDropDownButtonEdition_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButtonEdition.DropDownOpened

        'comprobar que hay accion adeshacer
        'comprobar que hay añguna accion rehacer

        If rTXT.UndoActionName <> "" Then

            DeshacerToolStripMenuItem.Text = "Deshacer " & rTXT.UndoActionName
            DeshacerToolStripMenuItem.Enabled = True

        Else
            DeshacerToolStripMenuItem.Text = "Deshacer"
            DeshacerToolStripMenuItem.Enabled = False

        End If


        If rTXT.RedoActionName <> "" Then

            RehacerToolStripMenuItem.Text = "Rehacer " & rTXT.RedoActionName
            RehacerToolStripMenuItem.Enabled = True

        Else
            RehacerToolStripMenuItem.Text = "Rehacer"
            RehacerToolStripMenuItem.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' SaveFile with only a path writes the content as RTF. Clearing MeSaveDocument after a
    ''' successful write marks that no unsaved changes remain.
    ''' </summary>
    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click


        With SaveFileDialog1

            .Filter = "RTF files (*.rtf)|*.rtf"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Title = "ZenteDex Messenger 1.0 - Guardar documento"
            ' FileName is cleared first so that Cancel leaves it empty: SaveFile then throws, the
            ' Catch stays silent for it, nothing is written and MeSaveDocument keeps its value.
            ' A chosen file that cannot be written is reported.
            .FileName = ""
            .ShowDialog()

        End With


        Try

            rTXT.SaveFile(SaveFileDialog1.FileName)
            MeSaveDocument = False

        Catch

            ' An empty FileName means the dialog was cancelled, so the exception is not reported
            ' to the user.
            If SaveFileDialog1.FileName.Length > 0 Then
                MsgBox("No ha sido posible guardar este documento.", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same cancel rule as saving: the file name is cleared before the dialog opens, so an
    ''' empty name after ShowDialog means Cancel.
    ''' </summary>
    Private Sub AbrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbrirToolStripMenuItem.Click


        With OpenFileDialog1

            .Filter = "RTF files (*.rtf)|*.rtf"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Multiselect = False
            .Title = "ZenteDex Messenger 1.0 - Abrir documento de texto"
            ' Clearing the name stops a path chosen earlier from being loaded again when the user
            ' cancels.
            .FileName = ""
            .ShowDialog()

        End With

        Try

            ' LoadFile with only a path expects RTF. A file in another format throws and ends up
            ' in the Catch. After a successful load the TextChanged update runs (LoadFile does not
            ' raise TextChanged everywhere): counters, encoding buttons and MeSaveDocument.
            rTXT.LoadFile(OpenFileDialog1.FileName)
            rTXT_TextChanged(rTXT, EventArgs.Empty)

        Catch

            ' As with saving, only a failure on a chosen file shows a message; a cancelled dialog
            ' fails silently.
            If OpenFileDialog1.FileName.Length > 0 Then
                MsgBox("No ha sido posible abrir este documento. Es posible que " & vbCrLf & "el archivo tenga un formato no válido o esté dañado.", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Copies only the current selection. With nothing selected the clipboard is left as it was,
    ''' but the status text still reports a copy.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click


        rTXT.Copy()
        ToolStripStatusLabelInfor.Text = "Texto copiado al porta-papeles"

    End Sub

    ''' <summary>
    ''' Paste runs inside Try, so clipboard content that cannot be pasted is reported in the status
    ''' bar instead of ending the handler with an error.
    ''' </summary>
    Private Sub PegarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PegarToolStripMenuItem.Click


        Try

            rTXT.Paste()

        Catch

            ToolStripStatusLabelInfor.Text = "No ha sido posible pegar este contenido desde el porta-papeles."

        End Try


    End Sub

    Private Sub SeleccionarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarTodoToolStripMenuItem.Click


        rTXT.SelectAll()

    End Sub

    ''' <summary>
    ''' SelectAll before Copy puts the whole text on the clipboard and leaves it selected
    ''' afterwards.
    ''' </summary>
    Private Sub CopiarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopiarTodoToolStripMenuItem.Click

        With rTXT
            .SelectAll()
            .Copy()
        End With

    End Sub

    Private Sub CortarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CortarToolStripMenuItem.Click

        With rTXT
            .Cut()

        End With

    End Sub

    ''' <summary>
    ''' The extra-message box can only be edited while its check box is ticked. SEND_EMAIL reads the
    ''' same check box to decide whether to add its text.
    ''' </summary>
    Private Sub CheckBoxAdtionalMsg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAdtionalMsg.CheckedChanged

        With Me


            Select Case Me.CheckBoxAdtionalMsg.CheckState

                Case CheckState.Checked

                    RichTextBoxAddAditionalMsg.Enabled = True
                    RichTextBoxAddAditionalMsg.Focus()


                Case CheckState.Unchecked

                    RichTextBoxAddAditionalMsg.Enabled = False

            End Select

        End With

    End Sub

    ''' <summary>
    ''' Clearing only after confirmation. Clearing non-empty text raises TextChanged, so
    ''' rTXT_TextChanged then disables the encode buttons and calls S_modo_nuevo_documento.
    ''' </summary>
    Private Sub BorrarTodoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarTodoToolStripMenuItem.Click


        Dim Respuesta As MsgBoxResult
        Respuesta = MsgBox("¿Realmente desea borrar todo el texto?", MsgBoxStyle.YesNo, "Borrar contenido")

        If Respuesta = MsgBoxResult.Yes Then


            rTXT.Clear()
            ToolStripStatusLabelInfor.Text = "Borrado contenido."
            rTXT.Focus()

        End If


    End Sub

#End Region  ' menu para el rich text



    ''' <summary>
    ''' Runs on every edit and is also called by hand after a file is loaded. Example: "ab" and "c"
    ''' on two lines give 4 characters (the line break counts) and 2 lines. Empty text gives 0
    ''' characters and 0 lines.
    ''' </summary>
    Private Sub rTXT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rTXT.TextChanged

        'controlar la entrada/salida de texto
        'comprobar si se elimina todo el contenido para activar o desactivar los botones....

        ToolStripStatusLabelNumCaracteres.Text = "Carácteres: " & rTXT.Text.Length
        ' Lines is rebuilt from the whole text on each call, so its cost grows with the length of
        ' the document.
        ToolStripStatusLabelLineas.Text = "Líneas: " & rTXT.Lines.Length.ToString

        If rTXT.Text.Length > 0 Then

            ButtonCodificar.Enabled = True
            ButtonDecodificar.Enabled = True
            ' Any non-empty text marks the document as changed; this includes a file that has just
            ' been loaded, because the open handler calls this method too.
            MeSaveDocument = True

        Else

            ' Empty text goes back to new-document mode. Both encode buttons are disabled, so
            ' SEND_EMAIL's check on ButtonCodificar sees them off.
            S_modo_nuevo_documento()
            ButtonCodificar.Enabled = False
            ButtonDecodificar.Enabled = False
            MeSaveDocument = False

        End If

    End Sub



#Region "FORE COLOR Y BACK COLOR"


    ''' <summary>
    ''' Every color item follows the same pattern: FScript turns the enum value into a script
    ''' string, and INSERT_STRING_SCRIPT adds it at the end of the text. The color becomes text
    ''' inside the message, not formatting of the RichTextBox.
    ''' </summary>
    Private Sub NegroToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegroToolStripMenuItem1.Click

        Dim Script_S As String = FScript.F_create_string_script_back_color_change(Biblioteca_tipos_script.E_change_back_color.backcolorblack)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub BlancoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlancoToolStripMenuItem.Click

        Dim Script_S As String = FScript.F_create_string_script_back_color_change(Biblioteca_tipos_script.E_change_back_color.backcolorwhite)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub DarkBlueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DarkBlueToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_back_color_change(Biblioteca_tipos_script.E_change_back_color.backcolorblueblack)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub DarkSlateGrayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DarkSlateGrayToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_back_color_change(Biblioteca_tipos_script.E_change_back_color.backcolorddark)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub DarkGreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DarkGreenToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_back_color_change(Biblioteca_tipos_script.E_change_back_color.backcolorgreen)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub NaranjaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaranjaToolStripMenuItem.Click


        ' From here the items use the fore-color builder and enum instead of the back-color ones;
        ' they are inserted the same way.
        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolororange)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub GrisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrisToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorgray)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub


    Private Sub OroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OroToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorgold)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub ToolStripMenuItemForeRed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemForeRed.Click

        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorred)
        INSERT_STRING_SCRIPT(Script_S)


    End Sub


    Private Sub VerdeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerdeToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorgreen)
        INSERT_STRING_SCRIPT(Script_S)


    End Sub

    Private Sub AmarilloToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmarilloToolStripMenuItem.Click
        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecoloryellow)
        INSERT_STRING_SCRIPT(Script_S)


    End Sub


    Private Sub AzulToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AzulToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorblue)
        INSERT_STRING_SCRIPT(Script_S)

    End Sub

    Private Sub NegroToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NegroToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorblack)
        INSERT_STRING_SCRIPT(Script_S)


    End Sub

    Private Sub RosaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RosaToolStripMenuItem.Click


        Dim Script_S As String = FScript.F_create_string_script_fore_color_change(Biblioteca_tipos_script.E_change_fore_color.forecolorpink)
        INSERT_STRING_SCRIPT(Script_S)


    End Sub

    ''' <summary>
    ''' Setting SelectionStart past the last character puts the caret at the end, whatever the user
    ''' had selected. The space is inserted first, so the script is kept apart from the text before
    ''' it. After the first assignment the caret sits after the space, so the second assignment goes
    ''' right after it.
    ''' </summary>
    Sub INSERT_STRING_SCRIPT(ByVal S As String)

        rTXT.SelectionStart = rTXT.Text.Length + 1
        rTXT.SelectedText = " "
        rTXT.SelectedText = S

    End Sub

    ''' <summary>
    ''' Unlike the one-argument overload, this one inserts at the current caret and replaces any
    ''' selected text. Only the emoticon type is handled; any other value of typescript inserts
    ''' nothing.
    ''' </summary>
    Sub INSERT_STRING_SCRIPT(ByVal S As String, ByVal typescript As Enumeracion_acciones_tipos_script)

        Select Case typescript

            Case ZenteDex.Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.emoticon

                rTXT.SelectedText = " "
                rTXT.SelectedText = S

        End Select

    End Sub


#End Region ' FIN DE FORECOLOR Y BACK COLOR

    ''' <summary>
    ''' Starts a new document through the same routine that rTXT_TextChanged calls when the text
    ''' becomes empty.
    ''' </summary>
    Private Sub NuevoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripMenuItem.Click

        S_modo_nuevo_documento()

    End Sub

    ''' <summary>
    ''' The End statement stops the program at once, so form closing events do not run and unsaved
    ''' text is not offered for saving.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'Cerrar aplicación:
        End

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Passes the form's Motor state. The undo acts on the current rTXT text, not on a stored copy.
    ''' </summary>
    Private Sub ButtonDeshacer_C_D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeshacer_C_D.Click


        F_deshacer_ultima_accion_C_D(Motor)


    End Sub


    ''' <summary>
    ''' An action is undone by running the opposite operation on the current text. If IsActionCodify
    ''' is set, F_DECODIFICAR runs with True; if IsActionDecodify is set, F_CODIFICAR runs. When both
    ''' flags are set, both run in that order.
    ''' </summary>
    Private Sub F_deshacer_ultima_accion_C_D(ByVal Motor As FrmPrincipal.Estructura_variables_motor_codificacion)

        ' The undo is the reverse operation. Example: after an encode, IsActionCodify leads to
        ' decoding the current text.
        If Motor.IsActionCodify = True Then
            F_DECODIFICAR(rTXT.Text, True)
        End If

        If Motor.IsActionDecodify = True Then
            F_CODIFICAR(rTXT.Text)
        End If

        ' The message appears only when neither flag is set.
        If Motor.IsActionCodify = False And Motor.IsActionDecodify = False Then
            ToolStripStatusLabelInfor.Text = "No hay acciones para deshacer."
        End If

    End Sub


    ''' <summary>
    ''' Every emoticon item sends a file name to FScript.F_create_string_script_emoti and inserts
    ''' the result at the caret. Item N uses "(N-1).gif", so Emoti1 uses "0.gif" and Emoti20 uses
    ''' "19.gif".
    ''' </summary>
    Private Sub Emoti1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "0.gif"
        Dim Script_s As String
        Script_s = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_s, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "1.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "2.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    ''' <summary>
    ''' Emoti10 keeps the same N-1 rule, so it uses "9.gif" even though it sits between Emoti3 and
    ''' Emoti4 in the file.
    ''' </summary>
    Private Sub Emoti10ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "9.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "3.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)


    End Sub

    Private Sub Emoti5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "4.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)


    End Sub

    Private Sub Emoti6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "5.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti7ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "6.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "7.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti9ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "8.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti11ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "10.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)


    End Sub

    Private Sub Emoti12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "11.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti13ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "12.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti14ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "13.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti15ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "14.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti16ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "15.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti17ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "16.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti18ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "17.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti19ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "18.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    Private Sub Emoti20ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As String

        i = "19.gif"
        Dim Script_S As String
        Script_S = FScript.F_create_string_script_emoti(i)

        INSERT_STRING_SCRIPT(Script_S, Enumeracion_acciones_tipos_script.emoticon)

    End Sub

    ''' <summary>
    ''' Setting Text replaces all the content and raises TextChanged, so the counters and the encode
    ''' buttons update as they would for typed text.
    ''' </summary>
    Private Sub Button6_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)


        rTXT.Text = "A partir de niveles elevados, tener unas skills bien trabajadas y unas estadisticas altas no es suficiente para poder asumir los riesgos que se ciernen a esas alturas de juego (ademas de para ser competente en pvp); es necesaria LA MEJORA DEL EQUIPO. Por ello voy a intentar resumir, en la medida de lo posible, aquellas guias que he ido encontrando en los foros, agradeciendo asi mismo a sus creadores. "

    End Sub

    ''' <summary>
    ''' FSerialization is shown modeless, restored to normal size in case it was minimized.
    ''' </summary>
    Private Sub ButtonFSerialization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFSerialization.Click


        With FSerialization

            .WindowState = FormWindowState.Normal
            .Show()

        End With

    End Sub



    Private Sub SonidosFXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' FrmScriptAudio is kept above other windows, centered and restored before being shown
    ''' modeless.
    ''' </summary>
    Private Sub SonidosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonidosToolStripMenuItem.Click

        With FrmScriptAudio

            .TopMost = True
            .StartPosition = FormStartPosition.CenterScreen
            .WindowState = FormWindowState.Normal

            .Show()


        End With

    End Sub



    ''' <summary>
    ''' The font-size items build a script string from the E_size_font value and add it at the end
    ''' of the text, like the color items.
    ''' </summary>
    Private Sub FuenteDe9ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe9ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize9)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe10ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe10ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize10)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe12ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe12ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize12)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe14ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe14ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize14)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe16ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe16ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize16)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe18ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe18ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize18)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe24ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe24ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize24)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub FuenteDe36ptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FuenteDe36ptToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_size_font(Biblioteca_tipos_script.E_size_font.fontsize36)
        INSERT_STRING_SCRIPT(S)

    End Sub


    ''' <summary>
    ''' The font-type items do the same with E_type_font values; the font is written as script text,
    ''' not applied to rTXT.
    ''' </summary>
    Private Sub ArialToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ArialToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_type_font(Biblioteca_tipos_script.E_type_font.arial)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub TahomaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TahomaToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_type_font(Biblioteca_tipos_script.E_type_font.tahoma)
        INSERT_STRING_SCRIPT(S)

    End Sub


    Private Sub TimesNewRomanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimesNewRomanToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_type_font(Biblioteca_tipos_script.E_type_font.timesnewroman)
        INSERT_STRING_SCRIPT(S)

    End Sub

    Private Sub ComicSansToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComicSansToolStripMenuItem.Click

        Dim S As String
        S = FScript.F_create_string_type_font(Biblioteca_tipos_script.E_type_font.comicsans)
        INSERT_STRING_SCRIPT(S)

    End Sub

End Class
