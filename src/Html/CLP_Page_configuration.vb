Namespace Html
''' <summary>
''' Carries CSS fragments and body lines that CLF_Html.F_CREATE_DOCUMENT concatenates verbatim.
''' </summary>
Public Class CLP_Page_configuration
    Public Background_color As String
    Public Fore_color_text As String

    Public Font_family As String
    Public Font_size As String

    ''' <summary>
    ''' Must be assigned before building a document, because GetUpperBound is called on it.
    ''' </summary>
    Public ArrayTexBody() As String
    Public ArrayScriptsJV As New ArrayList

End Class
End Namespace
