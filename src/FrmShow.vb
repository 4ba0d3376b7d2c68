Imports System.IO
''' <summary>
''' Shows a received message whose text may embed script tags between "&lt;st&gt;" and "&lt;nd&gt;".
''' REDIREC_CREATE_MESSAGE resets shared state and finds each tag in RichTextBoxShow. It looks up
''' each tag's whitespace-free contents in Biblioteca_scripts, and ACTIVAR_SCRIPT applies the entry
''' to the window, the text or the HTML settings in ParameterHTML; the method then writes and
''' browses an HTML page. S_SHOW_FX_FORM must come afterwards, since it reads the sound and
''' self-destruct flags that pass set, and then fades the form in. Three timers drive the fade-in,
''' self-destruction and the glass-wall screen, and closing hides the form and resets its state for
''' reuse.
''' </summary>
Public Class FrmShow

#Region "Publics subs"
    Public E_Emotis As New Hashtable
    ''' <summary>
    ''' F_normalize_script strips exactly as many characters as these two delimiters hold, so
    ''' changing either tag also changes what is cut from each found script.
    ''' </summary>
    Private startcode As String = "<st>"
    Private endcode As String = "<nd>"
    ''' <summary>
    ''' Keyed by the normalized script text; a key that is not present yields Nothing, and
    ''' ACTIVAR_SCRIPT then ignores that script.
    ''' </summary>
    Public Biblioteca_scripts As New Hashtable
    ''' <summary>
    ''' Holds the library entry for the script currently being applied; it is overwritten on each
    ''' ACTIVAR_SCRIPT call.
    ''' </summary>
    Private WithEvents Value As New ZenteDex.Scripts.CLF_Scripts.Estructura_logica_script

    ''' <summary>
    ''' Reads Autodestruction and Sounds, which only ACTIVAR_SCRIPT fills, so the message must
    ''' already be built by REDIREC_CREATE_MESSAGE.
    ''' </summary>
    Public Sub S_SHOW_FX_FORM()


        With Me
            .TopLevel = True
            .StartPosition = FormStartPosition.CenterScreen
            My.Application.DoEvents()

            ' Both the flag and a positive duration are required; a self-destruct script with zero
            ' seconds instead destroys the message when the form is closed.
            If Autodestruction.Hay_autodestruccion_msg And Autodestruction.Seconds > 0 Then
                ' The bar's maximum is the full duration, and TimerAutoD_Tick lowers its value
                ' once per second as the countdown falls.
                Me.ToolStripProgressBarAutodestruccion.Maximum = Autodestruction.Seconds
                Me.ToolStripProgressBarAutodestruccion.Visible = True
                Me.TimerAutoD.Interval = 1000
                Me.TimerAutoD.Start()
                Me.ToolStripProgressBarAutodestruccion.Visible = True
                Me.GuardarToolStripMenuItem.Enabled = False
                FrmPrincipal.S_modo_bloqueo_documento()
            End If

            ' The form starts fully transparent, and TimerShow_Tick raises the opacity by 0.04
            ' every 20 ms, so the fade takes roughly half a second.
            Me.Opacity = 0

            ' This is the opacity at which TimerShow_Tick considers the fade finished and stops.
            FX.Max_value_opacity = 1

            '' Control central del efecto de aparición y desaparición de texto en el mensaje
            .TimerShow.Interval = 20
            .TimerShow.Start()
            ' The sound starts together with the fade, not after it.
            If Sounds.HaySound = True Then
                S_play_sound_script(Sounds.ScriptSound)
            End If
        End With

    End Sub

#End Region ' ==========

#Region "eventos del form"


    Private Sub TimerShow_Tick(sender As System.Object, e As System.EventArgs) Handles TimerShow.Tick
        With Me
            .Opacity = .Opacity + 0.04
            ' Show is called from the first tick at which opacity reaches 0.4, so the form appears
            ' part-way through the fade rather than at zero opacity.
            If Me.Opacity >= 0.4 Then
                .Show()
            End If
            If Me.Opacity >= FX.Max_value_opacity Then
                ' Once the form is fully opaque, the panel covering the main form's text box is
                ' removed.
                FrmPrincipal.PanelOcultarRTXt.Visible = False


                ' The glass wall waits for the fade to finish; TimerGW then counts
                ' GlassWall.CountDown down once per second.
                If GlassWall.HayGlassWall = True Then
                    TimerGW.Start()
                    TimerGW.Interval = 1000
                    FrmMurallaCrystal.TopMost = True
                    FrmMurallaCrystal.S_SHOW_SCREEN()
                End If

                ' Stopping here ends the fade, so the glass-wall start above runs only on this
                ' final tick.
                TimerShow.Stop()

            End If

        End With

    End Sub

