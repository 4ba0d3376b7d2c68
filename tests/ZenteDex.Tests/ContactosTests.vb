Public Class ContactosTests

    <Fact>
    Public Sub El_arranque_sin_red_carga_los_emoticonos_y_avisa()
        EnHilo(Sub()
                   Arrancar(Internet_is_on:=False)
                   Assert.Equal("0.gif", ZenteDex.My.Forms.FrmShow.E_Emotis("0.gif"))
                   With ZenteDex.My.Forms.FrmInternet_control
                       Assert.True(.Visible)
                       .ButtonClose.PerformClick()
                       Assert.False(.Visible)
                   End With
               End Sub)
    End Sub

    <Fact>
    Public Sub Un_contacto_nuevo_se_guarda_en_biblio_y_vuelve_al_arrancar()
        EnHilo(Sub()
                   Arrancar()
                   ZenteDex.My.Forms.FrmPrincipal.ToolStripButtonAgregarContacto.PerformClick()
                   With ZenteDex.My.Forms.FrmNewContact
                       .TextBoxName.Text = "Ana"
                       .TextBoxEmail.Text = "ana@example.com"
                       .ButtonSaveContact.PerformClick()
                   End With
               End Sub)
        EnHilo(Sub()
                   Arrancar()
                   Assert.Equal({"Ana : ana@example.com"}, ZenteDex.My.Forms.FrmPrincipal.CheckedListBox.Items.Cast(Of String)())
               End Sub, Conservar:=True)
    End Sub
End Class
