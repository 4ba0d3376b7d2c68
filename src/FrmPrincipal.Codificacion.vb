' Handles the main form's menus and buttons: many menu items ask FScript for a script string and
' pass it to INSERT_STRING_SCRIPT, while the encrypt and decrypt buttons run the text in rTXT
' through CLF_Criptography keyed by the text in ToolStripTextBoxPassword. Encryption puts the raw
' cipher text in RTCtrl, then wraps it into 50-character lines for RTBTC and rTXT; decryption puts
' the plain text back into RTCtrl and rTXT. Each path sets the Motor flags and flips the encrypt,
' decrypt, undo and send buttons, so the two actions alternate. A separate banner path runs from
' TimerUpdate through an asynchronous WebClient download into RichTextBoxPubli, whose lines are
' parsed into client records; the first record, or a fixed fallback, fills ClientWeb and
' PictureBoxPubli.
Imports ZenteDex.Scripts.CLF_Scripts

Partial Public Class FrmPrincipal
    Inherits Form

    ''' <summary>
    ''' Flags describing the state of the encrypt/decrypt buttons. F_CODIFICAR and F_DECODIFICAR always
    ''' set IsActionCodify and IsActionDecodify to opposite values.
    ''' </summary>
    Structure Estructura_variables_motor_codificacion

        Public Stop_motor As Boolean

        Public IsActionCodify As Boolean

        Public IsActionDecodify As Boolean

    End Structure


    ''' <summary>
    ''' The constructor allocates ArrayWord_XCode, so a new instance starts with an empty list and
    ''' NumWords at zero.
    ''' </summary>
    Class Estructura_datos_devueltos_codificacion_texto_completo

        Public ArrayWord_XCode As ArrayList
        Public NumWords As Integer

        Sub New()
            ArrayWord_XCode = New ArrayList
        End Sub

    End Class

    ''' <summary>
    ''' The constructor creates the builder, so Texto is never Nothing on a new instance.
    ''' </summary>
    Class Estructura_datos_devueltos_codificacion_texto_completo_2

        Public Texto As System.Text.StringBuilder
        Public NumWords As Integer

        Sub New()

            Texto = New System.Text.StringBuilder

        End Sub

    End Class

    ''' <summary>
    ''' The constructor allocates ArrayWord, so a new instance has an empty list and both counters
    ''' at zero.
    ''' </summary>
    Class Estructura_datos_analisis_texto_completo

        Public NumPalabras As Integer
        Public NumCaracteres As Integer

        Public ArrayWord As ArrayList

        Sub New()

            ArrayWord = New ArrayList

        End Sub

    End Class



#Region "FUNCIONES WEB"


#Region "Insertar auto_destrucción"

    ''' <summary>
    ''' Each auto-destruction item differs only in the E_auto_destruction_msg value it passes:
    ''' FScript builds the script text and INSERT_STRING_SCRIPT places it in the message, so a new
    ''' duration needs its own handler of this shape.
    ''' </summary>
    Private Sub En20SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En20SegundosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_20_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    ''' <summary>
    ''' Passes in_close_form instead of a time, the one non-timed choice in this group.
    ''' </summary>
    Private Sub AlCierreDeVentanaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlCierreDeVentanaToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_close_form)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub


    Private Sub En10SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En10SegundosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_10_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub


    Private Sub En15SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En15SegundosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_15_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub En30SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En30SegundosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_30_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub En45SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En45SegundosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_45_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    ''' <summary>
    ''' Minute items are given in seconds: 1 minute passes in_60_seconds, 2 minutes in_120_seconds
    ''' and 5 minutes in_300_seconds.
    ''' </summary>
    Private Sub En1MinutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En1MinutoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_60_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub En2MinutosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En2MinutosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_120_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub En5MinutosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles En5MinutosToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_autodestruction_msg(Biblioteca_tipos_script.E_auto_destruction_msg.in_300_seconds)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub


#End Region


#Region "Insertar tamaño de pantalla"



    ''' <summary>
    ''' Screen-size items follow the same pattern; the inserted script depends only on the
    ''' E_size_screen member passed, here all_screen.
    ''' </summary>
    Private Sub TodaLaPantallaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodaLaPantallaToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.all_screen)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub


    Private Sub CuadradoPequeñoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuadradoPequeñoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.square_330_330)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub CuadradoMedianoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CuadradoMedianoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.square_440_440)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub PanorámicoPequeñoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanorámicoPequeñoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.panoramic_415_260)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub PanorámicoMedianoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanorámicoMedianoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.panoramic_515_360)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub MarquesinaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarquesinaToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.marques_290_600)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub DocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentoToolStripMenuItem.Click

        Dim Cadena As String = FScript.F_create_string_script_size_screen(Biblioteca_tipos_script.E_size_screen.document_700_600)

        INSERT_STRING_SCRIPT(Cadena)

    End Sub

    Private Sub SaltoDeLíneaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Sits with the screen-size items but builds its string through
    ''' F_create_string_protected_document with protected_on.
    ''' </summary>
    Private Sub ProtegerDocumentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProtegerDocumentoToolStripMenuItem.Click

        Dim S As String = FScript.F_create_string_protected_document(Biblioteca_tipos_script.E_protected_document.protected_on)

        INSERT_STRING_SCRIPT(S)

    End Sub

#End Region


#Region "Insertar Murallas de corta duración"


    ''' <summary>
    ''' Unlike the timed items below, this shows the form through its default My.Forms instance by
    ''' calling S_SHOW_SCREEN, and inserts nothing into the message.
    ''' </summary>
    Private Sub MurallaDeCristalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MurallaDeCristalToolStripMenuItem.Click

        Dim FormMuralla As FrmMurallaCrystal = My.Forms.FrmMurallaCrystal

        FormMuralla.S_SHOW_SCREEN()

    End Sub

    ''' <summary>
    ''' Timed glass-wall items insert a script built from E_protected_glass_wall; as in the
    ''' auto-destruction group, durations are in seconds, so 1 minute is glass_wall_60 and 5 minutes
    ''' glass_wall_300.
    ''' </summary>
    Private Sub Durante10SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Durante10SegundosToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_10)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Durante15SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Durante15SegundosToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_15)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Durante20SegundosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Durante20SegundosToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_20)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Segundos30ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Segundos30ToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_30)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Segundos45ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Segundos45ToolStripMenuItem1.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_45)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub MinutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinutoToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_60)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Minutos2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minutos2ToolStripMenuItem.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_120)

        INSERT_STRING_SCRIPT(S)


    End Sub

    Private Sub Minutos5ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Minutos5ToolStripMenuItem1.Click


        Dim S As String = FScript.F_create_string_glass_wall(Biblioteca_tipos_script.E_protected_glass_wall.glass_wall_300)

        INSERT_STRING_SCRIPT(S)


    End Sub



