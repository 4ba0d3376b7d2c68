' Serializable data holders: a profile name with its password, and a library holding a list.
Imports System

Namespace Structures.Perfiles
<Serializable()>
Public Class LANVALIO_Estructura_perfil_contraseña
    Public NamePerfil As String
    Public Password As String

End Class

<Serializable()>
Public Class LANVALIO_Biblioteca_perfiles

    ''' <summary>
    ''' The ArrayList is untyped, so entries come back as Object and need a cast when read.
    ''' </summary>
    Public BibliotecaPerfiles As New System.Collections.ArrayList

End Class
End Namespace
