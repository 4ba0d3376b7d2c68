''' <summary>
''' Sets the Spanish tooltip texts for the main form's controls through its ToolTip1.
''' REDIREC_CONFIG_TEX is the public entry point and hands the work to the private routine.
''' </summary>
Module MTex

    Public Sub REDIREC_CONFIG_TEX()

        Call s_tex_FrmPrincipal()

    End Sub

    Private Sub s_tex_FrmPrincipal()

        ' This uses the default instance of FrmPrincipal, so instances created with New do not get
        ' these tooltips.
        With FrmPrincipal

            .ToolTip1.SetToolTip(.PictureBoxDecoding, "El mensaje ha sido decodificado correctamente.")
            .ToolTip1.SetToolTip(.ButtonCodificar, "Codifica el texto actual")
            .ToolTip1.SetToolTip(.ButtonDeshacer_C_D, "Revierte la última acción de codificación/decodificación")
            .ToolTip1.SetToolTip(.ButtonDecodificar, "Decodifica el mensaje")
            .ToolTip1.SetToolTip(.ButtonEnviarEmail, "Enviar por correo")
            .ToolTip1.SetToolTip(.ButtonShowMsg, "Muestra el resultado del mensaje decodificado.")
            .ToolTip1.SetToolTip(.CheckBoxAdtionalMsg, "Haga clic si desea incluir un mensaje adicional sin encriptar.")
            .ToolTip1.SetToolTip(.CheckBoxInstructions, "Se adjuntan al mensaje instrucciones para la descarga de ZenteDex Messenger.")
            .ToolTip1.SetToolTip(.ToolStripTextBoxPassword, "Contraseña de codificación/decodificación")

        End With
    End Sub


End Module
