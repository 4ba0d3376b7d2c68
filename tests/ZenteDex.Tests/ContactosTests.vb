''' <summary>
''' One test checks a start with no network: the emoticons are loaded, and the warning window is
''' shown and can be closed. The other drives FrmNewContact through bad and good input and follows
''' biblio.bin after each change. It then restarts with that file kept, to check that the list is
''' reloaded.
''' </summary>
Public Class ContactosTests

    <Fact>
    Public Sub El_arranque_sin_red_carga_los_emoticonos_y_avisa()
        EnHilo(Sub()
                   Arrancar(Internet_is_on:=False)
                   ' The emoticon table must hold the key "0.gif" with that same value.
                   Assert.Equal("0.gif", ZenteDex.My.Forms.FrmShow.E_Emotis("0.gif"))
                   With ZenteDex.My.Forms.FrmInternet_control
                       Assert.True(.Visible AndAlso .TopMost)
                       .ButtonClose.PerformClick()
                       Assert.False(.Visible)
                   End With
               End Sub)
    End Sub

    Private Function Guardados() As String()
        Using Archivo = File.OpenRead(Path.Combine(Carpeta, "biblio.bin"))
            Dim Biblio = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(Archivo), ZenteDex.Structures.CL_LANVALIO_BiblioContacts)
            Return Biblio.ArrayBiblio.Cast(Of ZenteDex.Structures.Estructura_datos_nuevo_contacto).Select(Function(C) C.Nombre).ToArray()
        End Using
    End Function

    <Fact>
    Public Sub Los_contactos_se_agregan_borran_y_marcan_y_biblio_los_sigue()
        EnHilo(Sub()
                   Arrancar()
                   AgregarContacto("", "sin@example.com")
                   ' An empty name is refused with an error on the name box.
                   Assert.NotEqual("", ZenteDex.My.Forms.FrmNewContact.ErrorProvider1.GetError(ZenteDex.My.Forms.FrmNewContact.TextBoxName))
                   AgregarContacto("Sin", "sin-arroba")
                   ' An address without "@" is refused with an error on the email box.
                   Assert.NotEqual("", ZenteDex.My.Forms.FrmNewContact.ErrorProvider1.GetError(ZenteDex.My.Forms.FrmNewContact.TextBoxEmail))
                   ' Neither refused contact reaches biblio.bin.
                   Assert.Empty(Guardados())
                   AgregarContacto("Ana", "ana@example.com")
                   AgregarContacto("Luis", "luis@example.com")
                   AgregarContacto("Eva", "eva@example.com")
                   Assert.Equal({"Ana", "Luis", "Eva"}, Guardados())
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   ' Index 1 is Luis, the second contact added, so only Luis is removed and Ana
                   ' and Eva keep their order.
                   F.CheckedListBox.SetItemChecked(1, True)
                   F.ToolStripButtonEliminarContacto.PerformClick()
                   Assert.Equal({"Ana", "Eva"}, Guardados())
                   F.ToolStripButtonSelectAllContacts.PerformClick()
                   Assert.Equal(2, F.CheckedListBox.CheckedItems.Count)
               End Sub)
        ' Conservar keeps biblio.bin, so this fresh start has to load the contacts from it, listed
        ' as "Name : email".
        EnHilo(Sub()
                   Arrancar()
                   Assert.Equal({"Ana : ana@example.com", "Eva : eva@example.com"}, ZenteDex.My.Forms.FrmPrincipal.CheckedListBox.Items.Cast(Of String)())
               End Sub, Conservar:=True)
    End Sub
End Class
