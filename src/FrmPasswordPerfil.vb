Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports ZenteDex.Structures.Perfiles


Public Class FrmPasswordPerfil


    ''' <summary>
    ''' In-memory profile library that every method here reads and writes, either directly or
    ''' through BIBLIOTECA_PERFILES, which returns and replaces this same field.
    ''' </summary>
    Public Biblio As New LANVALIO_Biblioteca_perfiles
    ''' <summary>
    ''' Timer created in code rather than on the designer. Its Tick handler is attached only in
    ''' ButtonLoadPerfil_Click, where it clears LabelInfor2.
    ''' </summary>
    Private TimerLabelInfor2 As New System.Windows.Forms.Timer

    Public Property BIBLIOTECA_PERFILES() As LANVALIO_Biblioteca_perfiles
        Get
            Return Biblio
        End Get
        Set(ByVal value As LANVALIO_Biblioteca_perfiles)
            Biblio = value
        End Set
    End Property

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()

    End Sub

    Private Sub FrmPasswordPerfil_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a user-initiated close is cancelled, so the window is hidden and keeps its data for
        ' reuse; other close reasons, such as application shutdown, still close it.
        e.Cancel = (e.CloseReason = CloseReason.UserClosing)
        Me.Hide()
    End Sub

    Private Sub FrmPasswordPerfil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.LabelEtiSplashPerfil.Text = "Los perfiles de contraseña le permiten almacenar contraseñas para diferentes usos. Un perfil es útil cuando desea mantener la misma contraseña para diferentes documentos o cuando desea comunicarse con una o varias personas bajo una clave homogénea."

    End Sub

    Private Sub ButtonSavePerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSavePerfil.Click

        ' A successful save disables the button until either text box changes. It also shows a
        ' confirmation that TimerLabelInfor_Tick later clears.
        Dim estado_guardar_nuevo As Boolean = F_guardar_nuevo_perfil()
        If estado_guardar_nuevo Then
            Me.ButtonSavePerfil.Enabled = False
            Me.LabelInfor.Text = "El nuevo perfil se guardó correctamente."
            Me.TimerLabelInfor.Start()
        End If

    End Sub

    Private Function F_guardar_nuevo_perfil() As Boolean

        Me.ErrorProvider1.Dispose()
        Dim NuevoPerfil As LANVALIO_Estructura_perfil_contraseña
        Dim condicion1, condicion2 As Boolean
        Dim estado_operacion As Boolean = True

        ' Both checks run before returning so that an error marker can appear on each invalid box
        ' at once. For example, an empty name with the password "abc" flags both boxes.
        If Me.TextBoxNamePerfil.Text.Length > 0 Then
            condicion1 = True
        Else
            Me.ErrorProvider1.SetError(TextBoxNamePerfil, "No se asignó un nombre para este perfil.")
        End If

        If TextBoxPassword.Text.Length >= 4 Then
            condicion2 = True
        Else
            Me.ErrorProvider1.SetError(TextBoxPassword, "La contraseña debe tener de 4 a 12 caracteres de longitud.")
        End If

        ' Any failed check returns False before a profile is built, which leaves the library and
        ' the file untouched.
        If Not condicion1 Or Not condicion2 Then
            Return False
        End If

        NuevoPerfil = New LANVALIO_Estructura_perfil_contraseña
        If condicion1 And condicion2 Then
            With NuevoPerfil
                .NamePerfil = Me.TextBoxNamePerfil.Text
                .Password = Me.TextBoxPassword.Text
                ' Masks the password once it has been saved; TextBoxNamePerfil_TextChanged unmasks
                ' it again when editing resumes.
                Me.TextBoxPassword.PasswordChar = "*"c

                Me.BIBLIOTECA_PERFILES.BibliotecaPerfiles.Add(NuevoPerfil)
                ' The whole library, including the new entry, is written to disk. If the write
                ' fails, the entry is removed again so the in-memory list matches what was last
                ' saved.
                estado_operacion = F_serializar_biblioteca_perfiles(Me.BIBLIOTECA_PERFILES)
                If Not estado_operacion Then
                    Me.BIBLIOTECA_PERFILES.BibliotecaPerfiles.Remove(NuevoPerfil)
                    Me.ErrorProvider1.SetError(ButtonSavePerfil, "No ha sido posible guardar el perfil.")
                End If
                ' The list is rebuilt whether or not the save succeeded, so it always mirrors the
                ' collection order.
                S_cargar_biblioteca_en_listBox(Me.BIBLIOTECA_PERFILES)

            End With
        End If

        Return estado_operacion

    End Function

    Public Function F_serializar_biblioteca_perfiles(ByVal Biblio As LANVALIO_Biblioteca_perfiles) As Boolean

        Dim formateador As BinaryFormatter
        Dim path_biblioteca As String
        formateador = New BinaryFormatter
        ' The same path is used by F_deserializar_biblioteca. File.Create overwrites any existing
        ' file, so each save replaces the full library.
        path_biblioteca = My.Application.Info.DirectoryPath & "\biblioperfil.bin"

        Try
            Using binaryFile As FileStream = File.Create(path_biblioteca)
                formateador.Serialize(binaryFile, Biblio)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function F_deserializar_biblioteca() As Boolean

        Dim formateador As BinaryFormatter
        Dim path_biblioteca As String
        Dim estado_deserializacion As Boolean
        formateador = New BinaryFormatter
        path_biblioteca = My.Application.Info.DirectoryPath & "\biblioperfil.bin"

        Dim binaryFile As FileStream
        ' The open happens before the Try, so only a failure in deserialization itself is turned
        ' into a False result.
        binaryFile = File.Open(path_biblioteca, FileMode.Open)

        Try
            ' The loaded library replaces the field and the list box is refilled from it. The flag
            ' is set only if all of these steps finish.
            Biblio = CType(formateador.Deserialize(binaryFile), LANVALIO_Biblioteca_perfiles)
            Me.BIBLIOTECA_PERFILES = Biblio
            S_cargar_biblioteca_en_listBox(Me.BIBLIOTECA_PERFILES)
            estado_deserializacion = True
        Catch
        End Try
        binaryFile.Close()
        Return estado_deserializacion

    End Function

    Public Sub S_cargar_biblioteca_en_listBox(ByVal Biblio As LANVALIO_Biblioteca_perfiles)

        With Me
            .ListBoxNamesPerfiles.Items.Clear()
            Dim i As Integer
            Dim x As LANVALIO_Estructura_perfil_contraseña
            ' The list box is filled in collection order, so item i in the list is profile i in
            ' the library. Selection, erase and load all rely on this by using SelectedIndex
            ' directly as the collection index.
            For i = 0 To Biblio.BibliotecaPerfiles.Count - 1
                x = Biblio.BibliotecaPerfiles.Item(i)
                .ListBoxNamesPerfiles.Items.Add(x.NamePerfil)
            Next
        End With

    End Sub

    Private Sub TextBoxNamePerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNamePerfil.Click

    End Sub

    Private Sub TextBoxNamePerfil_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxNamePerfil.TextChanged
        Me.ButtonSavePerfil.Enabled = True
        ' Clearing PasswordChar shows the password in plain text while a profile is being edited.
        Me.TextBoxPassword.PasswordChar = Nothing
    End Sub

    Private Sub TextBoxPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxPassword.TextChanged
        Me.ButtonSavePerfil.Enabled = True
    End Sub

    Private Sub FrmPasswordPerfil_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        With Me
            .TextBoxNamePerfil.Text = "Nombre del perfil..."
            ' Setting Text puts the caret at the start, so this selects the whole placeholder and
            ' the first keystroke replaces it.
            .TextBoxNamePerfil.SelectionLength = TextBoxNamePerfil.Text.Length
            .TextBoxNamePerfil.Focus()
        End With
    End Sub

    Private Sub ListBoxNamesPerfiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxNamesPerfiles.SelectedIndexChanged
        Dim index_item As Integer = Me.ListBoxNamesPerfiles.SelectedIndex
        Dim selected_item As LANVALIO_Estructura_perfil_contraseña

        ' SelectedIndex is -1 when nothing is selected, for example after Items.Clear.
        If index_item >= 0 Then

            selected_item = Me.BIBLIOTECA_PERFILES.BibliotecaPerfiles.Item(index_item)
            Me.TextBoxPasswordItem.Text = selected_item.Password
            Me.ButtonErasePerfil.Enabled = True
            Me.ButtonLoadPerfil.Enabled = True

        End If

    End Sub

    Private Sub ButtonErasePerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonErasePerfil.Click
        S_eliminar_perfil_biblioteca()
    End Sub

    Private Sub S_eliminar_perfil_biblioteca()

        Dim index_item As Integer = Me.ListBoxNamesPerfiles.SelectedIndex

        If index_item >= 0 Then
            ' The profile is removed at the same index as the list entry, which relies on the
            ' ordering kept by S_cargar_biblioteca_en_listBox.
            Me.Biblio.BibliotecaPerfiles.RemoveAt(index_item)
            Me.BIBLIOTECA_PERFILES = Me.Biblio
            Dim estado_serialize As Boolean = F_serializar_biblioteca_perfiles(Me.BIBLIOTECA_PERFILES)
            S_cargar_biblioteca_en_listBox(Me.BIBLIOTECA_PERFILES)
            ' The removal stays in memory even when saving fails. Only the button state and the
            ' password display depend on the save result.
            If estado_serialize Then
                Me.ButtonErasePerfil.Enabled = False
                Me.TextBoxPasswordItem.Text = "---"
            End If

        End If

    End Sub

    Private Sub TimerLabelInfor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerLabelInfor.Tick
        Me.TimerLabelInfor.Stop()
        Me.LabelInfor.Text = ""
    End Sub

    Private Sub ButtonLoadPerfil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLoadPerfil.Click

        Dim index_item As Integer = Me.ListBoxNamesPerfiles.SelectedIndex

        If index_item >= 0 Then
            ' The stored password: the key is case-sensitive.
            FrmPrincipal.ToolStripTextBoxPassword.Text = CType(Me.BIBLIOTECA_PERFILES.BibliotecaPerfiles.Item(index_item), LANVALIO_Estructura_perfil_contraseña).Password
            Me.LabelInfor2.Text = "La contraseña se ha cargado correctamente."
            Me.ButtonLoadPerfil.Enabled = False
        End If
        ' The timer restarts on every click, even with no selection, so LabelInfor2 is cleared
        ' 3000 ms after the last click.
        With Me.TimerLabelInfor2
            .Stop()
            .Start()
            .Interval = 3000
            ' The handler is removed before it is added, so repeated clicks leave a single
            ' subscription and the handler runs once per tick.
            RemoveHandler .Tick, AddressOf S_LabelInfor2_cls
            AddHandler .Tick, AddressOf S_LabelInfor2_cls
        End With
    End Sub

    Private Sub S_LabelInfor2_cls(ByVal sender As Object, ByVal e As EventArgs)
        Me.LabelInfor2.Text = ""
        ' Stopping the timer makes the label clear happen once per load click instead of
        ' repeating.
        Me.TimerLabelInfor2.Stop()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