#End Region


    ''' <summary>
    ''' Flips ButtonShowMsg's text colour on every tick: counter 1 sets black, counter 2 sets dark
    ''' turquoise and resets to 0, so one cycle takes two ticks. CountFXShowForm lives outside this
    ''' method, which is why its value survives between ticks; F_DECODIFICAR starts this timer.
    ''' </summary>
    Private Sub TimerFXButtonShowResult_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFXButtonShowResult.Tick

        CountFXShowForm += 1
        Select Case CountFXShowForm

            Case 1
                ButtonShowMsg.ForeColor = Color.Black

            Case 2

                ButtonShowMsg.ForeColor = Color.DarkTurquoise

                CountFXShowForm = 0

        End Select

    End Sub


    ''' <summary>
    ''' Shows the default My.Forms instance, so repeated clicks reuse the same window instead of
    ''' creating new ones.
    ''' </summary>
    Private Sub CrearPerfilDeContraseñaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrearPerfilDeContraseñaToolStripMenuItem.Click

        Dim FormPasswordPerfil As FrmPasswordPerfil = My.Forms.FrmPasswordPerfil
        FormPasswordPerfil.Show()

    End Sub

#End Region

#Region "FUNCIONES PCs"

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RTBTC.Clear()

    End Sub

    Private Sub RTCtrlCLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RTCtrlCLS.Click
        RTCtrl.Clear()
    End Sub

    Private Sub ButtonRTBTC_CLS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRTBTC_CLS.Click
        RTBTC.Clear()
    End Sub

    ''' <summary>
    ''' Fills the input box with a fixed sample sentence for trying out encryption.
    ''' </summary>
    Private Sub ButtonCadenaPrueba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCadenaPrueba.Click

        rTXT.Text = "hola mundo"

    End Sub


    ''' <summary>
    ''' Encrypts Texto with the current password. A password under four characters sets an error on
    ''' the box and returns False before any encryption. On success the raw cipher text goes to
    ''' RTCtrl and the wrapped form to RTBTC and rTXT, and the button states change so decrypt, undo
    ''' and send can be used.
    ''' </summary>
    Private Function F_CODIFICAR(ByVal Texto As String) As Boolean

        ErrorProvider1.Dispose()

        Dim LongitudPassword As Integer


        LongitudPassword = ToolStripTextBoxPassword.Text.Length


        ' Length counts every character of the raw text, so four spaces pass this check.
        If LongitudPassword < 4 Then
            ErrorProvider1.SetError(ToolStripTextBoxPassword, "La contraseña debe tener una longitud mínima 4 caracteres. Puede usar letras, números y símbolos.")
            Return False
        Else
            If LongitudPassword >= 4 Then
                '' Procesable la contraseña: 
            End If
        End If

        Try

            ' A new CLF_Criptography is built on each call from the current password text, so a
            ' changed password takes effect on the next encryption without further setup.
            Dim Encode As New CLF_Criptography(ToolStripTextBoxPassword.Text)

            RTCtrl.Text = Encode.EncryptData(Texto)

            ' RTCtrl has to hold the cipher text before this call, because the wrapping step reads
            ' its chunks from RTCtrl rather than from its argument.
            RTBTC.Text = F_Normalizar_texto_codificado(RTCtrl.Text)

            rTXT.Text = RTBTC.Text

            Motor.IsActionCodify = True
            Motor.IsActionDecodify = False

            ' Disabling ButtonCodificar and enabling ButtonDecodificar stops the same text from
            ' being encrypted twice in a row; F_DECODIFICAR reverses these states.
            ButtonCodificar.Enabled = False
            ButtonShowMsg.Enabled = False
            ButtonDecodificar.Enabled = True

            ButtonDeshacer_C_D.Enabled = True
            ButtonEnviarEmail.Enabled = True

            ' rTXT is re-enabled and PanelOcultarRTXt hidden here, undoing what a normal
            ' decryption in F_DECODIFICAR shows.
            rTXT.Enabled = True

            PanelOcultarRTXt.Visible = False

            ' The sound file path comes from the shared FrmOptions configuration.
            Call FOpt.F_reproducir_audio_sistema(FrmOptions.CONFIG_OPTIONS.SoundSystem.SoundPath_Codify_complette)

            ' DoEvents lets pending window messages run before the status text changes.
            My.Application.DoEvents()
            ToolStripStatusLabelInfor.Text = "Codificación completada"

        Catch ex As Exception

            MsgBox("No ha sido posible codificar este texto.  Es posible que la contraseña no sea válida, o que el texto a codificar posea un formato no válido.", MsgBoxStyle.Information, "Imposible continuar")

            ToolStripStatusLabelInfor.Text = "Error en la codificación"

        End Try

        Return True

    End Function


    ''' <summary>
    ''' Splits the encrypted text into lines of at most 50 characters, each ending in a carriage
    ''' return (vbCr). For 120 characters this gives 50 + 50 + 20, with three line breaks. Text
    ''' of 50 characters or fewer is returned unchanged, with no break added.
    ''' </summary>
    Private Function F_Normalizar_texto_codificado(ByVal Texto As String) As String

        Dim Subcadena As String

        Dim Desplazamiento As Integer  'Caracteres ya replicados
        Dim PosiciónSubCadena As Integer
        ' Maximum characters per output line; both the size test and the chunk loop use this
        ' value.
        Dim Bloque As Integer  'Tamaño del bloque de selección
        Dim LongitudCadena As Integer    'Lo que falta por replic
        Dim Cadena As New System.Text.StringBuilder


        'Topamos el tamaño máximo de una linea:
        Bloque = 50      '50 caracteres máximo

        ' LongitudCadena counts the characters still to copy; the loop stops when it reaches 0.
        LongitudCadena = Texto.Length  'Tamaño total de caracteres

        Select Case Texto.Length

            ' Exactly 50 characters takes this branch and gets no trailing vbCr, while 51
            ' characters become a 50-character line and a 1-character line, each followed by vbCr.
            Case Is <= Bloque
                Cadena.Append(Texto)
            Case Is > Bloque

                ' Runs at least once; Texto is over 50 characters here, so the first pass takes
                ' the full-block branch.
                Do

                    ' Chunks come from RTCtrl's text through SelectionStart and SelectionLength,
                    ' so the result matches Texto only when Texto equals RTCtrl.Text, as
                    ' F_CODIFICAR arranges; RTCtrl's selection is changed as a side effect.
                    With RTCtrl

                        ' The strict > sends a remainder of exactly 50 to the last-chunk branch,
                        ' so 100 characters give two lines, 50 and 50, each ending in vbCr.
                        If LongitudCadena > Bloque Then

                            .SelectionStart = PosiciónSubCadena
                            .SelectionLength = Bloque 'Deseamos seleccionar un bloque completo
                            Subcadena = .SelectedText
                            Cadena.Append(Subcadena & vbCr)

                            ' Selección topada a 50 caracteres:

                            Desplazamiento += Bloque  'Que a la cadena inicial anterior agregue un bloque nuevo
                            LongitudCadena -= Bloque    'Decrementamos  la longitud pendiente

                            ' Chunk starts advance by a full block: 0, 50, 100 and so on.
                            PosiciónSubCadena += Bloque

                        ElseIf LongitudCadena <= Bloque Then

                            ' Takes the remaining 1 to 50 characters; setting LongitudCadena to 0
                            ' below ends the loop.
                            .SelectionStart = PosiciónSubCadena
                            .SelectionLength = LongitudCadena 'Deseamos seleccionar lo que nos resta
                            Subcadena = .SelectedText
                            Cadena.Append(Subcadena & vbCr)

                            ' Selección topada a 50 caracteres:

                            LongitudCadena -= LongitudCadena

                        End If

                    End With

                Loop While LongitudCadena > 0

        End Select

        Return Cadena.ToString


    End Function

    ''' <summary>
    ''' The Boolean result is ignored; a short password is shown to the user through ErrorProvider1
    ''' instead.
    ''' </summary>
    Private Sub ButtonCodificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCodificar.Click

        F_CODIFICAR(rTXT.Text)

    End Sub

    ''' <summary>
    ''' Decrypts Texto with the current password. With IsDeshacer False it also shows the result: it
    ''' reveals PanelOcultarRTXt, plays the decode sound, copies the text to
    ''' RichTextBoxDecodingResult and passes it to FrmShow.REDIREC_CREATE_MESSAGE. Returns False for
    ''' a password under four characters or when DecryptData reports failure, since the function
    ''' value is then never assigned.
    ''' </summary>
    Private Function F_DECODIFICAR(ByVal Texto As String, ByVal IsDeshacer As Boolean) As Boolean

        ErrorProvider1.Dispose()

        Dim Objeto_Encoding_Decoding As New CLF_Criptography(ToolStripTextBoxPassword.Text)
        Dim IsOk As Boolean

        Dim Longitud As Integer = ToolStripTextBoxPassword.Text.Length

        ' Same four-character minimum as F_CODIFICAR; here the error icon is also placed at the
        ' box's top right.
        If Longitud < 4 Then
            ErrorProvider1.SetIconAlignment(ToolStripTextBoxPassword, ErrorIconAlignment.TopRight)
            ErrorProvider1.SetError(ToolStripTextBoxPassword, "Longitud de la contraseña incorrecta: no tiene al menos cuatro caracteres.")
            F_DECODIFICAR = False
        Else
            If Longitud >= 4 Then

                ' DecryptData reports success through IsOk on the returned CLD_decrypt_data, and
                ' CadenaDecrypt is read only when IsOk is True.
                Dim Object_result As CLF_Criptography.CLD_decrypt_data = Objeto_Encoding_Decoding.DecryptData(Texto)

                With Object_result

                    If .IsOk Then

                        Try

                            ' RTCtrl and rTXT both get the plain text, replacing the cipher text
                            ' that F_CODIFICAR left there.
                            RTCtrl.Text = .CadenaDecrypt 'Esto recive el Decode
                            rTXT.Text = RTCtrl.Text

                            ToolStripStatusLabelInfor.Text = "Decodificación completada"
                            F_DECODIFICAR = True

                            Motor.IsActionDecodify = True
                            Motor.IsActionCodify = False

                            ' Opposite of the states F_CODIFICAR sets: encrypt becomes available
                            ' again, while decrypt and send are disabled.
                            ButtonCodificar.Enabled = True

                            ButtonDecodificar.Enabled = False
                            ButtonEnviarEmail.Enabled = False
                            ButtonDeshacer_C_D.Enabled = True


                            ' The display steps below run only when IsDeshacer is False; with True
                            ' the text and buttons are restored, but no panel, sound or message
                            ' window is involved.
                            If IsDeshacer = False Then

                                ButtonShowMsg.Enabled = True

                                PanelOcultarRTXt.Visible = True

                                Call FOpt.F_reproducir_audio_sistema(FrmOptions.CONFIG_OPTIONS.SoundSystem.SoundPath_Encoding_complette)

                                ' FrmShow is brought back to normal size before it receives the
                                ' message.
                                FrmShow.WindowState = FormWindowState.Normal

                                RichTextBoxDecodingResult.Text = rTXT.Text

                                ' The local IsOk holds FrmShow's result and is separate from
                                ' Object_result's IsOk, which the With block reads as .IsOk.
                                IsOk = FrmShow.REDIREC_CREATE_MESSAGE(rTXT.Text)

                                If IsOk Then

                                    ButtonShowMsg.Enabled = True

                                    ' Probamos a pintar el menu principal
                                    TimerFXButtonShowResult.Start()
                                End If

                            End If


                        Catch ex As Exception

                            MsgBox("No ha sido posible realizar la decodificación. El posible que el texto codificado esté dañado o que la contraseña sea incorrecta.", MsgBoxStyle.Information, "Imposible continuar. - ZenteDex Messenger 1.0")

                        End Try

                    Else

                        ' Reached when DecryptData reports failure; the function then returns its
                        ' default False.
                        MsgBox("No ha sido posible realizar la decodificación. El posible que el texto codificado esté dañado o que la contraseña sea incorrecta.", MsgBoxStyle.Information, "Imposible continuar. - ZenteDex Messenger 1.0")
                    End If

                End With

            End If
        End If

    End Function

    ''' <summary>
    ''' Passing False runs the full display path, including the message window and the button colour
    ''' timer.
    ''' </summary>
    Private Sub ButtonDecodificar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDecodificar.Click

        F_DECODIFICAR(rTXT.Text, False)

    End Sub
