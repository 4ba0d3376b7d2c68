Imports ZenteDex.Functions.FrmOptions
Imports ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound

Public Class OpcionesTests

    ''' <summary>
    ''' Starts the program and opens the options form through the main window's general-options menu
    ''' item. Each test therefore reaches the form by the same path a user would take.
    ''' </summary>
    Private Function AbrirOpciones() As ZenteDex.FrmOptions
        Arrancar()
        ZenteDex.My.Forms.FrmPrincipal.OpcionesGeneralesToolStripMenuItem.PerformClick()
        Return ZenteDex.My.Forms.FrmOptions
    End Function

    <Fact>
    Public Sub La_firma_de_correo_se_guarda_y_sigue_definida_al_arrancar()
        ' This block saves the signature with the form's button and then reads it back with a new
        ' CLF_FrmOptions deserializer. That shows the values reached storage, not only the text
        ' boxes.
        EnHilo(Sub()
                   With AbrirOpciones()
                       Assert.True(.Visible)
                       .TextBoxNameUserMail.Text = "Ana"
                       .TextBoxEmailUser.Text = "ana@example.com"
                       .ButtonSaveConfigUserMail.PerformClick()
                   End With
                   Dim Data = New CLF_FrmOptions().F_deserializar_configuracion_mail_config_()
                   Assert.True(Data.IsDefined)
                   Assert.Equal("Ana", Data.MyName)
                   Assert.Equal("ana@example.com", Data.MyMail_direction)
               End Sub)
        ' This block starts the program again with Conservar:=True. It expects the saved name, a
        ' disabled save button and the status text, so it depends on the configuration written by
        ' the first block still being present.
        EnHilo(Sub()
                   Arrancar()
                   With ZenteDex.My.Forms.FrmOptions
                       Assert.Equal("Ana", .TextBoxNameUserMail.Text)
                       Assert.False(.ButtonSaveConfigUserMail.Enabled)
                       Assert.Equal("Estado: Los valores de firma de correo han sido dados.", .LabelInforEmailUserOk.Text)
                   End With
               End Sub, Conservar:=True)
    End Sub

    <Fact>
    Public Sub La_clave_de_acceso_se_pide_al_arrancar()
        EnHilo(Sub()
                   With AbrirOpciones()
                       ' The key controls are set only after their tab is selected.
                       .TabControl1.SelectedTab = .TabPageClave
                       .CheckBoxPasswordApplication.Checked = True
                       .TextBoxPasswordApplication.Text = "Secreto"
                       .ButtonSavePasswordApplication.PerformClick()
                   End With
                   ' The stored key is read directly, so the assertions check what was persisted
                   ' rather than what the form shows.
                   Dim Clave = Carga.f_clave_de_contraseña()
                   Assert.True(Clave.ISProtected)
                   Assert.Equal("Secreto", Clave.ClaveiD)
               End Sub)
        EnHilo(Sub()
                   Arrancar()
                   ' With protection on, a new start keeps the main window hidden and shows the
                   ' key form first. The main window becomes visible only after a key is accepted.
                   Assert.False(ZenteDex.My.Forms.FrmPrincipal.Visible)
                   With ZenteDex.My.Forms.FrmClaveAcceso
                       Assert.True(.Visible)
                       ' "otra" is rejected with an error on the text box. "SECRETO" is then
                       ' accepted although "Secreto" was saved, so the key check expected here
                       ' does not depend on letter case.
                       .TextBox1.Text = "otra"
                       .ButtonValidar.PerformClick()
                       Assert.Equal("La clave no es correcta.", .ErrorProvider1.GetError(.TextBox1))
                       .TextBox1.Text = "SECRETO"
                       .ButtonValidar.PerformClick()
                   End With
                   Assert.True(ZenteDex.My.Forms.FrmPrincipal.Visible)
                   ZenteDex.My.Forms.FrmPrincipal.OpcionesGeneralesToolStripMenuItem.PerformClick()
                   With ZenteDex.My.Forms.FrmOptions
                       .TabControl1.SelectedTab = .TabPageClave
                       ' Unchecking and saving turns protection off again, confirmed through the
                       ' stored key.
                       .CheckBoxPasswordApplication.Checked = False
                       .ButtonSavePasswordApplication.PerformClick()
                   End With
                   Assert.False(Carga.f_clave_de_contraseña().ISProtected)
               End Sub, Conservar:=True)
    End Sub

    <Fact>
    Public Sub Los_sonidos_elegidos_se_guardan_en_audio_bin()
        EnHilo(Sub()
                   With AbrirOpciones()
                       .TabControl1.SelectedTab = .TabPageAudio
                       ' Three different sounds are chosen so that each combo can be matched to
                       ' its own saved field after the restart.
                       .ComboBoxSoundCodify.SelectedItem = sound_5
                       .ComboBoxSoundDecodify.SelectedItem = sound_6
                       .ComboBoxSoundMail.SelectedItem = sound_16
                       .CheckBoxNoSounds.Checked = True
                       .ButtonSaveAudio.PerformClick()
                       ' No_Sounds is already set on the form's CONFIG_OPTIONS right after the
                       ' save, before any restart.
                       Assert.True(.CONFIG_OPTIONS.SoundSystem.No_Sounds)
                   End With
               End Sub)
        EnHilo(Sub()
                   Arrancar()
                   ' After a restart, the decodify combo's choice is stored as
                   ' SoundPath_Encoding_complette and the mail combo's as SoundPath_X. The final
                   ' assertion checks that the loaded value is also put back into the combo.
                   With ZenteDex.My.Forms.FrmOptions.CONFIG_OPTIONS.SoundSystem
                       Assert.Equal(sound_5, .SoundPath_Codify_complette)
                       Assert.Equal(sound_6, .SoundPath_Encoding_complette)
                       Assert.Equal(sound_16, .SoundPath_X)
                       Assert.True(.No_Sounds)
                   End With
                   Assert.Equal(sound_6, ZenteDex.My.Forms.FrmOptions.ComboBoxSoundDecodify.SelectedItem)
               End Sub, Conservar:=True)
    End Sub
End Class