#End Region ' ============

#Region "Tipología script."

    ''' <summary>
    ''' Scripts are stored in the order they appear in the text, and Obtener_array_scripts keeps
    ''' NumScripts equal to the list count.
    ''' </summary>
    Public Class CLR_estructura_array_scripts
        Public ArrayScripts As New ArrayList
        Public NumScripts As Integer
    End Class

    ''' <summary>
    ''' The latest scan result, replaced by REDIREC_CREATE_MESSAGE and reused by Button5_Click.
    ''' </summary>
    Private ArrayScripts As New CLR_estructura_array_scripts

    ''' <summary>
    ''' Applies one found script, based on the library entry's Type. Scripts run in text order, so a
    ''' later script of the same kind overrides an earlier one; the exception is fx scripts, which
    ''' accumulate.
    ''' </summary>
    Private Sub ACTIVAR_SCRIPT(ByVal Script As CLR_resultado_busqueda_script)

        Dim CLF_script_type_analyst As New ZenteDex.Scripts.CLF_Scripts()
        Dim CLF_html_javascript As New ZenteDex.Html.Function.CLF_Html()

        Dim ScriptNormalizado As String = F_normalize_script(Script.ScriptCadena)

        ' A script with no library entry leaves Value as Nothing and is skipped without any error.
        Value = Biblioteca_scripts(ScriptNormalizado)

        Dim Path_string_javascript As String
        Dim Url_path_js As String
        Dim emoti_insert_string As String

        If Value IsNot Nothing Then


            Select Case Value.Type

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.fx_script

                    ' Each fx script adds one more JavaScript URL; the list is emptied only by
                    ' S_renove_form_and_variables.
                    Path_string_javascript = CLF_script_type_analyst.F_result_Fx_JavaScript(Value)
                    Url_path_js = CLF_html_javascript.F_create_path_URL_JavaScript(Path_string_javascript)
                    ParameterHTML.ArrayScriptsJV.Add(Url_path_js)

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.glass_wall
                    ' Duration keeps the full time, while CountDown is the copy that TimerGW_Tick
                    ' decrements.
                    GlassWall.CountDown = CLF_script_type_analyst.F_result_seconds_for_closed_Glass_Wall(Value)
                    GlassWall.HayGlassWall = True
                    GlassWall.Duration = GlassWall.CountDown
                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.fore_color_changed

                    ParameterHTML.Fore_color_text = CLF_script_type_analyst.F_Result_change_fore_color(Value)

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.back_color_changed

                    ParameterHTML.Background_color = CLF_script_type_analyst.F_change_back_color(Value)

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.emoticon


                    emoti_insert_string = CLF_script_type_analyst.F_insert_script_emoti_image(Value)
                    ' InitialPos was measured before any insertion, so it is shifted by the
                    ' characters already inserted. For example, a 5-character emoticon inserted at
                    ' 10 moves a script found at 30 to 35, which is 30 plus Emoti_previsor 5.
                    RichTextBoxShow.SelectionStart = Script.InitialPos + Emoti_previsor
                    RichTextBoxShow.SelectionLength = 0
                    RichTextBoxShow.SelectedText = emoti_insert_string

                    RichTextBoxURL.SelectedText = emoti_insert_string & vbCrLf

                    RichTextBox2.SelectedText = Script.ScriptCadena & " Initial: " & Script.InitialPos & " - Final: " & Script.FinalPos & vbCrLf
                    ' Grows by each insertion so that later emoticons land past the earlier ones;
                    ' it is reset to zero for every new message.
                    Emoti_previsor += emoti_insert_string.Length

                    My.Computer.Clipboard.Clear()


                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.size_screen

                    ' The code is compared with the enum member names as text; a code that matches
                    ' none leaves the window size unchanged.
                    Select Case Value.Code

                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.all_screen.ToString
                            Me.WindowState = FormWindowState.Maximized

                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.document_700_600.ToString
                            Me.Size = New Size(700, 600)

                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.marques_290_600.ToString
                            Me.Size = New Size(290, 600)

                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.panoramic_415_260.ToString
                            Me.Size = New Size(415, 260)


                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.panoramic_515_360.ToString
                            Me.Size = New Size(515, 360)


                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.square_330_330.ToString
                            Me.Size = New Size(330, 330)

                        Case Scripts.CLF_Scripts.Biblioteca_tipos_script.E_size_screen.square_440_440.ToString
                            Me.Size = New Size(440, 440)

                    End Select

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.protected_document

                    With Me
                        ' The save menu stays disabled until S_eliminar_mensaje_segun_script
                        ' re-enables it.
                        .GuardarToolStripMenuItem.Enabled = False
                        FrmPrincipal.S_modo_bloqueo_documento()
                        ToolStripStatusLabelProtected.Text = "El remitente ha protegido este documento."
                    End With

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.sound_script


                    ' Only recorded here; S_SHOW_FX_FORM plays it, and only the last sound script
                    ' in the text takes effect.
                    Sounds.HaySound = True
                    Sounds.ScriptSound = Value


                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.size_font



                    ' Only the HTML font size changes; the flag records that a size script was
                    ' seen.
                    Fonts.HayScript_size_font = True

                    ParameterHTML.Font_size = CLF_script_type_analyst.F_result_size_font(Value)



                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.type_font

                    Fonts.HayScript_type_font = True
                    Fonts.NameFont = CLF_script_type_analyst.F_result_name_type_font(Value)

                    ' The same font name is stored both for the form state and for the HTML page.
                    ParameterHTML.Font_family = CLF_script_type_analyst.F_result_name_type_font(Value)

                Case Scripts.CLF_Scripts.Enumeracion_acciones_tipos_script.auto_destruction_msg


                    Autodestruction.Hay_autodestruccion_msg = True
                    Autodestruction.Seconds = CLF_script_type_analyst.F_result_seconds_for_autodestruction_msg(Value)
                    ' The countdown is armed only for a positive duration; otherwise it stays at
                    ' the zero set by S_renove_form_and_variables.
                    If Autodestruction.Seconds > 0 Then
                        Autodestruction.countdown = Autodestruction.Seconds
                    End If
                    ' Editing on the main form is blocked while a self-destructing message is
                    ' shown.
                    FrmPrincipal.rTXT.Enabled = False

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs once per second. For Seconds = 3, the first three ticks show 2, 1 and 0, and the fourth
    ''' tick stops the timer and destroys the message, so destruction comes four ticks after the
    ''' start.
    ''' </summary>
    Private Sub TimerAutoD_Tick(sender As System.Object, e As System.EventArgs) Handles TimerAutoD.Tick

        If Autodestruction.countdown >= 1 Then
            Autodestruction.countdown -= 1
            ToolStripStatusLabelInfor1.Text = "Este mensaje se autodestruirá en... " & Autodestruction.countdown & " segundos."
            Me.ToolStripProgressBarAutodestruccion.Value = Autodestruction.countdown
        ElseIf Autodestruction.countdown = 0 Then
            TimerAutoD.Stop()
            S_eliminar_mensaje_segun_script()
        End If



    End Sub

    ''' <summary>
    ''' Seconds keeps the configured duration, which S_SHOW_FX_FORM and ToolStripButtonClose_Click
    ''' test, while countdown is the part left to run.
    ''' </summary>
    Private Structure Estructura_scripts_auto_destruccion_mensaje

        Public Hay_autodestruccion_msg As Boolean
        Public Seconds As Integer
        Public countdown As Integer

    End Structure
    Private Autodestruction As Estructura_scripts_auto_destruccion_mensaje

    Private Structure Estructura_sonidos_scripts_decodificados

        Public HaySound As Boolean
        Public ScriptSound As ZenteDex.Scripts.CLF_Scripts.Estructura_logica_script


    End Structure
    Private Sounds As Estructura_sonidos_scripts_decodificados

    Private Structure Estructura_scripts_tamaños_fuente

        Public HayScript_size_font As Boolean
        Public Size As Integer
        Public HayScript_type_font As Boolean
        Public NameFont As String

    End Structure
    Private Fonts As Estructura_scripts_tamaños_fuente

    ''' <summary>
    ''' Collects colors, fonts, script URLs and body lines for the page built by F_CREATE_DOCUMENT;
    ''' defaults are set before each message's scripts run.
    ''' </summary>
    Private ParameterHTML As New ZenteDex.Html.CLP_Page_configuration

#End Region ' ================================

#Region "Localizar cadenas en la cadena de resultados."
    ''' <summary>
    ''' Initial is -1 when the text is not found, and Final is then forced to 0 rather than Length -
    ''' 1.
    ''' </summary>
    Public Structure Estructura_basica_coordenadas
        Public Initial As Integer
        Public Length As Integer
        Public Final As Integer

    End Structure

    Public Structure Est_glass_wall
        Public HayGlassWall As Boolean
        Public Duration As Integer
        Public CountDown As Integer
    End Structure
    Private GlassWall As Est_glass_wall

    Public Structure Est_efectos_FX
        Public Opacity_value_count As Double
        Public Max_value_opacity As Double
    End Structure
    Private FX As Est_efectos_FX


    ''' <summary>
    ''' InitialPos is where the start tag begins and FinalPos is just past the end tag; a FinalPos
    ''' of 0 means no script was found.
    ''' </summary>
    Public Structure CLR_resultado_busqueda_script
        Public ScriptCadena As String
        Public FinalPos As Integer
        Public InitialPos As Integer
    End Structure

    ''' <summary>
    ''' RichTextBox.Find without MatchCase ignores case, and it returns -1 on a miss. For example,
    ''' "&lt;nd&gt;" found at 20 gives Initial 20, Length 4 and Final 24.
    ''' </summary>
    Private Function Localizar_posicion_cadena(ByVal Cadena As String, ByVal InitialPos As Integer) As Estructura_basica_coordenadas

        With Localizar_posicion_cadena
            .Initial = RichTextBoxShow.Find(Cadena.ToUpper, InitialPos, RichTextBoxFinds.WholeWord)
            .Length = Cadena.Length
            .Final = Cadena.Length + .Initial
            If .Initial < 0 Then
                .Final = 0
            End If
        End With

    End Function

    ''' <summary>
    ''' Searches for the end tag only after the start tag, then selects from the start tag through
    ''' the end tag inclusive. In "Hi &lt;st&gt;red&lt;nd&gt;", the start tag is at 3 (Final 7) and
    ''' the end tag at 10 (Final 14), so the script is "&lt;st&gt;red&lt;nd&gt;" with InitialPos 3
    ''' and FinalPos 14.
    ''' </summary>
    Private Function Extraer_cadena_de_script(ByVal InitialPos As Integer) As CLR_resultado_busqueda_script

        Dim Cadena_script As New CLR_resultado_busqueda_script
        With Cadena_script
            .FinalPos = 0
            .InitialPos = 0
            .ScriptCadena = ""

        End With

        Dim Ubicacion_inicial As Estructura_basica_coordenadas = Localizar_posicion_cadena(startcode.ToUpper, InitialPos)
        Dim Ubicacion_final As Estructura_basica_coordenadas = Localizar_posicion_cadena(endcode, Ubicacion_inicial.Final)

        ' As a side effect, this moves the selection in RichTextBoxShow.
        With RichTextBoxShow

            ' A start tag with no later end tag returns the empty result, which also ends
            ' Obtener_array_scripts' loop.
            If Ubicacion_inicial.Initial >= 0 And Ubicacion_final.Initial >= 0 Then
                .SelectionStart = Ubicacion_inicial.Initial
                .SelectionLength = Ubicacion_final.Final - Ubicacion_inicial.Initial
                Cadena_script.ScriptCadena = RichTextBoxShow.SelectedText
                Cadena_script.FinalPos = Ubicacion_final.Final
                Cadena_script.InitialPos = Ubicacion_inicial.Initial

            End If

        End With


        Return Cadena_script


    End Function
    ''' <summary>
    ''' Scans from position 0, starting each search where the previous script ended. It stops on a
    ''' miss or when a script ends exactly at the end of the text; the 14-character example above
    ''' ends after one script.
    ''' </summary>
    Private Function Obtener_array_scripts() As CLR_estructura_array_scripts

        Dim Array_scripts As New CLR_estructura_array_scripts
        Dim limit As Integer = 0
        Dim ScriptString As CLR_resultado_busqueda_script

        Do

            ScriptString = Extraer_cadena_de_script(limit)
            ' A found script always has a FinalPos of at least 8, because it spans both
            ' 4-character tags, so 0 reliably marks a miss.
            If ScriptString.FinalPos > 0 Then

                Array_scripts.ArrayScripts.Add(ScriptString)
                Array_scripts.NumScripts += 1
                limit = ScriptString.FinalPos

            End If

        Loop Until ScriptString.FinalPos <= 0 Or ScriptString.FinalPos >= RichTextBoxShow.Text.Length

        Return Array_scripts
    End Function

    ''' <summary>
    ''' Drops the leading and trailing tag by length and then removes every whitespace character, so
    ''' "&lt;st&gt; red &lt;nd&gt;" becomes "red". The input is always at least eight characters
    ''' long, because Extraer_cadena_de_script returns both tags.
    ''' </summary>
    Private Function F_normalize_script(ByVal script_string As String) As String

        Dim Cadena_normalizada As String = script_string.Remove(0, startcode.Length)
        Cadena_normalizada = Cadena_normalizada.Remove(Cadena_normalizada.Length - endcode.Length, endcode.Length)
        Dim Salida_string As String = ""
        Dim CadenaChar As Char

        For i As Integer = 0 To Cadena_normalizada.Length - 1
            CadenaChar = Cadena_normalizada.Substring(i, 1)
            If Char.IsWhiteSpace(CadenaChar) Then
            Else
                Salida_string = Salida_string & CadenaChar.ToString

            End If
        Next

        ' An empty tag pair such as "<st><nd>" is given the lookup key "not-script" instead of an
        ' empty key.
        If Salida_string.Length <= 0 Then
            Salida_string = "not-script"
        End If

        Return Salida_string
    End Function
#End Region '' ===============================

#Region "Variables globales script acciones."

    ''' <summary>
    ''' Shared by the timed and the on-close destruction paths. It wipes the text on this form and
    ''' the main form, blanks the browser, and restores saving and editing.
    ''' </summary>
    Private Sub S_eliminar_mensaje_segun_script()
        With Me
            .ToolStripStatusLabelInfor1.Text = "¡El mensaje ha sido destruido!"
            .ToolStripStatusLabelProtected.Text = ""
            .GuardarToolStripMenuItem.Enabled = True
            FrmPrincipal.GuardarToolStripMenuItem.Enabled = True
            FrmPrincipal.rTXT.Enabled = True
            Me.ToolStripProgressBarAutodestruccion.Visible = False
            FrmPrincipal.rTXT.Clear()
            Me.RichTextBoxShow.BackColor = Color.Gray
            Me.RichTextBoxShow.ForeColor = Color.Black
            Me.RichTextBoxShow.Font = New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Point)
            Me.RichTextBoxShow.Clear()
            Me.RichTextBoxShow.Text = "¡Borrado!"

            Me.WebBrowser1.DocumentText = ""
            ' Undoes the lock applied by S_modo_bloqueo_documento in the self-destruct and
            ' protected paths.
            FrmPrincipal.S_modo_desbloqueo_documento()
        End With


    End Sub

#End Region '' ==================================

#Region "Sonidos script."

    Public Sub S_play_sound_script(ByVal Value As ZenteDex.Scripts.CLF_Scripts.Estructura_logica_script)

        Try
            ' The sound file is looked up by the script's Code in the audio_script folder next to
            ' the application.
            Dim Path_sound As String = My.Application.Info.DirectoryPath & "\audio_script\" & Value.Code & ".wav"

            ' Background mode returns immediately; any exception, such as a missing file, is
            ' swallowed so that the message still shows.
            My.Computer.Audio.Play(Path_sound, AudioPlayMode.Background)

        Catch

        End Try
    End Sub
#End Region ' =============

#Region "Borrar cadenas de scripts."

    '' El resultado consiste en la cadena resultante tras borrados de subcadenas script
    Private Function S_borrar_cadenas_script(ByVal Array As CLR_estructura_array_scripts) As String
        ' For each script, Find selects the first match of its text from the start of the box, so
        ' removing scripts in order consumes the occurrences in order. Each removal is logged to
        ' RichTextBox2.
        Me.RichTextBox2.Clear()
        For i As Integer = 0 To Array.ArrayScripts.Count - 1
            Dim Cadena_script As CLR_resultado_busqueda_script = Array.ArrayScripts.Item(i)


            RichTextBoxShow.Select(RichTextBoxShow.Find(Cadena_script.ScriptCadena), Cadena_script.ScriptCadena.Length)
            RichTextBox2.SelectedText = "Localizada para borrado: " & RichTextBoxShow.SelectedText & vbCrLf
            RichTextBoxShow.SelectedText = ""

        Next

        Return RichTextBoxShow.Text
    End Function

#End Region '' =========================

#Region "Recomponer Form y variables"

    ''' <summary>
    ''' Returns every per-message flag, counter, size and the emoticon offset to its starting value.
    ''' This way nothing from the previous message affects the next scan or the timers.
    ''' </summary>
    Private Sub S_renove_form_and_variables()

        Me.RichTextBoxShow.ForeColor = Color.Black
        Me.RichTextBoxShow.BackColor = Color.White
        Me.RichTextBoxShow.Font = New Font("Arial", 9, FontStyle.Regular, GraphicsUnit.Point)
        ParameterHTML.ArrayScriptsJV.Clear()
        Autodestruction.countdown = 0
        Autodestruction.Hay_autodestruccion_msg = False
        Autodestruction.Seconds = 0
        Fonts.HayScript_size_font = False
        Fonts.HayScript_type_font = False
        Fonts.NameFont = ""
        Fonts.Size = 0
        GlassWall.CountDown = 0
        GlassWall.Duration = 0
        GlassWall.HayGlassWall = False
        Sounds.HaySound = False
        Sounds.ScriptSound = Nothing
        Emoti_previsor = 0


        With Me

            .ToolStripStatusLabelInfor1.Text = ""
            .ToolStripStatusLabelProtected.Text = ""
            .ToolStripProgressBarAutodestruccion.Value = 0
            .ToolStripProgressBarAutodestruccion.Visible = False
            ' Restores the 600 by 400 normal window that size_screen scripts may have changed.
            .Size = New Size(600, 400)
            .WindowState = FormWindowState.Normal
            .StartPosition = FormStartPosition.CenterScreen


        End With


    End Sub
#End Region '' ===============================

#Region "Crear resultado"

    ''' <summary>
    ''' Returns True once document.html is written and navigation has started, and False if the
    ''' write or navigation throws. The text box is writable during processing so that emoticons can
    ''' be inserted and tags removed, and it is read-only again on both return paths.
    ''' </summary>
    Public Function REDIREC_CREATE_MESSAGE(ByVal Texto As String) As Boolean
        Me.RichTextBoxShow.ReadOnly = False
        ' The countdown of a message closed before its end does not reach this one.
        Me.TimerAutoD.Stop()
        S_renove_form_and_variables()
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.CenterScreen
        Dim CLF_stringresult_html As New ZenteDex.Html.Function.CLF_Html
        '' Llevamos a cabo la limpieza y la obtención del array
        Me.RichTextBoxResult.Clear()
        Me.RichTextBoxNormalice.Clear()
        Dim array_para_obtenido As CLR_estructura_array_scripts
        ' The scan searches RichTextBoxShow, so the text must be loaded before
        ' Obtener_array_scripts runs.
        Me.RichTextBoxShow.Text = Texto
        array_para_obtenido = Obtener_array_scripts()
        ArrayScripts = array_para_obtenido

        Dim Back_ground_page As New ZenteDex.Html.CSS.HTML_back_ground_page
        Dim font_family As New ZenteDex.Html.CSS.HTML_Font_family
        Dim fore_color_text As New ZenteDex.Html.CSS.HTML_fore_color_tex
        Dim font_size As New ZenteDex.Html.CSS.HTML_font_size

        ' Defaults are set after the scan but before the scripts are applied, so color and font
        ' scripts can override them.
        With ParameterHTML
            .Background_color = Back_ground_page.White
            .Fore_color_text = fore_color_text.forecolorblack
            .Font_family = font_family.Arial_base
            .Font_size = font_size.FS_12
        End With


        ' Setting the same text again keeps the scanned positions valid for the emoticon
        ' insertions.
        Me.RichTextBoxShow.Text = Texto

        Me.RichTextBoxResult.Text = Texto

        For i As Integer = 0 To ArrayScripts.ArrayScripts.Count - 1
            Dim Cadena_script As CLR_resultado_busqueda_script = ArrayScripts.ArrayScripts.Item(i)
            ' Each script string is inserted at the result box's current caret, as a list next to
            ' the raw text.
            Me.RichTextBoxResult.SelectedText = Cadena_script.ScriptCadena & vbCrLf

            ACTIVAR_SCRIPT(Cadena_script)

        Next

        ' Only when the box is checked are the tags removed from RichTextBoxShow; otherwise they
        ' stay in the page body.
        If Me.CheckBoxLNormalizarTexto.CheckState = CheckState.Checked Then
            Me.RichTextBoxResult.Text = S_borrar_cadenas_script(array_para_obtenido)
        End If
        ' The body is captured after emoticon insertion and optional tag removal, so the page
        ' shows both.
        ParameterHTML.ArrayTexBody = Me.RichTextBoxShow.Lines

        Dim strhtml As String = CLF_stringresult_html.F_CREATE_DOCUMENT(ParameterHTML)
        Me.RichTextBoxNormalice.Text = strhtml
        ' The page is written as UTF-8 to javascript\document.html under the application folder,
        ' replacing the previous message's file.
        Dim absPath As String = My.Application.Info.DirectoryPath
        absPath = Path.Combine(absPath, "javascript")
        Me.OpenFileDialog1.InitialDirectory = absPath
        absPath = Path.Combine(absPath, "document.html")

        Try
            IO.File.WriteAllText(absPath, Me.RichTextBoxNormalice.Text, System.Text.Encoding.UTF8)
            Me.WebBrowser1.Navigate(absPath)
        Catch
            Me.RichTextBoxShow.ReadOnly = True
            Return False
        End Try

        Me.RichTextBoxShow.ReadOnly = True
        Return True

    End Function
