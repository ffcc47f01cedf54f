<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUserDrawn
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
        Me.DbiDigitUserDrawn = New Dbi.WinControl.Digit.dbiDigit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBoxUserDrawnCharacter = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUserDrawnLineSegment = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUserDrawnSymbol = New System.Windows.Forms.CheckBox()
        Me.TimerClock = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'DbiDigitUserDrawn
        '
        Me.DbiDigitUserDrawn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDigitUserDrawn.BackColor = System.Drawing.Color.Transparent
        Me.DbiDigitUserDrawn.BackColorFrom = System.Drawing.Color.Empty
        Me.DbiDigitUserDrawn.BorderType = Dbi.enumBorderType.Rectangle
        Me.DbiDigitUserDrawn.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDigitUserDrawn.ForeColor = System.Drawing.Color.Black
        Me.DbiDigitUserDrawn.Location = New System.Drawing.Point(39, 124)
        Me.DbiDigitUserDrawn.Name = "DbiDigitUserDrawn"
        Me.DbiDigitUserDrawn.Size = New System.Drawing.Size(244, 40)
        Me.DbiDigitUserDrawn.TabIndex = 15
        Me.DbiDigitUserDrawn.Text = "00:00:00"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(687, 40)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "The dbiDigit control includes three user drawn events ... User Drawn Character, " & _
    "User Drawn Line Segment and User Drawn Symbol Segment, to allow the developer to" & _
    " customize the dbiDigit presentation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBoxUserDrawnCharacter
        '
        Me.CheckBoxUserDrawnCharacter.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnCharacter.AutoSize = True
        Me.CheckBoxUserDrawnCharacter.Location = New System.Drawing.Point(349, 114)
        Me.CheckBoxUserDrawnCharacter.Name = "CheckBoxUserDrawnCharacter"
        Me.CheckBoxUserDrawnCharacter.Size = New System.Drawing.Size(160, 22)
        Me.CheckBoxUserDrawnCharacter.TabIndex = 22
        Me.CheckBoxUserDrawnCharacter.Text = "User Drawn Character"
        Me.CheckBoxUserDrawnCharacter.UseVisualStyleBackColor = True
        '
        'CheckBoxUserDrawnLineSegment
        '
        Me.CheckBoxUserDrawnLineSegment.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnLineSegment.AutoSize = True
        Me.CheckBoxUserDrawnLineSegment.Location = New System.Drawing.Point(349, 142)
        Me.CheckBoxUserDrawnLineSegment.Name = "CheckBoxUserDrawnLineSegment"
        Me.CheckBoxUserDrawnLineSegment.Size = New System.Drawing.Size(185, 22)
        Me.CheckBoxUserDrawnLineSegment.TabIndex = 21
        Me.CheckBoxUserDrawnLineSegment.Text = "User Drawn Line Segment"
        Me.CheckBoxUserDrawnLineSegment.UseVisualStyleBackColor = True
        '
        'CheckBoxUserDrawnSymbol
        '
        Me.CheckBoxUserDrawnSymbol.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnSymbol.AutoSize = True
        Me.CheckBoxUserDrawnSymbol.Location = New System.Drawing.Point(349, 170)
        Me.CheckBoxUserDrawnSymbol.Name = "CheckBoxUserDrawnSymbol"
        Me.CheckBoxUserDrawnSymbol.Size = New System.Drawing.Size(147, 22)
        Me.CheckBoxUserDrawnSymbol.TabIndex = 23
        Me.CheckBoxUserDrawnSymbol.Text = "User Drawn Symbol"
        Me.CheckBoxUserDrawnSymbol.UseVisualStyleBackColor = True
        '
        'ucUserDrawn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CheckBoxUserDrawnSymbol)
        Me.Controls.Add(Me.CheckBoxUserDrawnCharacter)
        Me.Controls.Add(Me.CheckBoxUserDrawnLineSegment)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DbiDigitUserDrawn)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name = "ucUserDrawn"
        Me.Size = New System.Drawing.Size(702, 391)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbiDigitUserDrawn As Dbi.WinControl.Digit.dbiDigit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxUserDrawnCharacter As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUserDrawnLineSegment As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUserDrawnSymbol As System.Windows.Forms.CheckBox
    Friend WithEvents TimerClock As System.Windows.Forms.Timer

End Class
