<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblDie1 As System.Windows.Forms.Label
    Friend WithEvents lblDie2 As System.Windows.Forms.Label
    Friend WithEvents lblDie3 As System.Windows.Forms.Label
    Friend WithEvents btnRoll As System.Windows.Forms.Button
    Friend WithEvents cboTheme As System.Windows.Forms.ComboBox
    Friend WithEvents chkCustom As System.Windows.Forms.CheckBox
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents numMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents numMax As System.Windows.Forms.NumericUpDown

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblDie1 = New System.Windows.Forms.Label
        Me.lblDie2 = New System.Windows.Forms.Label
        Me.lblDie3 = New System.Windows.Forms.Label
        Me.btnRoll = New System.Windows.Forms.Button
        Me.cboTheme = New System.Windows.Forms.ComboBox
        Me.chkCustom = New System.Windows.Forms.CheckBox
        Me.lblMin = New System.Windows.Forms.Label
        Me.numMin = New System.Windows.Forms.NumericUpDown
        Me.lblMax = New System.Windows.Forms.Label
        Me.numMax = New System.Windows.Forms.NumericUpDown
        CType(Me.numMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblDie1
        '
        Me.lblDie1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDie1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.lblDie1.Location = New System.Drawing.Point(30, 15)
        Me.lblDie1.Name = "lblDie1"
        Me.lblDie1.Size = New System.Drawing.Size(70, 50)
        Me.lblDie1.TabIndex = 0
        Me.lblDie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDie2
        '
        Me.lblDie2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDie2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.lblDie2.Location = New System.Drawing.Point(115, 15)
        Me.lblDie2.Name = "lblDie2"
        Me.lblDie2.Size = New System.Drawing.Size(70, 50)
        Me.lblDie2.TabIndex = 1
        Me.lblDie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDie3
        '
        Me.lblDie3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDie3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!)
        Me.lblDie3.Location = New System.Drawing.Point(200, 15)
        Me.lblDie3.Name = "lblDie3"
        Me.lblDie3.Size = New System.Drawing.Size(70, 50)
        Me.lblDie3.TabIndex = 2
        Me.lblDie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnRoll
        '
        Me.btnRoll.Location = New System.Drawing.Point(110, 75)
        Me.btnRoll.Name = "btnRoll"
        Me.btnRoll.Size = New System.Drawing.Size(80, 25)
        Me.btnRoll.TabIndex = 3
        Me.btnRoll.Text = "Roll"
        '
        'cboTheme
        '
        Me.cboTheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTheme.Items.AddRange(New Object() {"blue", "silver", "green"})
        Me.cboTheme.Location = New System.Drawing.Point(30, 115)
        Me.cboTheme.Name = "cboTheme"
        Me.cboTheme.Size = New System.Drawing.Size(100, 21)
        Me.cboTheme.TabIndex = 4
        '
        'chkCustom
        '
        Me.chkCustom.AutoSize = True
        Me.chkCustom.Location = New System.Drawing.Point(160, 117)
        Me.chkCustom.Name = "chkCustom"
        Me.chkCustom.TabIndex = 5
        Me.chkCustom.Text = "Custom dice"
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.lblMin.Location = New System.Drawing.Point(30, 155)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.TabIndex = 6
        Me.lblMin.Text = "Min"
        '
        'numMin
        '
        Me.numMin.Location = New System.Drawing.Point(65, 152)
        Me.numMin.Name = "numMin"
        Me.numMin.Size = New System.Drawing.Size(60, 20)
        Me.numMin.TabIndex = 7
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.Location = New System.Drawing.Point(160, 155)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.TabIndex = 8
        Me.lblMax.Text = "Max"
        '
        'numMax
        '
        Me.numMax.Location = New System.Drawing.Point(200, 152)
        Me.numMax.Name = "numMax"
        Me.numMax.Size = New System.Drawing.Size(60, 20)
        Me.numMax.TabIndex = 9
        '
        'frmWelcome
        '
        Me.ClientSize = New System.Drawing.Size(300, 200)
        Me.Controls.Add(Me.lblDie1)
        Me.Controls.Add(Me.lblDie2)
        Me.Controls.Add(Me.lblDie3)
        Me.Controls.Add(Me.btnRoll)
        Me.Controls.Add(Me.cboTheme)
        Me.Controls.Add(Me.chkCustom)
        Me.Controls.Add(Me.lblMin)
        Me.Controls.Add(Me.numMin)
        Me.Controls.Add(Me.lblMax)
        Me.Controls.Add(Me.numMax)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWelcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "3Dice"
        CType(Me.numMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
