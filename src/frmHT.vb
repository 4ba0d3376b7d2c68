Public Class frmHT

    Public Sub New()
        ' The controls are created here, so they must not be touched before this call.
        Me.InitializeComponent()

        Dim pagina As String = "http://www.vendor.example/sys/example.htm"
        Me.WebBrowser1.Navigate(pagina)
        RichTextBox1.Text = WebBrowser1.DocumentText
        Me.Text = pagina
    End Sub


    Private Sub frmHT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
