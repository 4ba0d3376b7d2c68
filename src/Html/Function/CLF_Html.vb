Imports System.Text

Namespace Html.Function
Public Class CLF_Html
    ''' <summary>
    ''' Hands the URL to Process.Start so the shell opens it with its default handler; any failure
    ''' is silently ignored.
    ''' </summary>
    Public Sub s_open_url_in_default_explorer(ByVal URL As String)
        Try
            Dim startInfo As New System.Diagnostics.ProcessStartInfo(URL)
            System.Diagnostics.Process.Start(startInfo)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' For "a.js" this returns a script tag with src="a.js" followed by two CRLFs. The name is
    ''' inserted unescaped.
    ''' </summary>
    Public Function F_create_path_URL_JavaScript(ByVal NameScript As String) As String
        Dim dc As String = """"
        Return "<script type=" + dc + "text/javascript" + dc + " src=" + dc + NameScript + dc + "></script>" + vbCrLf + vbCrLf
    End Function
    ''' <summary>
    ''' Builds the head with a style block, then the normalized body lines, then any scripts. The
    ''' body rule's closing brace must come from P.Background_color.
    ''' </summary>
    Public Function F_CREATE_DOCUMENT(ByVal P As CLP_Page_configuration) As String
        Dim dc As String = """"
        Dim SB As New System.Text.StringBuilder
        With SB
            .Append("<html>")
            .Append("<head>" & vbCrLf)
            .Append("<style type=" + dc + "text/css" + dc + ">" & vbCrLf & vbCrLf _
                     & vbCrLf & vbCrLf & vbCrLf)
            .Append("body,td,th {" + P.Fore_color_text + P.Font_family + P.Font_size + "}" & vbCrLf)
            ' This rule is deliberately left open; the values in HTML_back_ground_page supply its
            ' closing brace.
            .Append("body  {" + P.Background_color + vbCrLf)
            .Append("</style>" & vbCrLf)
            .Append("</head>" & vbCrLf)
            .Append("<body>" & vbCrLf)
            .Append(F_normalizar_linea_texto(P.ArrayTexBody))
            .Append(F_normalizar_insercion_scripts_Java(P.ArrayScriptsJV))
            .Append("</body>" & vbCrLf)
            .Append("</html>")
        End With
        Return SB.ToString
    End Function

    ''' <summary>
    ''' Appends each item's ToString followed by a space and CRLF. An empty list yields an empty
    ''' string.
    ''' </summary>
    Private Function F_normalizar_insercion_scripts_Java(ByVal MatrixJS As ArrayList) As String
        'Inserta codigos java script en el DOCUMENTO HTML'
        Dim SB As New System.Text.StringBuilder
        Dim I As Integer
        If MatrixJS.Count > 0 Then
            For I = 0 To MatrixJS.Count - 1
                SB.Append(MatrixJS(I).ToString)
                SB.Append(" " & vbCrLf)
            Next
        End If
        Return SB.ToString
    End Function

    ''' <summary>
    ''' An empty line becomes "&lt;p&gt; &lt;/p&gt;". A line containing "&lt;img" is kept and
    ''' followed by a separate "&lt;br /&gt;". Any other line gets "&lt;br /&gt;" appended. Example:
    ''' {"Hi","","&lt;img src=x&gt;"} gives "Hi&lt;br /&gt;", "&lt;p&gt; &lt;/p&gt;", "&lt;img
    ''' src=x&gt;", "&lt;br /&gt;", each followed by CRLF.
    ''' </summary>
    Public Function F_normalizar_linea_texto(ByVal MatrixLines() As String) As String
        Dim i As Integer
        Dim espacioenblanco, negrita_in, negrita_fin, salto_linea As String
        Dim SB As New StringBuilder
        Dim CadenaConverted As String
        espacioenblanco = "<p> </p>"
        negrita_in = "<p>"
        negrita_fin = "</p>"
        salto_linea = "<br />"
        ' For an empty array GetUpperBound(0) is -1, so the loop is skipped and an empty string is
        ' returned.
        For i = 0 To MatrixLines.GetUpperBound(0)
            ' A Nothing element throws here, and text is not HTML-encoded, so any markup in a line
            ' passes straight through.
            If MatrixLines(i).Length <= 0 Then
                CadenaConverted = espacioenblanco
                With SB
                    .Append(CadenaConverted & vbCrLf)
                End With
            Else
                If MatrixLines(i).Contains("<img") = True Then
                    CadenaConverted = MatrixLines(i)
                    With SB
                        .Append(CadenaConverted & vbCrLf)
                        .Append(salto_linea & vbCrLf)
                    End With
                Else
                    With SB
                        CadenaConverted = MatrixLines(i) & salto_linea
                        .Append(CadenaConverted & vbCrLf)
                    End With
                End If
            End If
            CadenaConverted = ""
        Next
        Return SB.ToString
    End Function
End Class
End Namespace
