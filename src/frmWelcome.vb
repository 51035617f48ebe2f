''' <summary>
''' A three-dice roller window that keeps its options in My.Settings. Load copies the saved theme,
''' custom-range flag and bounds into the controls, and each control's change handler writes its
''' value straight back, so the settings follow the controls. Rolling reads its range from the
''' settings, not from the controls. Picking a theme saves it, refreshes GlobalTheme through
''' SetTheme and recolours the form.
''' </summary>
Public Class frmWelcome

    ''' <summary>
    ''' One generator for the form's lifetime, so successive rolls continue a single random
    ''' sequence.
    ''' </summary>
    Private ReadOnly dice As New Random

    Private Sub frmWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Each assignment here raises that control's change handler, which stores the same
            ' value back; a bound outside a spinner's range throws, and the lines after it are
            ' skipped.
            cboTheme.SelectedItem = My.Settings.usermaintheme
            chkCustom.Checked = My.Settings.CustDice
            numMin.Value = My.Settings.DiceMin
            numMax.Value = My.Settings.DiceMax
        Catch ex As Exception
            MsgBox("3Dice Is Unable To Load The Options, Reason: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnRoll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRoll.Click
        Dim low As Integer = 1
        Dim high As Integer = 6
        If My.Settings.CustDice Then
            low = My.Settings.DiceMin
            high = My.Settings.DiceMax
        End If
        ' If DiceMin exceeds DiceMax + 1, Random.Next throws and the Catch reports it instead of
        ' rolling; with both bounds 9, each die is Next(9, 10), which is always 9.
        Try
            ' Random.Next leaves out its upper bound, so high + 1 lets the dice show high too.
            lblDie1.Text = dice.Next(low, high + 1).ToString()
            lblDie2.Text = dice.Next(low, high + 1).ToString()
            lblDie3.Text = dice.Next(low, high + 1).ToString()
        Catch ex As Exception
            MsgBox("3Dice Is Unable To Roll The Dice, Reason: " & ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub cboTheme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTheme.SelectedIndexChanged
        My.Settings.usermaintheme = cboTheme.Text
        ' The setting is saved first because SetTheme copies it into GlobalTheme; text that
        ' matches no Case leaves the colours as they were.
        SetTheme()
        Select Case GlobalTheme
            Case "blue"
                officeblue()
            Case "silver"
                officesilver()
            Case "green"
                officegreen()
        End Select
    End Sub

    Private Sub chkCustom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCustom.CheckedChanged
        My.Settings.CustDice = chkCustom.Checked
    End Sub

    Private Sub numMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMin.ValueChanged
        My.Settings.DiceMin = CInt(numMin.Value)
    End Sub

    Private Sub numMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMax.ValueChanged
        My.Settings.DiceMax = CInt(numMax.Value)
    End Sub

    Public Sub officeblue()
        Me.BackColor = Color.FromArgb(191, 219, 255)
        Me.ForeColor = Color.FromArgb(21, 66, 139)
    End Sub

    Public Sub officesilver()
        Me.BackColor = Color.FromArgb(208, 212, 221)
        Me.ForeColor = Color.FromArgb(76, 83, 92)
    End Sub

    Public Sub officegreen()
        Me.BackColor = Color.FromArgb(205, 230, 199)
        Me.ForeColor = Color.FromArgb(30, 90, 30)
    End Sub
End Class
