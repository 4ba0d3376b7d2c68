Namespace Structures.Clave
''' <summary>
''' Estructura que detemina los valores de la clave de acceso establecida por el usuario
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class CL_LANVALIO_ClaveAcceso

    ''' <summary>
    ''' cadena de caracteres ID que identifica la clave de acceso
    ''' </summary>
    ''' <remarks></remarks>
    Public ClaveiD As String

    ''' <summary>
    ''' Indica el estado de activación de la clave de acceso
    ''' </summary>
    ''' <remarks></remarks>
    Public ISProtected As Boolean

End Class
End Namespace
