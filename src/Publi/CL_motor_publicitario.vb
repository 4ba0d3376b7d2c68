' Banner client list: each CL_estructura_url_cliente holds web, image and e-mail text;
' ArrayClientes starts empty.
Imports System.Windows.Forms
Imports ZenteDex.Scripts.CLF_Scripts

Namespace Publi

Public Class CL_motor_publicitario

    Class CL_estructura_url_cliente
        Public URL_web As String
        Public URL_image As String
        Public TexE_mail As String

    End Class

    Public ArrayClientes As ArrayList
    Sub New()

        ArrayClientes = New ArrayList

    End Sub

End Class


End Namespace
