' Serializable option settings whose constructor creates a sound configuration, so SoundSystem is
' set before any caller reads it.
Namespace Structures.FrmOption
<Serializable()> _
Public Class CLR_Config_Options

    Public Sub New()
        With Me
            .SoundSystem = New ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system
        End With
    End Sub

    Public SoundSystem As ZenteDex.Structures.Audio.CL_LANVALIO_Sounds_system

End Class
End Namespace
