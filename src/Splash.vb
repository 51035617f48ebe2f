''' <summary>
''' Shows a splash screen that runs SetTheme on load, then waits for its start timer; the first tick
''' builds the welcome form, calls the theme method matching GlobalTheme, shows that form and closes
''' the splash.
''' </summary>
Public Class Splash

    Private Sub start_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles start.Tick
        Dim frmthreedice As New frmWelcome
        ' Stopping the timer first keeps later ticks, such as those while an error box is open,
        ' from creating more welcome forms.
        start.Enabled = False
        Try
            ' A value other than these three calls no theme method.
            If GlobalTheme = "blue" Then
                frmthreedice.officeblue()
            End If
            If GlobalTheme = "silver" Then
                frmthreedice.officesilver()
            End If
            If GlobalTheme = "green" Then
                frmthreedice.officegreen()
            End If
        Catch ex As Exception
            MsgBox("3Dice Is Unable To Start Correctly, Reason: " & ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Runs even after a theming error, so the welcome form still appears.
        frmthreedice.Show()
        meclose()
    End Sub
    Private Sub meclose()

        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try


    End Sub

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            SetTheme()
        Catch ex As Exception
            MsgBox("3Dice Is Unable To Start Correctly, Reason: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
