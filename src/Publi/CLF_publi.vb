Namespace Publi
''' <summary>
''' Declares a public class in the Publi namespace with no members of its own.
''' </summary>
Public Class CLF_publi

End Class
End Namespace
