''' <summary>
''' The test first encodes with the password "abc", which leaves the text as it was and sets an
''' error on the password box. It then encodes with "clave1", which changes the text. Decoding
''' restores the text and writes the message page, with a line break tag after the text.
''' </summary>
Public Class CodificarTests

    <Fact>
    Public Sub Codifica_y_decodifica_con_la_contraseña()
        EnHilo(Sub()
                   Arrancar()
                   Dim F = ZenteDex.My.Forms.FrmPrincipal
                   F.rTXT.Text = "hola mundo"
                   F.ToolStripTextBoxPassword.Text = "abc"
                   F.ButtonCodificar.PerformClick()
                   Assert.Equal("hola mundo", F.rTXT.Text)
                   Assert.NotEqual("", F.ErrorProvider1.GetError(F.ToolStripTextBoxPassword))
                   F.ToolStripTextBoxPassword.Text = "clave1"
                   F.ButtonCodificar.PerformClick()
                   Assert.NotEqual("hola mundo", F.rTXT.Text)
                   Dim Pagina As String = Path.Combine(Carpeta, "javascript", "document.html")
                   ' The page is deleted first, so its presence afterwards proves that this decode
                   ' wrote it.
                   File.Delete(Pagina)
                   F.ButtonDecodificar.PerformClick()
                   Assert.Equal("hola mundo", F.rTXT.Text)
                   Assert.Contains("hola mundo<br />", File.ReadAllText(Pagina))
               End Sub)
    End Sub
End Class
