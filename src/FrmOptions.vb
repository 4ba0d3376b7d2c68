Imports ZenteDex.Functions.FrmOptions
Imports ZenteDex.Structures.Audio

''' <summary>
''' Options window: mail signature (mailuser.bin), application access key (xtc.bin) and system
''' sounds (audio.bin). Carga.FrmOptions_config sets its start state.
''' </summary>
Public Class FrmOptions

    ''' <summary>
    ''' Read by CLF_FrmOptions.F_reproducir_audio_sistema and FrmPrincipal through My.Forms.
    ''' </summary>
    Public CONFIG_OPTIONS As New Structures.FrmOption.CLR_Config_Options
    ''' <summary>
    ''' Built with this form, so the caption helper always edits this instance's controls.
    ''' </summary>
    Public FormTex As New Tex_FrmOptions(Me)
    Private FOpt As New CLF_FrmOptions

    ''' <summary>
    ''' Spanish captions of the options controls, as MTex does for FrmPrincipal.
    ''' </summary>
    Public Class Tex_FrmOptions
        Private ReadOnly Formulario As FrmOptions

        Public Sub New(ByVal Formulario As FrmOptions)
            Me.Formulario = Formulario
        End Sub

        ''' <summary>
        ''' Only Text properties are assigned, so calling this again just writes the same captions.
        ''' </summary>
        Public Sub REDIREC_CONFIG_TEX_CONTROLS()
            With Formulario
                .Text = "Opciones generales - ZenteDex Messenger 1.0"
                .TabPageMail.Text = "Firma de correo"
                .TabPageClave.Text = "Clave de acceso"
                .TabPageAudio.Text = "Sonidos"
                .LabelNameUserMail.Text = "Nombre:"
                .LabelEmailUser.Text = "Correo electrónico:"
                .ButtonSaveConfigUserMail.Text = "Guardar"
                .CheckBoxPasswordApplication.Text = "Proteger ZenteDex Messenger con clave de acceso"
                .ButtonSavePasswordApplication.Text = "Guardar"
                .LabelSoundCodify.Text = "Codificación completada:"
                .LabelSoundDecodify.Text = "Decodificación completada:"
                .LabelSoundMail.Text = "Mensaje enviado:"
                .CheckBoxNoSounds.Text = "Sin sonidos"
                .ButtonSaveAudio.Text = "Guardar"
                .ButtonClose.Text = "Cerrar"
            End With
        End Sub
    End Class

    ''' <summary>
    ''' Loads audio.bin into CONFIG_OPTIONS.SoundSystem and fills the sounds page with the
    ''' Type_sound values. Without audio.bin the defaults (no sound chosen) stay.
    ''' </summary>
    Public Sub REDIREC_CREATE_TAB_PAGE_AUDIO()
        ' The empty Catch swallows any read failure, whether the file is missing or damaged, and
        ' SoundSystem then keeps whatever value it already held.
        Try
            CONFIG_OPTIONS.SoundSystem = FOpt.F_deserializar_configuracion_audio()
        Catch
        End Try
        With CONFIG_OPTIONS.SoundSystem
            ' The decoding combo maps to SoundPath_Encoding_complette and the mail combo to
            ' SoundPath_X. ButtonSaveAudio_Click writes back the same pairs, so the two places
            ' must change together.
            S_llenar_combo_sonidos(ComboBoxSoundCodify, .SoundPath_Codify_complette)
            S_llenar_combo_sonidos(ComboBoxSoundDecodify, .SoundPath_Encoding_complette)
            S_llenar_combo_sonidos(ComboBoxSoundMail, .SoundPath_X)
            CheckBoxNoSounds.Checked = .No_Sounds
        End With
    End Sub

    Private Sub S_llenar_combo_sonidos(ByVal Combo As ComboBox, ByVal Valor As CL_LANVALIO_Sounds_system.Type_sound)
        ' Clearing first keeps repeated calls from adding every enum value twice.
        Combo.Items.Clear()
        For Each Sonido As CL_LANVALIO_Sounds_system.Type_sound In [Enum].GetValues(GetType(CL_LANVALIO_Sounds_system.Type_sound))
            Combo.Items.Add(Sonido)
        Next
        ' The boxed enum is matched by value. A stored number that is not a defined Type_sound
        ' leaves the combo with no selection.
        Combo.SelectedItem = Valor
    End Sub

    Private Function F_sonido_elegido(ByVal Combo As ComboBox) As CL_LANVALIO_Sounds_system.Type_sound
        ' With no selection the enum value 0 is returned, so saving never fails on an empty combo.
        If Combo.SelectedItem Is Nothing Then Return 0
        Return CType(Combo.SelectedItem, CL_LANVALIO_Sounds_system.Type_sound)
    End Function

    ''' <summary>
    ''' A new object is filled from the controls. CONFIG_OPTIONS is replaced only after audio.bin
    ''' was written, so memory and file stay in step when the write fails.
    ''' </summary>
    Private Sub ButtonSaveAudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveAudio.Click
        Dim Audio As New CL_LANVALIO_Sounds_system
        With Audio
            .SoundPath_Codify_complette = F_sonido_elegido(ComboBoxSoundCodify)
            .SoundPath_Encoding_complette = F_sonido_elegido(ComboBoxSoundDecodify)
            .SoundPath_X = F_sonido_elegido(ComboBoxSoundMail)
            .No_Sounds = CheckBoxNoSounds.Checked
        End With
        If FOpt.F_serializar_configuracion_audio(Audio) Then
            CONFIG_OPTIONS.SoundSystem = Audio
        End If
    End Sub

    Private Sub ButtonSaveConfigUserMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveConfigUserMail.Click
        Dim Data As New Structures.Email.CL_LANVALIO_Mail_config_client
        With Data
            .MyName = TextBoxNameUserMail.Text
            .MyMail_direction = TextBoxEmailUser.Text
            ' IsDefined is set even when both text boxes are empty.
            .IsDefined = True
        End With
        If FOpt.F_serializar_configuracion_mail_user(Data) Then
            ' The button stays disabled until either text box changes again, which re-enables it
            ' through TextBoxUserMail_TextChanged.
            ButtonSaveConfigUserMail.Enabled = False
            LabelInforEmailUserOk.Text = "Estado: Los valores de firma de correo han sido dados."
        End If
    End Sub

    ''' <summary>
    ''' One handler serves both signature boxes.
    ''' </summary>
    Private Sub TextBoxUserMail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNameUserMail.TextChanged, TextBoxEmailUser.TextChanged
        ButtonSaveConfigUserMail.Enabled = True
    End Sub

    Private Sub CheckBoxPasswordApplication_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPasswordApplication.CheckedChanged
        ' The key box is editable only while protection is checked, and it takes focus so the key
        ' can be typed at once.
        TextBoxPasswordApplication.Enabled = CheckBoxPasswordApplication.Checked
        If TextBoxPasswordApplication.Enabled Then TextBoxPasswordApplication.Focus()
    End Sub

    ''' <summary>
    ''' Writes xtc.bin; the next start asks for this key (FrmSplash, FrmClaveAcceso).
    ''' </summary>
    Private Sub ButtonSavePasswordApplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSavePasswordApplication.Click
        Dim Clave As New Structures.Clave.CL_LANVALIO_ClaveAcceso
        With Clave
            .ISProtected = CheckBoxPasswordApplication.Checked
            ' With protection off, any typed key is dropped instead of being saved.
            .ClaveiD = If(.ISProtected, TextBoxPasswordApplication.Text, "")
        End With
        ' The in-memory key in Carga changes only when xtc.bin was written. Afterwards the box is
        ' locked until the check box is toggled again.
        If FOpt.f_serializar_configuracion_clave_aplicacion(Clave) Then
            Carga.P_CLAVE_ACCESO = Clave
            TextBoxPasswordApplication.Enabled = False
        End If
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        ' Hiding keeps the default instance and the values already loaded into its controls.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Hides instead of closing when the user closes it, so the default instance and CONFIG_OPTIONS live on.
    ''' </summary>
    Private Sub FrmOptions_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user is cancelled. Other reasons, such as Windows shutting
        ' down or the application exiting, still close the form.
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub
End Class
