Namespace Structures.Audio
''' <summary>
''' Esta estructura determina la forma en que los sonidos del programa son manejados
''' </summary>
''' <remarks></remarks>
<Serializable()> _
Public Class CL_LANVALIO_Sounds_system

    ''' <summary>
    ''' Numbering starts at 1, so a field left at its default of 0 matches no member and plays
    ''' nothing. These numbers are stored in audio.bin, so renumbering changes what saved files
    ''' mean.
    ''' </summary>
    Public Enum Type_sound As Integer
        sound_1 = 1
        sound_2 = 2
        sound_3 = 3
        sound_4 = 4
        sound_5 = 5
        sound_6 = 6
        sound_7 = 7
        sound_8 = 8
        sound_9 = 9
        sound_10 = 10
        sound_11 = 11
        sound_12 = 12
        sound_13 = 13
        sound_14 = 14
        sound_15 = 15
        sound_16 = 16
    End Enum

    ''' <summary>
    ''' Indica la ruta del archivo de sonido que se reproduce al codificar un mensaje
    ''' </summary>
    ''' <remarks></remarks>
    Public SoundPath_Codify_complette As Type_sound

    ''' <summary>
    ''' Indica la ruta del archivo de sonido que se reproduce al completar la decodificación de un mensaje
    ''' </summary>
    ''' <remarks></remarks>
    Public SoundPath_Encoding_complette As Type_sound

    ''' <summary>
    ''' Indica la ruta del archivo de sonido, que se reproduce si se detecta un error con el sonido programado
    ''' </summary>
    ''' <remarks></remarks>
    Public SoundPath_X As Type_sound

    ''' <summary>
    ''' Indica si el programa debe de reproducir sonidos en casod e considerarlo necesario
    ''' </summary>
    ''' <remarks></remarks>
    Public No_Sounds As Boolean

End Class
End Namespace
