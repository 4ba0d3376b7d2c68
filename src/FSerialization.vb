' Each button builds a settings object with default values, writes it with a binary formatter to a
' file in the application folder, and then opens a file dialog on that folder. The file name comes
' from the text box that belongs to that button. The mail, contacts, audio, profiles and
' access-key handlers all follow the same order: build, create file, serialize, close, show
' dialog. They share the form-level formatter and stream fields, and each handler closes the
' stream before it returns.
Imports System.Security.Cryptography
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

Imports ZenteDex.Structures.Email
Imports ZenteDex.Structures
Imports ZenteDex.Structures.Clave
Imports ZenteDex.Structures.Audio
Imports ZenteDex.Structures.Perfiles


Public Class FSerialization

    ''' <summary>
    ''' The create handlers share this one formatter.
    ''' </summary>
    Dim Srlz As New BinaryFormatter
    ''' <summary>
    ''' Each handler points this at its new file and closes it after serializing, so it is not held
    ''' open between clicks.
    ''' </summary>
    Dim Stream As FileStream

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        ' Hide keeps the form instance, and the text typed into its boxes, for the next time it is
        ' shown.
        Me.Hide()
    End Sub

    Private Sub FSerialization_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub ButtonCrearMailUser_Click(sender As Object, e As EventArgs) Handles ButtonCrearMailUser.Click
        Dim fileName As String

        Dim Mail_config As New CL_LANVALIO_Mail_config_client
        With Mail_config
            .IsDefined = False
            .MyMail_direction = "ejemplo@hotmail.com"
            .MyName = "Nombre"
        End With
        ' The text box value is used as the file name as it stands, with no extension added or
        ' checked.
        fileName = TextBoxMailUser.Text

        ' For example, the text "mail.bin" gives the path <application folder>\mail.bin.
        Dim ruta = My.Application.Info.DirectoryPath & "\" & fileName
        ' File.Create replaces any existing file with the same name, so an earlier settings file
        ' is overwritten.
        Stream = File.Create(ruta)
        Srlz.Serialize(Stream, Mail_config)
        Stream.Close()

        ' The dialog opens where the file was just written, so the user can see it; what the user
        ' picks is not read.
        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With
    End Sub

    Private Sub ButtonShowDialog_Click(sender As Object, e As EventArgs) Handles ButtonShowDialog.Click
        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With
    End Sub

    Private Sub ButtonCrearBiblioContacts_Click(sender As Object, e As EventArgs) Handles ButtonCrearBiblioContacts.Click

        Dim fileName As String
        Dim Biblio_contacts As New CL_LANVALIO_BiblioContacts
        With Biblio_contacts
            ' An empty ArrayList is assigned so the saved contacts library holds a list with no
            ' entries.
            .ArrayBiblio = New ArrayList
        End With
        fileName = TextBoxBiblioBin.Text

        Dim ruta = My.Application.Info.DirectoryPath & "\" & fileName
        Stream = File.Create(ruta)
        Srlz.Serialize(Stream, Biblio_contacts)
        Stream.Close()

        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With
    End Sub

    Private Sub ButtonCrearAudioConfig_Click(sender As Object, e As EventArgs) Handles ButtonCrearAudioConfig.Click
        Dim Audio_config As New CL_LANVALIO_Sounds_system
        With Audio_config
            .No_Sounds = False
            ' Each sound slot gets a different Type_sound value, sound_1 through sound_3.
            .SoundPath_Codify_complette = CL_LANVALIO_Sounds_system.Type_sound.sound_1
            .SoundPath_Encoding_complette = CL_LANVALIO_Sounds_system.Type_sound.sound_2
            .SoundPath_X = CL_LANVALIO_Sounds_system.Type_sound.sound_3
            .No_Sounds = False

        End With
        Dim fileName = TextBoxAudioConfig.Text
        Dim ruta = My.Application.Info.DirectoryPath & "\" & fileName
        Stream = File.Create(ruta)
        Srlz.Serialize(Stream, Audio_config)
        Stream.Close()

        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With


    End Sub

    Private Sub ButtonCrearBiblioPerfil_Click(sender As Object, e As EventArgs) Handles ButtonCrearBiblioPerfil.Click
        ' No fields are set here, so the file holds the object as its constructor leaves it.
        Dim Perfiles_config As New LANVALIO_Biblioteca_perfiles
        Dim fileName = TextBoxBiblioPerfil.Text
        Dim ruta = My.Application.Info.DirectoryPath & "\" & fileName
        Stream = File.Create(ruta)
        Srlz.Serialize(Stream, Perfiles_config)
        Stream.Close()

        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With
    End Sub

    Private Sub ButtonPassword_Click(sender As Object, e As EventArgs) Handles ButtonPassword.Click
        Dim Password As New CL_LANVALIO_ClaveAcceso
        With Password
            .ClaveiD = ""
            ' ISProtected False saves a key file that marks access as not protected.
            .ISProtected = False
        End With
        Dim fileName = TextBoxPassword.Text
        Dim ruta = My.Application.Info.DirectoryPath & "\" & fileName
        Stream = File.Create(ruta)
        Srlz.Serialize(Stream, Password)
        Stream.Close()

        With OpenFileDialog1
            .InitialDirectory = My.Application.Info.DirectoryPath
            .ShowDialog()
        End With
    End Sub
End Class
