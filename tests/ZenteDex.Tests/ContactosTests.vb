Public Class ContactosTests

    <Fact>
    Public Sub El_catalogo_de_emoticonos_se_carga_al_arrancar()
        EnHilo(Sub()
                   Arrancar()
                   Assert.Equal("0.gif", ZenteDex.My.Forms.FrmShow.E_Emotis("0.gif"))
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
