Public Class frmWelcome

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
