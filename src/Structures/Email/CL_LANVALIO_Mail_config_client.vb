Namespace Structures.Email
''' <summary>
''' Estructura que determina la dirección de correo a usar, y nombre de usuario
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class CL_LANVALIO_Mail_config_client

    ''' <summary>
    ''' Dirección de correo electrónico en murcargo
    ''' </summary>
    ''' <remarks></remarks>
    Public MyMail_direction As String

    ''' <summary>
    ''' Nombre de usuario, con el que se registran los mensajes
    ''' </summary>
    ''' <remarks></remarks>
    Public MyName As String

    ''' <summary>
    ''' Indica si el usuario ah definido correctamente la configuración de sus datos
    ''' </summary>
    ''' <remarks></remarks>
    Public IsDefined As Boolean

End Class
End Namespace
