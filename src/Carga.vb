Imports ZenteDex.Functions.FrmOptions
Imports ZenteDex.Email.Functions
Imports ZenteDex.Scripts
''' <summary>
''' Sets up the application's forms at startup, run once through REDIREC_STRUCTURE_FORMS. That
''' method first runs the date check and ends the whole process when it fails. It then loads the
''' access key from a binary file into P_CLAVE_ACCESO. It must do so before FrmOptions_config, which
''' reads that key to fill the password controls. Most loading steps sit in their own empty Try, so
''' a failure leaves that form at its defaults and startup carries on. The sequence ends with
''' s_modo_release, which sets titles and the splash timer. Depending on the connectivity flag, it
''' then either shows the internet-control form or starts the publicity download.
''' </summary>
Module Carga
    ''' <summary>
    ''' Backing field for P_CLAVE_ACCESO. It starts as a fresh instance and is replaced by whatever
    ''' f_clave_de_contraseña returns during startup.
    ''' </summary>
    Private acces_clave As New Structures.Clave.CL_LANVALIO_ClaveAcceso
    Public Property P_CLAVE_ACCESO() As Structures.Clave.CL_LANVALIO_ClaveAcceso
        Get
            Return acces_clave
        End Get
        Set(ByVal Value As Structures.Clave.CL_LANVALIO_ClaveAcceso)
            acces_clave = Value
        End Set
    End Property

    Public Sub REDIREC_STRUCTURE_FORMS(ByVal Internet_is_on As Boolean)
        ' The check runs before anything else. `End` stops the process immediately, before any
        ' form is shown, whenever the check returns False.
        Dim date_ok As Boolean = f_control_date()
        If date_ok = False Then End
        Try
            With P_CLAVE_ACCESO
                .ISProtected = False
                .ClaveiD = ""
            End With
            ' f_clave_de_contraseña catches its own errors and returns an unprotected key with an
            ' empty id when the file is missing or unreadable, so this assignment still gives a
            ' usable value.
            P_CLAVE_ACCESO = f_clave_de_contraseña()
        Catch g As Exception
        End Try
        Try
            ' Must come after the key is loaded, because it reads P_CLAVE_ACCESO to decide how to
            ' fill the password checkbox and text box.
            FrmOptions_config()
        Catch g As Exception
        End Try
        With FrmPrincipal
            .CONFIGURAR_FORM()
            Try
                ' If loading the contacts library fails, the error is swallowed and the main form
                ' stays configured but with no contacts loaded.
                .S_Deserializar_biblioteca_de_contactos()
            Catch h As Exception
            End Try
        End With
        Try
            F_config_FrmShow()
        Catch ex As Exception
        End Try
        With FrmShow
        End With
        Try
            S_FrmPasswordPerfil()
        Catch ex As Exception
        End Try
        ' These last two calls are not wrapped in Try, so an exception here propagates to whoever
        ' started the startup sequence.
        MTex.REDIREC_CONFIG_TEX()
        s_modo_release(Internet_is_on)
    End Sub


    ''' <summary>
    ''' Reads the key from "xtc.bin" in the application directory with BinaryFormatter. The
    ''' unprotected, empty-id defaults set below are returned whenever the file cannot be opened or
    ''' deserialized.
    ''' </summary>
    Public Function f_clave_de_contraseña() As Structures.Clave.CL_LANVALIO_ClaveAcceso
        Dim ClaveAcceso As New Structures.Clave.CL_LANVALIO_ClaveAcceso
        Dim RutaCompleta As String = My.Application.Info.DirectoryPath
        Dim serializador As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        With ClaveAcceso
            .ClaveiD = ""
            .ISProtected = False
        End With
        Try
            RutaCompleta = IO.Path.Combine(RutaCompleta, "xtc.bin")
        Catch ex As Exception
        End Try
        Dim file As IO.FileStream
        Try
            ' If the open fails, file stays Nothing; the Deserialize call below then throws, that
            ' is caught, and the defaults remain.
            file = IO.File.Open(RutaCompleta, IO.FileMode.Open)
        Catch ex As Exception
        End Try

        Try
            ClaveAcceso = CType(serializador.Deserialize(file), Structures.Clave.CL_LANVALIO_ClaveAcceso)
        Catch ex As Exception
        End Try
        ' Closed only when the open succeeded, so a missing file does not cause a second exception
        ' here.
        If file IsNot Nothing Then
            file.Close()
        End If
        Return ClaveAcceso
    End Function

    Public Sub s_show_forms()
        With FrmPrincipal
            .StartPosition = FormStartPosition.CenterScreen
            .Show()
        End With
    End Sub

    Private Sub S_FrmPasswordPerfil()
        With FrmPasswordPerfil
            .F_deserializar_biblioteca()
        End With
    End Sub

    ''' <summary>
    ''' Renames every file in each subfolder of "gifs" to the folder name plus a 1-based counter
    ''' plus ".gif". For example, the third file in folder "smile" becomes "smile3.gif". A failed
    ''' rename, such as when the target name already exists, sets validate and moves on to the next
    ''' file.
    ''' </summary>
    Private Sub S_modificar_nombres_archivos_gif()
        Dim MyListaDirectorios As New ArrayList
        Dim validate As Boolean
        Dim contador_archivos As Integer
        Dim nomb As String
        Dim Directorio_principal As String = My.Application.Info.DirectoryPath
        Directorio_principal = IO.Path.Combine(Directorio_principal, "gifs")
        For Each nomb In My.Computer.FileSystem.GetDirectories(Directorio_principal)
            MyListaDirectorios.Add(nomb)
            For Each archivo As String In My.Computer.FileSystem.GetFiles(nomb)
                contador_archivos += 1
                Try
                    My.Computer.FileSystem.RenameFile(archivo, _
                My.Computer.FileSystem.GetName(nomb) & contador_archivos.ToString _
                       & ".gif")
                Catch ex As Exception
                    validate = True
                End Try

            Next
            ' Reset per folder, so numbering restarts at 1 in each subfolder.
            contador_archivos = 0
        Next
    End Sub

    ''' <summary>
    ''' Lower-cases the name of each file directly inside "audio_script"; RenameFile takes only the
    ''' new name, not a path. Exceptions are not caught, so a failed rename stops the loop and
    ''' propagates.
    ''' </summary>
    Private Sub S_modificar_nombres_archivos_sound_script()
        Dim MyListaDirectorios As New ArrayList
        Dim contador_archivos As Integer
        Dim Directorio_principal As String = My.Application.Info.DirectoryPath
        Directorio_principal = IO.Path.Combine(Directorio_principal, "audio_script")
        For Each archivo As String In My.Computer.FileSystem.GetFiles(Directorio_principal)
            contador_archivos += 1
            If My.Computer.FileSystem.FileExists(archivo) Then
                My.Computer.FileSystem.RenameFile(archivo, My.Computer.FileSystem.GetName(archivo).ToLower)
            End If
        Next
    End Sub

    Private Sub FrmOptions_config()
        Dim res As Boolean
        Dim FrmOptionsFunc As New CLF_FrmOptions
        Dim Data As Structures.Email.CL_LANVALIO_Mail_config_client
        With FrmOptions
            ' In both branches the text box is disabled. When protected, it shows the stored key
            ' in upper case.
            If P_CLAVE_ACCESO.ISProtected = True Then
                .CheckBoxPasswordApplication.CheckState = CheckState.Checked
                .TextBoxPasswordApplication.Text = P_CLAVE_ACCESO.ClaveiD.ToUpper
                .TextBoxPasswordApplication.Enabled = False
            Else
                .CheckBoxPasswordApplication.CheckState = CheckState.Unchecked
                .TextBoxPasswordApplication.Enabled = False
            End If
            .FormTex.REDIREC_CONFIG_TEX_CONTROLS()
            .REDIREC_CREATE_TAB_PAGE_AUDIO()
            ' IsDefined decides the layout. When False, placeholder values are shown and saving is
            ' enabled. When True, the stored signature is shown and the save button is disabled.
            Data = FrmOptionsFunc.F_deserializar_configuracion_mail_config_()
            res = Data.IsDefined
            Select Case res
                Case False
                    .TextBoxEmailUser.Text = "ejemplo@hotmail.com"
                    .TextBoxNameUserMail.Text = "nombre"
                    .ButtonSaveConfigUserMail.Enabled = True
                    .TextBoxNameUserMail.Focus()
                    .LabelInforEmailUserOk.Text = "Estado: No han sido dados valores de firma"
                Case True
                    .TextBoxEmailUser.Text = Data.MyMail_direction
                    .TextBoxNameUserMail.Text = Data.MyName
                    .ButtonSaveConfigUserMail.Enabled = False
                    .LabelInforEmailUserOk.Text = "Estado: Los valores de firma de correo han sido dados."
            End Select
            .WindowState = FormWindowState.Normal
        End With
    End Sub

    Private Sub F_config_FrmShow()
        Dim Funciones_Scripts As New CLF_Scripts
        With FrmShow
            .Biblioteca_scripts = Funciones_Scripts.REDIREC_CREATE_BIBLIO_SCRIPTS()
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds today from year, month and day to drop the time, then compares it with a fixed
    ''' cutoff. Compare is negative only when today is strictly earlier, giving True. On or after
    ''' the cutoff the Boolean keeps its default False, and REDIREC_STRUCTURE_FORMS ends the
    ''' program.
    ''' </summary>
    Public Function f_control_date() As Boolean
        Dim date_0 As New Date(2010, 11, 1)
        Dim Resultado As Integer
        Dim Resultado_state As Boolean
        Dim Fecha As Date
        Fecha = New Date(Now.Year, Now.Month, Now.Day)
        Resultado = DateTime.Compare(Fecha, date_0)
        If Resultado < 0 Then
            Resultado_state = True
        End If
        If Resultado >= 0 Then

        End If
        Return Resultado_state
    End Function

    Public Sub s_motor_publicitario_On()
        FrmPublicityControl.TimerUpdate.Start()
    End Sub

    ''' <summary>
    ''' Counterpart of s_modo_release. It cuts the splash timer to 1 ms, shows the hidden checkbox
    ''' and private menu, and marks the main window with a development title and colour.
    ''' </summary>
    Private Sub s_modo_desarrollo()
        With FrmSplash
            .Timer1.Interval = 1
        End With
        With FrmOptions
            .CheckBox1.Visible = True
        End With
        With FrmPrincipal
            .Text = "Modo desarrollo"
            .rTXT.BackColor = Color.Coral
            .ToolStripDropDownButtonPrivate.Visible = True
        End With
    End Sub

    Private Sub s_modo_release(ByVal internet_is_on As Boolean)
        With FrmPrincipal
            .Text = "ZenteDex Messenger 1.0"
            .rTXT.BackColor = Color.WhiteSmoke
            .ToolStripDropDownButtonPrivate.Visible = False
        End With
        With FrmSplash
            ' One second per splash timer tick in release mode, against 1 ms in development mode.
            .Timer1.Interval = 1000
        End With
        With FrmHelp
            .s_navigate_home_page()
        End With
        ' Offline starts show FrmInternet_control; only online starts ask the main form to
        ' download the publicity file.
        If internet_is_on = False Then
            With FrmInternet_control
                .Show()
            End With
        ElseIf internet_is_on = True Then
            FrmPrincipal.F_GET_file_download_urlpublicity()
        End If
        With FrmOptions
            .CheckBox1.Visible = False
        End With
    End Sub
End Module
