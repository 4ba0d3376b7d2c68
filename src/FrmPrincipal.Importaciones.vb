#Region "Importaciones"
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Media
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
#End Region


Partial Public Class FrmPrincipal
    Inherits System.Windows.Forms.Form

#Region "Propiedades"
#End Region

End Class
