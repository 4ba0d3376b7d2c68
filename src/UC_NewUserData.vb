''' <summary>
''' User control that shows one new contact's name and e-mail in two labels and is kept at 400 by 15
''' pixels. Assigning DATA_USER stores the value and refreshes both labels.
''' </summary>
Public Class UC_NewUserData

    Dim UserData As Structures.Estructura_datos_nuevo_contacto

    Public Property DATA_USER() As Structures.Estructura_datos_nuevo_contacto
        Get
            Return UserData
        End Get
        Set(ByVal value As Structures.Estructura_datos_nuevo_contacto)
            UserData = value
            Me.LabelEmail.Text = value.E_Mail
            Me.LabelName.Text = value.Nombre
            ' Size is reset on every assignment, restoring 400 by 15 even if the control was
            ' resized since construction.
            With Me
                .Width = 400
                .Height = 15
            End With
        End Set
    End Property

    Private Sub UC_NewUserData_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load


    End Sub

    Public Sub New()

        ' La llamada a InitializeComponent() es necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        With Me
            .Width = 400
            .Height = 15
        End With

    End Sub
End Class
