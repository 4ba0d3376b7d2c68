Imports System.Reflection

Public Class InsertarTests

    <Fact>
    Public Sub Un_sonido_de_FrmScriptAudio_suena_al_mostrar_el_mensaje()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola"
                   ' The menu opens FrmScriptAudio.
                   F.SonidosToolStripMenuItem.PerformClick()
                   With ZenteDex.My.Forms.FrmScriptAudio
                       ' Setting an enum value selects it, because the form fills the list with
                       ' the enum values themselves.
                       .ListBoxSounds.SelectedItem = ZenteDex.Scripts.CLF_Scripts.Biblioteca_tipos_script.E_sounds_script.Guitar3
                       .ButtonPlay.PerformClick()
                       .ButtonInsert.PerformClick()
                   End With
                   ' The script text for Guitar3 is appended after the existing text, with the
                   ' spacing shown.
                   Assert.Equal("hola  <st>   Guitar3  <nd> ", F.rTXT.Text)
                   ' After encoding and decoding, the sound's name is not in the message page, so
                   ' the script was not shown as text.
                   Assert.DoesNotContain("Guitar3", CodificarYDecodificar())
                   ' The private Sounds field of FrmShow is read by reflection, and its members
                   ' are then used late-bound.
                   Dim Campo = GetType(ZenteDex.FrmShow).GetField("Sounds", BindingFlags.NonPublic Or BindingFlags.Instance)
                   Dim Sonidos = Campo.GetValue(ZenteDex.My.Forms.FrmShow)
                   Assert.True(Sonidos.HaySound)
                   Assert.Equal("Guitar3", Sonidos.ScriptSound.Code)
               End Sub)
    End Sub

    <Fact>
    Public Sub Una_URL_de_imagen_llega_a_la_pagina_y_una_vacia_no_inserta_nada()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola"
                   F.URLDeImagenWebToolStripMenuItem.PerformClick()
                   ZenteDex.My.Forms.FrmInsertURL.ButtonInsert.PerformClick()
                   ' Inserting with an empty URL box leaves the message unchanged.
                   Assert.Equal("hola", F.rTXT.Text)
                   F.URLDeImagenWebToolStripMenuItem.PerformClick()
                   ZenteDex.My.Forms.FrmInsertURL.TextBox1.Text = "http://img.example/a.png"
                   ZenteDex.My.Forms.FrmInsertURL.ButtonInsert.PerformClick()
                   ' The URL reaches the page as an img tag, followed by CRLF and a line break
                   ' tag.
                   Assert.Contains("<img src=""http://img.example/a.png"" />" & vbCrLf & "<br />", CodificarYDecodificar())
               End Sub)
    End Sub
End Class