#End Region


    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Uses the default form instance, centred on screen and restored to normal size each time it
    ''' is shown.
    ''' </summary>
    Private Sub AcercaDeZenteDexMessengerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeZenteDexMessengerToolStripMenuItem.Click
        With My.Forms.FrmCreditos
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Private Sub OpcionesGeneralesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpcionesGeneralesToolStripMenuItem.Click
        With My.Forms.FrmOptions
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Lets the user choose a file starting in the gifs folder beside the executable and inserts an
    ''' emoticon script for it. The file must have a .gif extension and sit in a folder whose path
    ''' contains the application directory; any other choice ends with a message.
    ''' </summary>
    Private Sub MásToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MásToolStripMenuItem.Click

        Dim CadenaGif As String
        Dim AddressArchivo As String


        Dim PathGif As String = My.Application.Info.DirectoryPath

        PathGif = System.IO.Path.Combine(PathGif, "gifs")

        OpenFileDialogGif.InitialDirectory = PathGif
        OpenFileDialogGif.Multiselect = False
        OpenFileDialogGif.ShowHelp = False
        OpenFileDialogGif.SupportMultiDottedExtensions = False
        OpenFileDialogGif.Title = "Insertar imagen GIF - ZenteDex Messenger 1.0"
        ' Clearing FileName stops an earlier pick from being prefilled when the dialog opens
        ' again.
        OpenFileDialogGif.FileName = ""
        OpenFileDialogGif.ShowDialog()
        AddressArchivo = OpenFileDialogGif.FileName

        CadenaGif = My.Computer.FileSystem.GetName(AddressArchivo)

        Dim Info As System.IO.FileInfo
        Try
            Info = My.Computer.FileSystem.GetFileInfo(CadenaGif)
        Catch
            MsgBox("No ha sido posible abrir este archivo de imagen", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
            Exit Sub
        End Try


        ' Both sides are compared in upper case, so .gif, .GIF and .Gif all pass.
        Dim Ext As String = Info.Extension.ToUpper

        If Ext = ".gif".ToUpper Then

            'no aviso. Gif válido:

        Else

            ' A chosen file with another extension gets a message; an empty path exits without
            ' one.
            If AddressArchivo.Length > 0 Then
                MsgBox("No ha sido posible añadir el archivo de imagen GIF. Asegúrese de que seleccionó un archivo de imagen válido.")
                Exit Sub
            End If
            Exit Sub

        End If

        Dim InfoPath As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(AddressArchivo)
        ' Contains is a substring test on the folder path, so any subfolder of the application
        ' directory is accepted.
        If InfoPath.DirectoryName.Contains(My.Application.Info.DirectoryPath) Then

        Else
            MsgBox("No es posible cargar una imagen GIF que no pertenezca a la biblioteca oficial de ZenteDex.")
            Exit Sub

        End If

        Try

            ' Only the file name, not the full path, goes to the script builder, and the insertion
            ' is tagged as an emoticon.
            Dim S As String = FScript.F_create_string_script_emoti(CadenaGif)
            INSERT_STRING_SCRIPT(S, Enumeracion_acciones_tipos_script.emoticon)

        Catch

            MsgBox("No ha sido posible añadir el archivo de imagen GIF. Asegúrese de que seleccionó un archivo de imagen GIF válido.")

        End Try


    End Sub


    Private Sub URLDeImagenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub AyudaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AyudaToolStripMenuItem.Click
        With My.Forms.FrmHelp
            .StartPosition = FormStartPosition.Manual
            .Show()
        End With
    End Sub

    Private Sub ToolStripDropDownButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButton1.Click

    End Sub

    ''' <summary>
    ''' Opens ClientWeb.URL_web only when it parses as an absolute http or https address; anything
    ''' else returns without action, and a failure to start the process is swallowed.
    ''' </summary>
    Private Sub PictureBoxPubli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxPubli.Click


        Dim Destino As Uri = Nothing
        If Not Uri.TryCreate(ClientWeb.URL_web, UriKind.Absolute, Destino) OrElse
            (Destino.Scheme <> Uri.UriSchemeHttp AndAlso Destino.Scheme <> Uri.UriSchemeHttps) Then
            Exit Sub
        End If

        Dim oInfo As New ProcessStartInfo(Destino.AbsoluteUri)

        Try
            Process.Start(oInfo)
        Catch
        End Try

    End Sub

    Private Sub PublicityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PublicityToolStripMenuItem.Click

    End Sub

    Private Sub PublicityToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PublicityToolStripMenuItem1.Click

    End Sub


    ''' <summary>
    ''' Completion handler for the download started in F_GET_file_download_urlpublicity. NewClient
    ''' starts with empty strings, so a cancelled or failed download, or text with fewer than three
    ''' non-empty lines, leaves it empty and the fixed fallback banner is used.
    ''' </summary>
    Private Sub Download_string_complete_Event(ByVal sender As Object, ByVal e As System.Net.DownloadStringCompletedEventArgs)

        Dim NewClient As New Publi.CL_motor_publicitario.CL_estructura_url_cliente
        Dim Str As String

        With NewClient
            .TexE_mail = ""
            .URL_image = ""
            .URL_web = ""
        End With


        If Not e.Cancelled Then
            If e.Error Is Nothing Then

                Str = e.Result

                RichTextBoxPubli.Clear()
                ' The text is placed in RichTextBoxPubli because F_obtener_estructuras_cliente_URL
                ' parses that control's Lines, not the string; the added vbCrLf only creates an
                ' empty last line, which the parser skips.
                RichTextBoxPubli.Text = Str & vbCrLf

                My.Application.DoEvents()

                'Probamos a construir una estructura de Cliente
                Publicity.ArrayClientes.Clear()
                ' ArrayClientes is replaced by the freshly parsed list, and only its first record
                ' is used below.
                Publicity.ArrayClientes = F_obtener_estructuras_cliente_URL()

                If Publicity.ArrayClientes.Count > 0 Then
                    NewClient = Publicity.ArrayClientes(0)
                End If


            End If
        End If

        'Probamos a cargar los clientes

        If NewClient.URL_web.Length > 0 And NewClient.URL_image.Length > 0 Then

            ' Reached only when the record has both a web URL and an image URL; TexE_mail may be
            ' empty.
            s_SET_datos_motor_publicitario(NewClient)

        Else

            ' Fallback record with fixed web and image addresses and no e-mail text.
            Dim CLIENT_EX As New Publi.CL_motor_publicitario.CL_estructura_url_cliente

            With CLIENT_EX
                .URL_image = "http://www.messenger-site.example/publi/banners/banner1.gif"
                .TexE_mail = ""
                .URL_web = "http://www.messenger-site.example"
            End With
            s_SET_datos_motor_publicitario(CLIENT_EX)

        End If

    End Sub


    ''' <summary>
    ''' Copies the record's three fields into ClientWeb, which the banner click reads for its
    ''' target, then loads the banner from URL_image.
    ''' </summary>
    Sub s_SET_datos_motor_publicitario(ByVal NewClient As Publi.CL_motor_publicitario.CL_estructura_url_cliente)

        'Datos del cliente de ZenteDex
        With ClientWeb
            .TexE_mail = NewClient.TexE_mail
            .URL_image = NewClient.URL_image
            .URL_web = NewClient.URL_web
        End With

        'Configuraremos el PictureBox para que tenga el NewCliente
        With Me
            ' PictureBox.Load fetches the image synchronously; a failed fetch leaves no image.
            Try
                .PictureBoxPubli.Load(NewClient.URL_image)
            Catch
                .PictureBoxPubli.Image = Nothing
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Starts the download only; the result arrives in Download_string_complete_Event. False means
    ''' the request could not start, for example while WebClient is still busy with an earlier
    ''' request.
    ''' </summary>
    Function F_GET_file_download_urlpublicity() As Boolean

        Dim B_Result As Boolean = True
        Dim URL As New Uri("http://www.messenger-site.example/publi/urlpubli.txt")
        ' This runs on every TimerUpdate tick; removing before adding keeps a single subscription,
        ' where adding alone would run the completion handler once per tick that had passed.
        RemoveHandler FWeb.DownloadStringCompleted, AddressOf Download_string_complete_Event
        AddHandler FWeb.DownloadStringCompleted, AddressOf Download_string_complete_Event

        Try
            ' Cadena travels only as the user token; the completion handler does not read it.
            FWeb.DownloadStringAsync(URL, Cadena)
        Catch Ex As Exception
            B_Result = False
        End Try
        Return B_Result
    End Function


    Private Function F_obtener_estructuras_cliente_URL() As ArrayList

        Dim Array() As String
        Dim Num_line As Integer
        Dim Texto_linea As String
        Dim Client As Publi.CL_motor_publicitario.CL_estructura_url_cliente
        Dim Lista As ArrayList

        Dim TexE_mail, URL_img, URL_web As String
        URL_web = ""
        URL_img = ""
        TexE_mail = ""

        Lista = New ArrayList

        Array = RichTextBoxPubli.Lines

        Dim Array_temp As New ArrayList
        For Indice_linea As Integer = 0 To Array.GetUpperBound(0)
            Texto_linea = Array(Indice_linea)
            If Texto_linea.Length > 0 Then

                Array_temp.Add(Texto_linea)


            End If
        Next

        For Indice_temp As Integer = 0 To Array_temp.Count - 1

            Texto_linea = Array_temp.Item(Indice_temp)

            Num_line += 1

            ' Num_line counts 1 to 3 within the current record and is reset to 0 after each
            ' complete record.
            Select Case Num_line

                Case 1

                    URL_web = Texto_linea

                Case 2

                    URL_img = Texto_linea

                Case 3

                    TexE_mail = Texto_linea


                    Client = New Publi.CL_motor_publicitario.CL_estructura_url_cliente

                    With Client
                        .TexE_mail = TexE_mail
                        .URL_image = URL_img
                        .URL_web = URL_web
                    End With


                    Lista.Add(Client)

                    Num_line = 0
            End Select

        Next

        Return Lista

    End Function

    ''' <summary>
    ''' Requests the banner file only when the network is reported available; the Boolean result is
    ''' not used.
    ''' </summary>
    Private Sub TimerUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerUpdate.Tick

        If My.Computer.Network.IsAvailable Then

            F_GET_file_download_urlpublicity()

        End If

    End Sub

    Private Sub RedSocialDeYoomgocomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim URL As String = "http://www.social-site.example"

        Dim oInfo As New ProcessStartInfo(URL)

        Process.Start(oInfo)

    End Sub

    Private Sub ToolStripTextBoxPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBoxPassword.Click

    End Sub

    ''' <summary>
    ''' Double-clicking selects the whole password so it can be overtyped at once.
    ''' </summary>
    Private Sub ToolStripTextBoxPassword_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBoxPassword.DoubleClick

        With ToolStripTextBoxPassword
            .SelectAll()
            .Focus()
        End With

    End Sub

    Private Sub ToolStripTextBoxPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBoxPassword.TextChanged

    End Sub


    Private Sub FrmHTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrmHTToolStripMenuItem.Click
        frmHT.Show()
    End Sub