#End Region ' =========

#Region "Inicio y carga del Form."

    ''' <summary>
    ''' A user close is cancelled and turned into a hide, so the same form instance is reused for
    ''' the next message; other close reasons still close it.
    ''' </summary>
    Private Sub FrmShow_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)

        If Sounds.HaySound Then
            My.Computer.Audio.Stop()
        End If
        ' Runs the on-close destruction check and the state reset before the form is hidden.
        ToolStripButtonClose_Click(sender, e)
    End Sub

    Private Sub FrmShow_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

#End Region

#Region "Evento FX form."

    ''' <summary>
    ''' A diagnostic that searches from position 25 and writes the found coordinates to
    ''' RichTextBoxResult.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Cadena As String = "<start> "
        Dim Estado As Estructura_basica_coordenadas = Localizar_posicion_cadena(Cadena.ToUpper, 25)

        RichTextBoxResult.SelectedText = Cadena & "localizada en pos: " & Estado.Initial & vbCrLf
        RichTextBoxResult.SelectedText = "Longitud: " & Estado.Length & vbCrLf
        RichTextBoxResult.SelectedText = "Término de la cadena, en pos: " & Estado.Final & vbCrLf

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Mirrors one step of Obtener_array_scripts, with the second search starting where the
        ' first script ended.
        Dim Cadena_1 As CLR_resultado_busqueda_script = Extraer_cadena_de_script(0)
        Dim Cadena_2 As CLR_resultado_busqueda_script = Extraer_cadena_de_script(Cadena_1.FinalPos)

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        With Me.RichTextBoxShow

            .Clear()
            .ForeColor = Color.Black
            .SelectedText = ""


        End With

    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Removes the tags of the last scanned message from the displayed text.
        S_borrar_cadenas_script(ArrayScripts)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        ' Replaces the clipboard content with the picture and pastes it at the caret in
        ' RichTextBoxShow.
        My.Computer.Clipboard.SetImage(Me.PictureBoxImage.Image)

        If My.Computer.Clipboard.ContainsImage Then
            Me.RichTextBoxShow.Paste()

        End If


    End Sub

    Private Sub RichTextBoxShow_BackColorChanged(sender As System.Object, e As System.EventArgs) Handles RichTextBoxShow.BackColorChanged

    End Sub

    Private Sub RichTextBoxShow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBoxShow.Click
        ' Shows the caret index so it can be compared with the InitialPos values logged in
        ' RichTextBox2.
        LabelPosition.Text = RichTextBoxShow.SelectionStart.ToString

    End Sub

    Private Sub RichTextBoxShow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBoxShow.TextChanged


    End Sub

    ''' <summary>
    ''' The characters inserted by emoticon scripts so far in the current message, used to shift
    ''' later insertion points.
    ''' </summary>
    Dim Emoti_previsor As Integer

    ''' <summary>
    ''' Hides the form and stops any script sound that is still playing.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        With Me
            .Hide()
            If Sounds.HaySound Then

                My.Computer.Audio.Stop()

            End If
        End With


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RichTextBoxShow.Clear()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        RichTextBoxResult.Clear()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        RichTextBox2.Clear()
    End Sub

    Private Sub GuardarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripMenuItem.Click
        With Me
            .SaveFileDialog1.Filter = "HTML files (*.html)|*.html"
            .SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .SaveFileDialog1.Title = "ZenteDex Messenger 1.0 - Guardar documento "
            .SaveFileDialog1.FileName = ""
            .SaveFileDialog1.ShowDialog()
            Try
                ' What is saved is the browser's current HTML markup, not the RichTextBoxShow
                ' text, and PlainText writes it unchanged.
                Me.RichTextBoxNormalice.Text = Me.WebBrowser1.DocumentText
                RichTextBoxNormalice.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.PlainText)

            Catch ex As Exception
                ' A cancelled dialog leaves FileName empty and stays silent.
                If SaveFileDialog1.FileName.Length > 0 Then
                    MsgBox("No ha sido posible guardar este documento.", MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
                End If
            End Try
        End With


    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' A self-destruct script with no positive duration destroys the message here, on close. The
    ''' state is then reset and the form hidden rather than closed.
    ''' </summary>
    Private Sub ToolStripButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Autodestruction.Hay_autodestruccion_msg And Autodestruction.Seconds <= 0 Then
            S_eliminar_mensaje_segun_script()
        End If
        S_renove_form_and_variables()
        Me.Hide()

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Minimizes the form without resetting any message state.
        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub SalirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalirToolStripMenuItem.Click
        ' Close passes through FrmShow_FormClosing, which hides the form instead of disposing it
        ' when the close counts as a user close.
        Me.Close()
    End Sub

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds a fixed dark-slate, Comic Sans, yellow-text page whose body is the generated HTML
    ''' source in RichTextBoxNormalice. It shows the page directly through DocumentText and copies
    ''' the browser's text into RichTextBoxShow.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click

        Dim html_paramater As New ZenteDex.Html.CLP_Page_configuration
        Dim Back_ground_page As New ZenteDex.Html.CSS.HTML_back_ground_page
        Dim font_family As New ZenteDex.Html.CSS.HTML_Font_family
        Dim fore_color_text As New ZenteDex.Html.CSS.HTML_fore_color_tex

        With html_paramater
            .Background_color = Back_ground_page.DarkSlateGray
            .Font_family = font_family.ComicSans_base
            .Fore_color_text = fore_color_text.forecoloryellow
            .ArrayTexBody = Me.RichTextBoxNormalice.Lines
        End With

        Dim Clf_html As New ZenteDex.Html.Function.CLF_Html

        Dim StringHtmlPageConf As String
        StringHtmlPageConf = Clf_html.F_CREATE_DOCUMENT(html_paramater)

        Me.WebBrowser1.DocumentText = StringHtmlPageConf

        Me.RichTextBoxShow.Text = Me.WebBrowser1.DocumentText


    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
        Me.RichTextBoxNormalice.Text = Me.WebBrowser1.DocumentText
    End Sub

    Private Sub ToolStripDropDownButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripDropDownButton1.Click


    End Sub

    ''' <summary>
    ''' Follows the same pattern as TimerAutoD_Tick. With CountDown 2, the first two ticks show 1
    ''' and 0, and the third tick closes FrmMurallaCrystal.
    ''' </summary>
    Private Sub TimerGW_Tick(sender As System.Object, e As System.EventArgs) Handles TimerGW.Tick

        Dim CuentaAtras As Integer = GlassWall.CountDown

        If CuentaAtras >= 1 Then
            GlassWall.CountDown -= 1
        ElseIf CuentaAtras <= 0 Then
            GlassWall.CountDown = 0
            TimerGW.Stop()
            FrmMurallaCrystal.Close()
        End If
        ' The label is updated on every tick, including the closing tick, which shows 0.
        FrmMurallaCrystal.LabelCountDown.Text = "Tiempo hasta cierre del muro de cristal: " & GlassWall.CountDown & " /segundos"

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles StatusStrip1.ItemClicked

    End Sub

    Private Sub RichTextBoxNormalice_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBoxNormalice.TextChanged

    End Sub

    Private Sub WebBrowser1_DocumentCompleted_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

    End Sub
#End Region '' ======================

End Class
