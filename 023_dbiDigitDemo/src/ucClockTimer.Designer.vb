<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucClockTimer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonStartTimer = New System.Windows.Forms.Button()
        Me.DbiDigitTimer = New Dbi.WinControl.Digit.dbiDigit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DbiDigitClock = New Dbi.WinControl.Digit.dbiDigit()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.TimerTimer = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Navy
        Me.Label12.Location = New System.Drawing.Point(36, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 23)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Elapsed Time Clock"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(36, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(152, 23)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "24 Hour LED Clock"
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Location = New System.Drawing.Point(37, 132)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(720, 1)
        Me.Label10.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Navy
        Me.Label9.Location = New System.Drawing.Point(217, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 18)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Seconds"
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(127, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 18)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Minutes"
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(42, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 18)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Hours"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(407, 189)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(362, 43)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "This instance of the dbiDigit control is linked to a timer to display an elapsed " & _
            "time from start."
        '
        'ButtonStartTimer
        '
        Me.ButtonStartTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonStartTimer.AutoSize = True
        Me.ButtonStartTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonStartTimer.Font = New System.Drawing.Font("Calibri", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonStartTimer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonStartTimer.Location = New System.Drawing.Point(294, 194)
        Me.ButtonStartTimer.Name = "ButtonStartTimer"
        Me.ButtonStartTimer.Size = New System.Drawing.Size(107, 35)
        Me.ButtonStartTimer.TabIndex = 17
        Me.ButtonStartTimer.Text = "Start Timer"
        Me.ButtonStartTimer.UseVisualStyleBackColor = True
        '
        'DbiDigitTimer
        '
        Me.DbiDigitTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigitTimer.BackColor = System.Drawing.Color.Transparent
        Me.DbiDigitTimer.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiDigitTimer.BorderType = Dbi.enumBorderType.Standard
        Me.DbiDigitTimer.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigitTimer.ForeColor = System.Drawing.Color.Black
        Me.DbiDigitTimer.Location = New System.Drawing.Point(36, 189)
        Me.DbiDigitTimer.Name = "DbiDigitTimer"
        Me.DbiDigitTimer.Size = New System.Drawing.Size(245, 40)
        Me.DbiDigitTimer.TabIndex = 16
        Me.DbiDigitTimer.Text = "00:00:00"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(287, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(482, 45)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "This instance of the dbiDigit control is linked to a timer that polls the system " & _
            "clock every 100 ms and updates the display to simulate an LED clock."
        '
        'DbiDigitClock
        '
        Me.DbiDigitClock.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigitClock.BackColor = System.Drawing.Color.Transparent
        Me.DbiDigitClock.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiDigitClock.BorderType = Dbi.enumBorderType.Standard
        Me.DbiDigitClock.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigitClock.ForeColor = System.Drawing.Color.Black
        Me.DbiDigitClock.Location = New System.Drawing.Point(36, 62)
        Me.DbiDigitClock.Name = "DbiDigitClock"
        Me.DbiDigitClock.Size = New System.Drawing.Size(244, 40)
        Me.DbiDigitClock.TabIndex = 14
        Me.DbiDigitClock.Text = "00:00:00"
        '
        'TimerClock
        '
        '
        'TimerTimer
        '
        Me.TimerTimer.Interval = 1000
        '
        'ucClockTimer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ButtonStartTimer)
        Me.Controls.Add(Me.DbiDigitTimer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DbiDigitClock)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucClockTimer"
        Me.Size = New System.Drawing.Size(797, 269)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonStartTimer As System.Windows.Forms.Button
    Friend WithEvents DbiDigitTimer As Dbi.WinControl.Digit.dbiDigit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DbiDigitClock As Dbi.WinControl.Digit.dbiDigit
    Friend WithEvents TimerClock As System.Windows.Forms.Timer
    Friend WithEvents TimerTimer As System.Windows.Forms.Timer

End Class
