' A timer drives the startup steps, keeping the step number in Count between ticks. Tick 1 passes
' the network state to REDIREC_STRUCTURE_FORMS. Tick 3 hides the splash. At tick 4 or tick 6, the
' timer stops and the next form opens, depending on P_CLAVE_ACCESO.ISProtected.
Imports ZenteDex.Structures.Email

Public Class FrmSplash

    Dim Count As Integer

    Private Sub FrmSplash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With Me
            .Timer1.Start()
        End With
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        Count = Count + 1
        ' When protected, tick 4 does nothing and tick 5 matches no case, so FrmClaveAcceso
        ' appears two ticks after the check.
        Select Case Count

            Case 1
                Call REDIREC_STRUCTURE_FORMS(My.Computer.Network.IsAvailable)

            Case 2

            Case 3
                Me.Hide()
            Case 4
                If P_CLAVE_ACCESO.ISProtected Then

                Else
                    ' Count goes back to 0 so that if the timer is started again, the steps begin
                    ' at tick 1.
                    Count = 0
                    Me.Timer1.Stop()
                    Call s_show_forms()

                End If

            Case 6
                Count = 0
                Me.Timer1.Stop()
                If P_CLAVE_ACCESO.ISProtected Then
                    With FrmClaveAcceso
                        .WindowState = FormWindowState.Normal
                        .StartPosition = FormStartPosition.CenterScreen
                        .TopMost = True
                        .Show()
                    End With


                End If


        End Select

    End Sub


End Class