#Region "Menu Herramientas Visuales FX"

    ''' <summary>
    ''' Visual effect items follow the same pattern, passing an E_fx_scripts member to
    ''' F_create_string_fx_script.
    ''' </summary>
    Private Sub CascadaDeCorazonesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CascadaDeCorazonesToolStripMenuItem.Click

        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_cuore)

        INSERT_STRING_SCRIPT(cadena)


    End Sub

    Private Sub EstrellasCayendoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstrellasCayendoToolStripMenuItem.Click

        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_stars)

        INSERT_STRING_SCRIPT(cadena)


    End Sub

    Private Sub NevadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NevadaToolStripMenuItem.Click

        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_fall)

        INSERT_STRING_SCRIPT(cadena)

    End Sub

    Private Sub LluviaDePrimaveraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LluviaDePrimaveraToolStripMenuItem.Click


        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_rain)

        INSERT_STRING_SCRIPT(cadena)

    End Sub

    Private Sub RemolinoDeColoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemolinoDeColoresToolStripMenuItem.Click

        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_colors)

        INSERT_STRING_SCRIPT(cadena)

    End Sub

    Private Sub RemolinoDeColores2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemolinoDeColores2ToolStripMenuItem.Click


        Dim cadena As String = FScript.F_create_string_fx_script(Biblioteca_tipos_script.E_fx_scripts.fx_colors2)

        INSERT_STRING_SCRIPT(cadena)

    End Sub

    Private Sub URLDeImagenWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles URLDeImagenWebToolStripMenuItem.Click

        With My.Forms.FrmInsertURL
            .StartPosition = FormStartPosition.CenterScreen
            .WindowState = FormWindowState.Normal
            .TextBox1.Focus()
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Replaces the selection in rTXT, or inserts at the caret when nothing is selected, with the
    ''' current local date and time in the current culture's default format.
    ''' </summary>
    Private Sub FechaYHoraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FechaYHoraToolStripMenuItem.Click

        rTXT.SelectedText = DateTime.Now.ToString

    End Sub

#End Region

#Region "Menu Ayudas"


    Private Sub PublicityToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PublicityToolStripMenuItem2.Click

        With My.Forms.FrmPublicityControl
            .Show()
        End With

    End Sub

    ''' <summary>
    ''' Opens the page through CLF_Html's s_open_url_in_default_explorer, unlike the banner click,
    ''' which calls Process.Start directly.
    ''' </summary>
    Private Sub VisitarPáginaDelProductoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitarPáginaDelProductoToolStripMenuItem.Click

        Dim URL As String = "http://www.messenger-site.example"

        Dim Obj As New Html.[Function].CLF_Html
        Obj.s_open_url_in_default_explorer(URL)


    End Sub


    Private Sub DivertirseEnYoomgocomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DivertirseEnYoomgocomToolStripMenuItem.Click

        Dim URL As String = "http://www.social-site.example"

        Dim Obj As New Html.[Function].CLF_Html
        Obj.s_open_url_in_default_explorer(URL)


    End Sub



    Private Sub ToolStripDropDownButtonPrivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDropDownButtonPrivate.Click

    End Sub
#End Region

    Private Sub SerializationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerializationToolStripMenuItem.Click

        FSerialization.Show()

    End Sub

End Class
