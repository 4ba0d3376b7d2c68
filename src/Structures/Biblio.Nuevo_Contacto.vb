' Serializable data holder with two public string fields, Nombre and E_Mail, which start as
' Nothing until assigned.
Imports ZenteDex.Structures

Namespace Structures
<Serializable()> Public Class Estructura_datos_nuevo_contacto
    Public Nombre As String
    Public E_Mail As String
End Class
End Namespace
