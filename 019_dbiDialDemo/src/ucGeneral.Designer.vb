<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGeneral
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucGeneral))
        Me.TextBoxDial4 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxDial3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.DbiDial4 = New Dbi.WinControl.Dial.dbiDial
        Me.Label5 = New System.Windows.Forms.Label
        Me.DbiDial3 = New Dbi.WinControl.Dial.dbiDial
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxDial2 = New System.Windows.Forms.TextBox
        Me.DbiDial2 = New Dbi.WinControl.Dial.dbiDial
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxDial1 = New System.Windows.Forms.TextBox
        Me.DbiDial1 = New Dbi.WinControl.Dial.dbiDial
        Me.SuspendLayout()
        '
        'TextBoxDial4
        '
        Me.TextBoxDial4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxDial4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxDial4.Location = New System.Drawing.Point(712, 177)
        Me.TextBoxDial4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDial4.Name = "TextBoxDial4"
        Me.TextBoxDial4.Size = New System.Drawing.Size(71, 26)
        Me.TextBoxDial4.TabIndex = 40
        Me.TextBoxDial4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Location = New System.Drawing.Point(47, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(810, 52)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Location = New System.Drawing.Point(215, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(239, 73)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Click on the dial with the mouse and rotate the marker or change the value in the" & _
            " text box to change the dial value."
        '
        'TextBoxDial3
        '
        Me.TextBoxDial3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxDial3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxDial3.Location = New System.Drawing.Point(614, 177)
        Me.TextBoxDial3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDial3.Name = "TextBoxDial3"
        Me.TextBoxDial3.Size = New System.Drawing.Size(71, 26)
        Me.TextBoxDial3.TabIndex = 39
        Me.TextBoxDial3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Blue
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(727, 149)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 18)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Treble"
        '
        'DbiDial4
        '
        Me.DbiDial4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDial4.AngleStart = 270
        Me.DbiDial4.BackColor = System.Drawing.Color.Blue
        Me.DbiDial4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DbiDial4.DialColor = System.Drawing.Color.Empty
        Me.DbiDial4.DialPicture = CType(resources.GetObject("DbiDial4.DialPicture"), System.Drawing.Image)
        Me.DbiDial4.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDial4.Location = New System.Drawing.Point(712, 71)
        Me.DbiDial4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiDial4.MarkerOffset = 10
        Me.DbiDial4.MarkerPictureDown = CType(resources.GetObject("DbiDial4.MarkerPictureDown"), System.Drawing.Image)
        Me.DbiDial4.MarkerPictureUp = CType(resources.GetObject("DbiDial4.MarkerPictureUp"), System.Drawing.Image)
        Me.DbiDial4.MarkerSize = 4
        Me.DbiDial4.Name = "DbiDial4"
        Me.DbiDial4.Size = New System.Drawing.Size(71, 79)
        Me.DbiDial4.SurfaceShine = False
        Me.DbiDial4.TabIndex = 37
        Me.DbiDial4.Value = 70
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Blue
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(636, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 18)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Bass"
        '
        'DbiDial3
        '
        Me.DbiDial3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDial3.AngleStart = 270
        Me.DbiDial3.BackColor = System.Drawing.Color.Blue
        Me.DbiDial3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DbiDial3.DialColor = System.Drawing.Color.Empty
        Me.DbiDial3.DialPicture = CType(resources.GetObject("DbiDial3.DialPicture"), System.Drawing.Image)
        Me.DbiDial3.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDial3.Location = New System.Drawing.Point(615, 71)
        Me.DbiDial3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiDial3.MarkerOffset = 10
        Me.DbiDial3.MarkerPictureDown = CType(resources.GetObject("DbiDial3.MarkerPictureDown"), System.Drawing.Image)
        Me.DbiDial3.MarkerPictureUp = CType(resources.GetObject("DbiDial3.MarkerPictureUp"), System.Drawing.Image)
        Me.DbiDial3.MarkerSize = 4
        Me.DbiDial3.Name = "DbiDial3"
        Me.DbiDial3.Size = New System.Drawing.Size(71, 79)
        Me.DbiDial3.SurfaceShine = False
        Me.DbiDial3.TabIndex = 35
        Me.DbiDial3.Value = 60
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Blue
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(533, 149)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 18)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Volume"
        '
        'TextBoxDial2
        '
        Me.TextBoxDial2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxDial2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxDial2.Location = New System.Drawing.Point(520, 177)
        Me.TextBoxDial2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDial2.Name = "TextBoxDial2"
        Me.TextBoxDial2.Size = New System.Drawing.Size(71, 26)
        Me.TextBoxDial2.TabIndex = 32
        Me.TextBoxDial2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DbiDial2
        '
        Me.DbiDial2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDial2.AngleStart = 270
        Me.DbiDial2.BackColor = System.Drawing.Color.Blue
        Me.DbiDial2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DbiDial2.DialColor = System.Drawing.Color.Empty
        Me.DbiDial2.DialPicture = CType(resources.GetObject("DbiDial2.DialPicture"), System.Drawing.Image)
        Me.DbiDial2.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDial2.Location = New System.Drawing.Point(520, 71)
        Me.DbiDial2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiDial2.MarkerOffset = 10
        Me.DbiDial2.MarkerPictureDown = CType(resources.GetObject("DbiDial2.MarkerPictureDown"), System.Drawing.Image)
        Me.DbiDial2.MarkerPictureUp = CType(resources.GetObject("DbiDial2.MarkerPictureUp"), System.Drawing.Image)
        Me.DbiDial2.MarkerSize = 4
        Me.DbiDial2.Name = "DbiDial2"
        Me.DbiDial2.Size = New System.Drawing.Size(71, 79)
        Me.DbiDial2.SurfaceShine = False
        Me.DbiDial2.TabIndex = 31
        Me.DbiDial2.Value = 10
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.BackColor = System.Drawing.Color.Blue
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(516, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(281, 112)
        Me.Label1.TabIndex = 33
        '
        'TextBoxDial1
        '
        Me.TextBoxDial1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBoxDial1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxDial1.Location = New System.Drawing.Point(87, 177)
        Me.TextBoxDial1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBoxDial1.Name = "TextBoxDial1"
        Me.TextBoxDial1.Size = New System.Drawing.Size(71, 26)
        Me.TextBoxDial1.TabIndex = 28
        Me.TextBoxDial1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DbiDial1
        '
        Me.DbiDial1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiDial1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DbiDial1.Font = New System.Drawing.Font("Lucida Sans", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiDial1.Location = New System.Drawing.Point(87, 76)
        Me.DbiDial1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DbiDial1.Maximum = 180
        Me.DbiDial1.Name = "DbiDial1"
        Me.DbiDial1.Size = New System.Drawing.Size(72, 74)
        Me.DbiDial1.TabIndex = 27
        Me.DbiDial1.Value = 45
        '
        'ucGeneral
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.TextBoxDial4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBoxDial3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DbiDial4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DbiDial3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxDial2)
        Me.Controls.Add(Me.DbiDial2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxDial1)
        Me.Controls.Add(Me.DbiDial1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name = "ucGeneral"
        Me.Size = New System.Drawing.Size(893, 216)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxDial4 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDial3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DbiDial4 As Dbi.WinControl.Dial.dbiDial
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DbiDial3 As Dbi.WinControl.Dial.dbiDial
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDial2 As System.Windows.Forms.TextBox
    Friend WithEvents DbiDial2 As Dbi.WinControl.Dial.dbiDial
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDial1 As System.Windows.Forms.TextBox
    Friend WithEvents DbiDial1 As Dbi.WinControl.Dial.dbiDial

End Class
