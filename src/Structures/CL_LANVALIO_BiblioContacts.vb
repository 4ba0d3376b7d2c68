' Serializable wrapper around a single untyped ArrayList, ArrayBiblio, created empty for each new
' instance.
Namespace Structures
<Serializable()> Public Class CL_LANVALIO_BiblioContacts
    Public ArrayBiblio As New ArrayList
End Class
End Namespace
