' Persists and restores user settings as binary files beside the executable, and plays the
' program's system sounds. Mail and audio settings each have a writer and a reader that share one
' file name (mailuser.bin, audio.bin). The writers create or overwrite the file, and the readers
' fall back to a freshly constructed object when the content can't be deserialized. The access-key
' writer stores to xtc.bin and reports failure through its return value instead of through
' exceptions. Sound playback reads the mute flag from the options form's CONFIG_OPTIONS, so that
' object and its SoundSystem must exist before playback is requested.
Imports System.Runtime.Serialization.Formatters.Binary
Namespace Functions.FrmOptions
Public Class CLF_FrmOptions

#Region "Funciones extendidas de configuración FrmClient"
    ''' <summary>
    ''' File.Create truncates any existing mailuser.bin, so the previous settings are gone once this
    ''' runs. It returns True whenever it returns, and errors from creating or serializing reach the
    ''' caller as exceptions.
    ''' </summary>
    Public Function F_serializar_configuracion_mail_user(ByVal MailUser As ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client) As Boolean
        Dim Serializador As New BinaryFormatter
        Dim archivo_nombre As String = "mailuser.bin"
        ' The '/' used here and the '\' used by the reader both name the same file on Windows.
        Dim archivo_ruta As String = My.Application.Info.DirectoryPath & "/" & archivo_nombre
        Dim file As System.IO.FileStream = System.IO.File.Create(archivo_ruta)
        Serializador.Serialize(file, MailUser)
        file.Close()
        Return True
    End Function

    ''' <summary>
    ''' Only the deserialization sits inside the Try. A missing file makes File.Open throw to the
    ''' caller, while unreadable or wrongly typed content is swallowed and the default instance
    ''' built above is returned, with both strings Nothing and IsDefined False.
    ''' </summary>
    Public Function F_deserializar_configuracion_mail_config_() As ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client
        Dim Configuracion As New ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client
        Dim Serializador As New BinaryFormatter
        Dim archivo_nombre As String = "mailuser.bin"
        Dim archivo_ruta As String = My.Application.Info.DirectoryPath & "\" & archivo_nombre
        Dim file As System.IO.FileStream = System.IO.File.Open(archivo_ruta, IO.FileMode.Open)
        Try
            Configuracion = DirectCast(Serializador.Deserialize(file), ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client)
            file.Close()
        Catch
            file.Close()
        End Try
        Return Configuracion
    End Function

    ''' <summary>
    ''' Same fallback as the mail reader: a missing file throws, and bad content yields a new object
    ''' whose three sound fields are 0 and whose No_Sounds is False, so sounds stay enabled but 0
    ''' matches no Type_sound member.
    ''' </summary>
    Public Function F_deserializar_configuracion_audio() As ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system
        Dim Configuracion As New ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system
        Dim Serializador As New BinaryFormatter
        Dim archivo_nombre As String = "audio.bin"
        Dim archivo_ruta As String = My.Application.Info.DirectoryPath & "\" & archivo_nombre
        Dim file As System.IO.FileStream = System.IO.File.Open(archivo_ruta, IO.FileMode.Open)
        Try
            Configuracion = DirectCast(Serializador.Deserialize(file), ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system)
            file.Close()
        Catch
            file.Close()
        End Try
        Return Configuracion
    End Function

    ''' <summary>
    ''' Overwrites audio.bin with the given settings; like the mail writer, it either returns True
    ''' or throws.
    ''' </summary>
    Public Function F_serializar_configuracion_audio(ByVal AudioUser As ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system) As Boolean
        Dim Serializador As New BinaryFormatter
        Dim archivo_nombre As String = "audio.bin"
        Dim archivo_ruta As String = My.Application.Info.DirectoryPath & "/" & archivo_nombre
        Dim file As System.IO.FileStream = System.IO.File.Create(archivo_ruta)
        Serializador.Serialize(file, AudioUser)
        file.Close()
        Return True
    End Function

    ''' <summary>
    ''' Returns at once when muting is on. Otherwise each Type_sound value picks one embedded
    ''' resource and plays it in Background mode, so the caller does not wait for it to finish. A
    ''' value outside 1 to 16, such as the 0 left by a default audio object, matches no Case and
    ''' nothing plays.
    ''' </summary>
    Public Sub F_reproducir_audio_sistema(ByVal Sound As ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound)
        If My.Forms.FrmOptions.CONFIG_OPTIONS.SoundSystem.No_Sounds Then Exit Sub
        Select Case Sound
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_1
                My.Computer.Audio.Play(My.Resources.sound.audio1, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_10
                My.Computer.Audio.Play(My.Resources.sound.audio10, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_11
                My.Computer.Audio.Play(My.Resources.sound.audio11, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_12
                My.Computer.Audio.Play(My.Resources.sound.audio12, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_13
                My.Computer.Audio.Play(My.Resources.sound.audio13, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_14
                My.Computer.Audio.Play(My.Resources.sound.audio14, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_15
                My.Computer.Audio.Play(My.Resources.sound.audio15, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_16
                ' sound_16 is the only member whose resource name does not follow the audioN
                ' pattern.
                My.Computer.Audio.Play(My.Resources.sound._8VX00027, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_2
                My.Computer.Audio.Play(My.Resources.sound.audio2, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_3
                My.Computer.Audio.Play(My.Resources.sound.audio3, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_4
                My.Computer.Audio.Play(My.Resources.sound.audio4, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_5
                My.Computer.Audio.Play(My.Resources.sound.audio5, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_6
                My.Computer.Audio.Play(My.Resources.sound.audio6, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_7
                My.Computer.Audio.Play(My.Resources.sound.audio7, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_8
                My.Computer.Audio.Play(My.Resources.sound.audio8, AudioPlayMode.Background)
            Case ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system.Type_sound.sound_9
                My.Computer.Audio.Play(My.Resources.sound.audio9, AudioPlayMode.Background)
        End Select
    End Sub

    ''' <summary>
    ''' Each step has its own Try, so no exception leaves this function. Any failure only turns the
    ''' result to False, and the later steps still run.
    ''' </summary>
    Public Function f_serializar_configuracion_clave_aplicacion(ByVal config As ZenteDex.Structures.Clave.CL_LANVALIO_ClaveAcceso) As Boolean
        Dim retorno_datos As Boolean
        retorno_datos = True
        Dim path As String = My.Application.Info.DirectoryPath
        Dim bformatter As New BinaryFormatter
        Try
            path = System.IO.Path.Combine(path, "xtc.bin")
        Catch
            retorno_datos = False
        End Try
        ' Starting from Nothing means that if File.Create fails, Serialize fails too and is
        ' caught, leaving the result False.
        Dim stream As System.IO.FileStream = Nothing
        Try
            stream = System.IO.File.Create(path)
        Catch ex As Exception
            retorno_datos = False
        End Try
        Try
            bformatter.Serialize(stream, config)
            stream.Close()
        Catch ex As Exception
            retorno_datos = False
        End Try
        Return retorno_datos
    End Function

#End Region

End Class
End Namespace
