Imports System.Reflection
Imports ZenteDex.Html.CSS

''' <summary>
''' The remaining jobs of the main window, driven as a user drives them.
''' </summary>
Public Class TrabajosTests

    <Fact>
    Public Sub Los_scripts_decoran_la_pagina_y_el_mensaje_se_autodestruye()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola"
                   ' "Color de fondo" and its "Dark Blue" entry are found by their text inside the
                   ' scripts drop-down. Single fails the test if either item is missing or
                   ' repeated.
                   Dim Fondo = F.ToolStripDropDownButtonScriptsMain.DropDownItems.OfType(Of ToolStripMenuItem).Single(Function(Opcion) Opcion.Text = "Color de fondo")
                   For Each Item In {F.RosaToolStripMenuItem, Fondo.DropDownItems.OfType(Of ToolStripItem).Single(Function(Opcion) Opcion.Text = "Dark Blue"), F.FuenteDe16ptToolStripMenuItem, F.TahomaToolStripMenuItem, F.CuadradoMedianoToolStripMenuItem, F.En10SegundosToolStripMenuItem, F.ProtegerDocumentoToolStripMenuItem, F.Durante10SegundosToolStripMenuItem, F.NevadaToolStripMenuItem}
                       Item.PerformClick()
                   Next
                   ' Each click is expected to insert a marker of the form "<st>   code  <nd>",
                   ' one per item clicked above.
                   For Each Codigo In {"forecolorpink", "backcolorblueblack", "fontsize16", "tahoma", "square_440_440", "in_10_seconds", "protected_on", "glass_wall_10", "fx_fall"}
                       Assert.Contains("<st>   " & Codigo & "  <nd>", F.rTXT.Text)
                   Next
                   ' After encoding and decoding, no marker remains in the page, and a panel with
                   ' the same bounds covers the text box.
                   Dim Pagina = CodificarYDecodificar()
                   Assert.DoesNotContain("<st>", Pagina)
                   Assert.Equal(F.rTXT.Bounds, F.PanelOcultarRTXt.Bounds)
                   ' Colour, family and size are expected to join in one body,td,th rule. The rule
                   ' is built from the same Html.CSS classes, so the assertion follows any change
                   ' to their values.
                   Assert.Contains("body,td,th {" & New HTML_fore_color_tex().forecolorpink & New HTML_Font_family().Tahoma_base & New HTML_font_size().FS_16 & "}", Pagina)
                   Assert.Contains("body  {" & New HTML_back_ground_page().Blue, Pagina)
                   Assert.Contains(New ZenteDex.Html.Function.CLF_Html().F_create_path_URL_JavaScript("fall.js"), Pagina)
                   Dim Show = ZenteDex.My.Forms.FrmShow
                   ' square_440_440 sizes the show window to 440 by 440. The message leaves both
                   ' the text box and the encode button disabled.
                   Assert.Equal(New Size(440, 440), Show.Size)
                   Assert.False(F.rTXT.Enabled)
                   Assert.False(F.ButtonCodificar.Enabled)
                   ' Showing it: the window fades in, the glass wall comes and goes, the message destroys itself.
                   F.ButtonShowMsg.PerformClick()
                   ' The fade-in is waited for with a limit of 10. The ten-second destruction and
                   ' the glass wall are later given 20.
                   Esperar(Function() Show.Visible AndAlso Show.Opacity >= 1, 10)
                   Assert.True(Show.Visible)
                   Dim Muro = ZenteDex.My.Forms.FrmMurallaCrystal
                   Assert.True(Muro.Visible)
                   ' The shown text must become "¡Borrado!" and the glass-wall form must be
                   ' disposed. The source text box is then emptied and enabled again.
                   Esperar(Function() Show.RichTextBoxShow.Text = "¡Borrado!" AndAlso Muro.IsDisposed, 20)
                   Assert.Equal("¡Borrado!", Show.RichTextBoxShow.Text)
                   Assert.True(Muro.IsDisposed)
                   Assert.Equal("", F.rTXT.Text)
                   Assert.True(F.rTXT.Enabled)
                   ' Destroyed when its window is closed.
                   F.rTXT.Text = "adios"
                   ' The second message is set to be destroyed when its window is closed.
                   F.AlCierreDeVentanaToolStripMenuItem.PerformClick()
                   CodificarYDecodificar()
                   F.ButtonShowMsg.PerformClick()
                   Esperar(Function() Show.Opacity >= 1, 10)
                   ' A save path under a folder that does not exist cannot be written. After
                   ' answering OK, the last string returned by Responder must be the program
                   ' title.
                   Assert.Equal("ZenteDex Messenger 1.0", Responder(DialogResult.OK, Sub() Show.GuardarToolStripMenuItem.PerformClick(), Sub() Show.SaveFileDialog1.FileName = Path.Combine(Carpeta, "no-existe", "pagina.html")).Last())
                   Show.SalirToolStripMenuItem.PerformClick()
                   Assert.Equal("", F.rTXT.Text)
                   Assert.True(F.rTXT.Enabled)
                   ' Closing the show window clears and re-enables the text box, and no
                   ' document.html is left in the javascript folder.
                   Assert.False(File.Exists(Path.Combine(Carpeta, "javascript", "document.html")))
               End Sub)
    End Sub

    <Fact>
    Public Sub Un_emoticono_de_la_biblioteca_llega_a_la_pagina_y_uno_de_fuera_no()
        ' A name found in two folders does not keep the other emoticons out.
        Dim Otros = Path.Combine(Carpeta, "gifs", "otros")
        ' Copying 0.gif into a second folder gives one name in two folders. The start must still
        ' load all 3 emoticons, which are counted after the extra folder is deleted.
        Directory.CreateDirectory(Otros)
        File.Copy(Path.Combine(Carpeta, "gifs", "emoticonos", "0.gif"), Path.Combine(Otros, "0.gif"), True)
        EnHilo(Sub()
                   Arrancar()
                   Directory.Delete(Otros, True)
                   Assert.Equal(3, ZenteDex.My.Forms.FrmShow.E_Emotis.Count)
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola"
                   ' The caret is placed after "hola", so an insertion lands at the end.
                   F.rTXT.SelectionStart = 4
                   ' A copy of 1.gif outside the emoticon folder is picked first and must be
                   ' ignored, leaving the text as "hola".
                   Dim Fuera = Path.Combine(Path.GetTempPath(), "1.gif")
                   File.Copy(Path.Combine(Carpeta, "gifs", "emoticonos", "1.gif"), Fuera, True)
                   Responder(DialogResult.OK, Sub() F.MásToolStripMenuItem.PerformClick(), Sub() F.OpenFileDialogGif.FileName = Fuera)
                   Assert.Equal("hola", F.rTXT.Text)
                   ' The same name picked from the emoticon folder is inserted as a marker with
                   ' two spaces before it and one after. The decoded page gets an img tag with the
                   ' file's full path.
                   Responder(DialogResult.OK, Sub() F.MásToolStripMenuItem.PerformClick(), Sub() F.OpenFileDialogGif.FileName = Path.Combine(Carpeta, "gifs", "emoticonos", "1.gif"))
                   Assert.Equal("hola  <st>   1.gif  <nd> ", F.rTXT.Text)
                   Assert.Contains("<img src=""" & Path.Combine(Carpeta, "gifs", "emoticonos", "1.gif") & """   />", CodificarYDecodificar())
               End Sub)
    End Sub

    <Fact>
    Public Sub Deshacer_devuelve_el_texto_anterior()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola mundo"
                   F.ToolStripTextBoxPassword.Text = "clave1"
                   F.ButtonCodificar.PerformClick()
                   ' Undo after encoding brings back the plain text.
                   F.ButtonDeshacer_C_D.PerformClick()
                   Assert.Equal("hola mundo", F.rTXT.Text)
                   ' The private undo method is invoked by reflection with a new, empty engine
                   ' structure. With nothing recorded, it reports that there is nothing to undo.
                   GetType(ZenteDex.FrmPrincipal).GetMethod("F_deshacer_ultima_accion_C_D", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F, {New ZenteDex.FrmPrincipal.Estructura_variables_motor_codificacion})
                   Assert.Equal("No hay acciones para deshacer.", F.ToolStripStatusLabelInfor.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Los_perfiles_de_contraseña_se_guardan_borran_y_cargan()
        EnHilo(Sub()
                   Arrancar()
                   ZenteDex.My.Forms.FrmPrincipal.CrearPerfilDeContraseñaToolStripMenuItem.PerformClick()
                   With ZenteDex.My.Forms.FrmPasswordPerfil
                       ' A repaint keeps the name being typed.
                       .TextBoxNamePerfil.Text = "Trabajo"
                       ' Refresh forces a repaint, and the name typed must survive it.
                       .Refresh()
                       Assert.Equal("Trabajo", .TextBoxNamePerfil.Text)
                       ' Three profiles are saved, but "Corta" with its three-character password
                       ' is not kept, so only Trabajo and Casa are listed.
                       For Each Perfil In {({"Corta", "abc"}), ({"Trabajo", "abcd"}), ({"Casa", "efgh"})}
                           .TextBoxNamePerfil.Text = Perfil(0)
                           .TextBoxPassword.Text = Perfil(1)
                           .ButtonSavePerfil.PerformClick()
                       Next
                       Assert.Equal({"Trabajo", "Casa"}, .ListBoxNamesPerfiles.Items.Cast(Of String)())
                       ' A save that cannot write the file keeps nothing and says so.
                       Using Bloqueo = File.Open(Path.Combine(Carpeta, "biblioperfil.bin"), FileMode.Open, FileAccess.Read, FileShare.None)
                           ' Opening biblioperfil.bin with FileShare.None blocks the program's
                           ' write. LabelInfor is cleared first so the test can see that no
                           ' success text appears, while the error provider on the save button
                           ' must hold a message.
                           .LabelInfor.Text = ""
                           .TextBoxNamePerfil.Text = "Bloqueado"
                           .TextBoxPassword.Text = "ijkl"
                           .ButtonSavePerfil.PerformClick()
                       End Using
                       Assert.Equal({"Trabajo", "Casa"}, .ListBoxNamesPerfiles.Items.Cast(Of String)())
                       Assert.Equal("", .LabelInfor.Text)
                       Assert.NotEqual("", .ErrorProvider1.GetError(.ButtonSavePerfil))
                       .TabControlDataPerfiles.SelectedTab = .TabPagePerfilesDataBase
                       .ListBoxNamesPerfiles.SelectedIndex = 0
                       ' The deletion of the first entry, Trabajo, is checked in the file itself
                       ' by deserializing biblioperfil.bin with BinaryFormatter.
                       .ButtonErasePerfil.PerformClick()
                       Using Archivo = File.OpenRead(Path.Combine(Carpeta, "biblioperfil.bin"))
                           Dim Biblio = CType(New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(Archivo), ZenteDex.Structures.Perfiles.LANVALIO_Biblioteca_perfiles)
                           Assert.Equal({"Casa"}, Biblio.BibliotecaPerfiles.Cast(Of ZenteDex.Structures.Perfiles.LANVALIO_Estructura_perfil_contraseña).Select(Function(P) P.NamePerfil))
                       End Using
                       .ListBoxNamesPerfiles.SelectedIndex = 0
                       ' Selecting the remaining profile shows its password, and loading it copies
                       ' that password into the main window's password box.
                       Assert.Equal("efgh", .TextBoxPasswordItem.Text)
                       .ButtonLoadPerfil.PerformClick()
                   End With
                   Assert.Equal("efgh", ZenteDex.My.Forms.FrmPrincipal.ToolStripTextBoxPassword.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Los_documentos_se_guardan_abren_y_borran()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   Dim Documento = Path.Combine(Path.GetTempPath(), "zentedex-documento.rtf")
                   ' Deleting the file first ensures the RTF check can only pass on what this run
                   ' writes.
                   File.Delete(Documento)
                   F.rTXT.Text = "hola documento"
                   Responder(DialogResult.OK, Sub() F.GuardarToolStripMenuItem.PerformClick(), Sub() F.SaveFileDialog1.FileName = Documento)
                   Assert.StartsWith("{\rtf", File.ReadAllText(Documento))
                   F.rTXT.Text = "otro"
                   ' Cancelling the dialog writes nothing, so the file keeps the first text.
                   Responder(DialogResult.Cancel, Sub() F.GuardarToolStripMenuItem.PerformClick())
                   Assert.DoesNotContain("otro", File.ReadAllText(Documento))
                   ' A file that cannot be written is reported.
                   Assert.Equal({"ZenteDex Messenger 1.0 - Guardar documento", "ZenteDex Messenger 1.0"}, Responder(DialogResult.OK, Sub() F.GuardarToolStripMenuItem.PerformClick(), Sub() F.SaveFileDialog1.FileName = Path.Combine(Documento, "otro.rtf")))
                   ' Leaving, saying Yes to saving and then giving no file keeps the program and the text
                   ' (were it to end, the run fails).
                   Dim Fin As EventHandler = Sub() Environment.FailFast("El programa terminó sin guardar.")
                   ' If the process exits during the two leave attempts, this handler calls
                   ' FailFast and the run fails. It is removed once both attempts have returned.
                   AddHandler AppDomain.CurrentDomain.ProcessExit, Fin
                   ' Both the exit menu item and closing the form are answered Yes to saving.
                   ' Since no file is given, the form must stay undisposed and keep "otro".
                   Responder(DialogResult.Yes, Sub() F.SalirToolStripMenuItem.PerformClick())
                   Responder(DialogResult.Yes, Sub() F.Close())
                   RemoveHandler AppDomain.CurrentDomain.ProcessExit, Fin
                   Assert.False(F.IsDisposed)
                   Assert.Equal("otro", F.rTXT.Text)
                   F.NuevoToolStripMenuItem.PerformClick()
                   Assert.Equal("", F.rTXT.Text)
                   ' Opening the RTF file loads its text, which may end in a line feed, so it is
                   ' trimmed. The encode button is enabled again.
                   Responder(DialogResult.OK, Sub() F.AbrirToolStripMenuItem.PerformClick(), Sub() F.OpenFileDialog1.FileName = Documento)
                   Assert.Equal("hola documento", F.rTXT.Text.TrimEnd(vbLf(0)))
                   Assert.True(F.ButtonCodificar.Enabled)
                   ' Clearing all text needs a Yes answer before it empties the box.
                   Responder(DialogResult.Yes, Sub() F.BorrarTodoToolStripMenuItem.PerformClick())
                   Assert.Equal("", F.rTXT.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub El_menu_de_edicion_actua_sobre_el_texto()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola mundo"
                   ' The status label counts characters: "hola mundo" gives 10, and after cutting
                   ' "hola " it gives 5.
                   Assert.Equal("Carácteres: 10", F.ToolStripStatusLabelNumCaracteres.Text)
                   F.rTXT.Select(0, 5)
                   F.CortarToolStripMenuItem.PerformClick()
                   Assert.Equal("mundo", F.rTXT.Text)
                   Assert.Equal("Carácteres: 5", F.ToolStripStatusLabelNumCaracteres.Text)
                   ' The Edition drop-down is opened before Undo and Redo are clicked, as a user
                   ' would open it.
                   F.ToolStripDropDownButtonEdition.ShowDropDown()
                   F.DeshacerToolStripMenuItem.PerformClick()
                   Assert.Equal("hola mundo", F.rTXT.Text)
                   F.ToolStripDropDownButtonEdition.ShowDropDown()
                   F.RehacerToolStripMenuItem.PerformClick()
                   Assert.Equal("mundo", F.rTXT.Text)
                   F.rTXT.Select(5, 0)
                   ' Pasting at position 5 appends the cut "hola ", which gives "mundohola ".
                   F.PegarToolStripMenuItem.PerformClick()
                   Assert.Equal("mundohola ", F.rTXT.Text.TrimEnd(vbLf(0)))
                   F.rTXT.Select(0, 5)
                   ' ToolStripMenuItem1 copies the selection, so "mundo" reaches the clipboard.
                   F.ToolStripMenuItem1.PerformClick()
                   Assert.Equal("mundo", Clipboard.GetText())
                   F.SeleccionarTodoToolStripMenuItem.PerformClick()
                   Assert.Equal(F.rTXT.TextLength, F.rTXT.SelectionLength)
                   F.rTXT.Select(0, 0)
                   F.CopiarTodoToolStripMenuItem.PerformClick()
                   Assert.Equal(F.rTXT.Text, Clipboard.GetText())

               End Sub)
    End Sub

    <Fact>
    Public Sub FSerialization_escribe_cada_archivo_con_el_nombre_de_su_caja()
        EnHilo(Sub()
                   ' The serialization tool is shown directly, without starting the program.
                   Dim Herramienta = ZenteDex.My.Forms.FSerialization
                   Herramienta.Show()
                   Dim Cajas = {Herramienta.TextBoxMailUser, Herramienta.TextBoxBiblioBin, Herramienta.TextBoxAudioConfig, Herramienta.TextBoxBiblioPerfil, Herramienta.TextBoxPassword}
                   Dim Botones = {Herramienta.ButtonCrearMailUser, Herramienta.ButtonCrearBiblioContacts, Herramienta.ButtonCrearAudioConfig, Herramienta.ButtonCrearBiblioPerfil, Herramienta.ButtonPassword}
                   Dim Tipos = {GetType(ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client), GetType(ZenteDex.Structures.CL_LANVALIO_BiblioContacts), GetType(ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system), GetType(ZenteDex.Structures.Perfiles.LANVALIO_Biblioteca_perfiles), GetType(ZenteDex.Structures.Clave.CL_LANVALIO_ClaveAcceso)}
                   ' Boxes, buttons and types share an index. Each button writes a file in Carpeta
                   ' named after its box, and that file must deserialize to the type at the same
                   ' index. The file is then deleted.
                   For I As Integer = 0 To 4
                       Cajas(I).Text = "prueba" & I & ".bin"
                       Responder(DialogResult.Cancel, AddressOf Botones(I).PerformClick)
                       Dim Archivo = Path.Combine(Carpeta, Cajas(I).Text)
                       Using Flujo = File.OpenRead(Archivo)
                           Assert.IsType(Tipos(I), New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Deserialize(Flujo))
                       End Using
                       File.Delete(Archivo)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Ayuda_y_Acerca_de_se_abren()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.AyudaToolStripMenuItem.PerformClick()
                   With ZenteDex.My.Forms.FrmHelp
                       Assert.True(.Visible)
                       ' The user's close hides it; a shutdown is not held up.
                       .Close()
                       Assert.False(.Visible OrElse .IsDisposed)
                       Dim Apagado As New FormClosingEventArgs(CloseReason.WindowsShutDown, False)
                       ' OnFormClosing is invoked by reflection with a WindowsShutDown reason, and
                       ' Cancel must stay False.
                       GetType(Form).GetMethod("OnFormClosing", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ZenteDex.My.Forms.FrmHelp, {Apagado})
                       Assert.False(Apagado.Cancel)
                   End With
                   F.AcercaDeZenteDexMessengerToolStripMenuItem.PerformClick()
                   With ZenteDex.My.Forms.FrmCreditos
                       Assert.True(.Visible)
                       ' Each credits link keeps its target in Links(0).LinkData.
                       Assert.Equal("http://www.zentedex.example", .LinkLabelURL_ZenteDex.Links(0).LinkData)
                       Assert.Equal("http://www.zentedex.example/advertising.html", .LinkLabelURL_publicidad.Links(0).LinkData)
                   End With
               End Sub)
    End Sub
End Class
