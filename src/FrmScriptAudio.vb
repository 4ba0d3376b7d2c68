Imports ZenteDex.Scripts.CLF_Scripts

''' <summary>
''' Lists the sound scripts (Biblioteca_tipos_script.E_sounds_script): the user hears one and
''' inserts its script into the message, as the other script menus do.
''' </summary>
Public Class FrmScriptAudio
    ''' <summary>
    ''' A single script helper serves the whole form: it plays the chosen sound and also builds the
    ''' script text that Insert puts into the message.
    ''' </summary>
    Private FScript As New Scripts.CLF_Scripts

    Private Sub FrmScriptAudio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Items are added as enum values rather than text, so the Play and Insert handlers can
        ' cast SelectedItem straight back to E_sounds_script.
        For Each Sonido As Biblioteca_tipos_script.E_sounds_script In [Enum].GetValues(GetType(Biblioteca_tipos_script.E_sounds_script))
            ListBoxSounds.Items.Add(Sonido)
        Next
        ListBoxSounds.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' This handler is also bound to double-click on the list, so double-clicking a sound plays it.
    ''' </summary>
    Private Sub ButtonPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPlay.Click, ListBoxSounds.DoubleClick
        If ListBoxSounds.SelectedItem Is Nothing Then Exit Sub
        FScript.S_play_sound_script(CType(ListBoxSounds.SelectedItem, Biblioteca_tipos_script.E_sounds_script))
    End Sub

    Private Sub ButtonInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInsert.Click
        If ListBoxSounds.SelectedItem Is Nothing Then Exit Sub
        Dim S As String = FScript.F_create_string_sound_script(CType(ListBoxSounds.SelectedItem, Biblioteca_tipos_script.E_sounds_script))
        FrmPrincipal.INSERT_STRING_SCRIPT(S)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Hide()
    End Sub

    Private Sub FrmScriptAudio_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user is cancelled and turned into a hide, so the same instance and
        ' its list come back next time. Other close reasons, such as shutdown, go ahead.
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub
End Class
