''' <summary>
''' A credits window: on load it fills two labels with fixed Spanish notice text and attaches a
''' target address to each of two link labels. Clicking either link reads back the address stored on
''' the clicked link and starts it as a process, and the button closes the window.
''' </summary>
Public Class FrmCreditos

    Private Sub FrmCreditos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelWArning.Text = "Advertencia: este programa está protegido por las leyes y derechos de autor y otros tratados internacionales. La reproducción o distribución ilícita de este programa o de cualquier parte del mismo está penada por la ley con severas sanciones civiles y penales y será objeto de todas las acciones judiciales que correspondan."
        LabelSplash.Text = "Este programa usa tecnologías de © Microsoft Corporation Ltd. Este programa usa una licencia Freeware (descarga gratuita). Puede adquirir la versión completa desde la web del autor."
        'links
        LinkLabelURL_ZenteDex.Links.Add(0, LinkLabelURL_ZenteDex.Text.Length, "http://www.zentedex.example")
        LinkLabelURL_publicidad.Links.Add(0, LinkLabelURL_publicidad.Text.Length, "http://www.zentedex.example/advertising.html")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub LinkLabelURL_ZenteDex_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelURL_ZenteDex.LinkClicked
        ' LinkData is the address attached in the Load handler; it is converted to a string and
        ' used as the start file name.
        Dim sStartInfo As New ProcessStartInfo(e.Link.LinkData.ToString)
        Process.Start(sStartInfo)
    End Sub

    Private Sub LinkLabelURL_publicidad_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelURL_publicidad.LinkClicked
        Dim sStartInfo As New ProcessStartInfo(e.Link.LinkData.ToString)
        Process.Start(sStartInfo)
    End Sub
End Class
