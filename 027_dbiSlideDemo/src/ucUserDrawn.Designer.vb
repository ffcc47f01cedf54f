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
        Me.DbiSlideUserDrawn = New Dbi.WinControl.Slide.dbiSlide()
        Me.CheckBoxUserDrawnTrack = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUserDrawnAdvancedTip = New System.Windows.Forms.CheckBox()
        Me.CheckBoxUserDrawnThumb = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'DbiSlideUserDrawn
        '
        Me.DbiSlideUserDrawn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DbiSlideUserDrawn.BackColor = System.Drawing.Color.White
        Me.DbiSlideUserDrawn.BarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideUserDrawn.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideUserDrawn.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideUserDrawn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.DbiSlideUserDrawn.InnerBorder = Dbi.enumBorderType.Flat3D
        Me.DbiSlideUserDrawn.Location = New System.Drawing.Point(97, 159)
        Me.DbiSlideUserDrawn.MaskColor = System.Drawing.Color.Empty
        Me.DbiSlideUserDrawn.Maximum = 10
        Me.DbiSlideUserDrawn.Name = "DbiSlideUserDrawn"
        Me.DbiSlideUserDrawn.ShowDivisions = 1
        Me.DbiSlideUserDrawn.ShowMax = 10
        Me.DbiSlideUserDrawn.Size = New System.Drawing.Size(390, 69)
        Me.DbiSlideUserDrawn.TabIndex = 33
        Me.DbiSlideUserDrawn.TickLineColor = System.Drawing.Color.Empty
        Me.DbiSlideUserDrawn.ToolTipAdvanced = True
        Me.DbiSlideUserDrawn.ToolTipAdvancedBackColor = System.Drawing.Color.White
        Me.DbiSlideUserDrawn.ToolTipAdvancedBorderType = Dbi.enumBorderType.Flat3D
        Me.DbiSlideUserDrawn.ToolTipAdvancedFont = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DbiSlideUserDrawn.ToolTipAdvancedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DbiSlideUserDrawn.ToolTipDistance = 50
        Me.DbiSlideUserDrawn.Value = 5
        '
        'CheckBoxUserDrawnTrack
        '
        Me.CheckBoxUserDrawnTrack.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnTrack.AutoSize = True
        Me.CheckBoxUserDrawnTrack.Location = New System.Drawing.Point(574, 206)
        Me.CheckBoxUserDrawnTrack.Name = "CheckBoxUserDrawnTrack"
        Me.CheckBoxUserDrawnTrack.Size = New System.Drawing.Size(132, 22)
        Me.CheckBoxUserDrawnTrack.TabIndex = 37
        Me.CheckBoxUserDrawnTrack.Text = "User Drawn Track"
        Me.CheckBoxUserDrawnTrack.UseVisualStyleBackColor = True
        '
        'CheckBoxUserDrawnAdvancedTip
        '
        Me.CheckBoxUserDrawnAdvancedTip.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnAdvancedTip.AutoSize = True
        Me.CheckBoxUserDrawnAdvancedTip.Location = New System.Drawing.Point(574, 150)
        Me.CheckBoxUserDrawnAdvancedTip.Name = "CheckBoxUserDrawnAdvancedTip"
        Me.CheckBoxUserDrawnAdvancedTip.Size = New System.Drawing.Size(184, 22)
        Me.CheckBoxUserDrawnAdvancedTip.TabIndex = 36
        Me.CheckBoxUserDrawnAdvancedTip.Text = "User Drawn Advanced Tip"
        Me.CheckBoxUserDrawnAdvancedTip.UseVisualStyleBackColor = True
        '
        'CheckBoxUserDrawnThumb
        '
        Me.CheckBoxUserDrawnThumb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CheckBoxUserDrawnThumb.AutoSize = True
        Me.CheckBoxUserDrawnThumb.Location = New System.Drawing.Point(574, 178)
        Me.CheckBoxUserDrawnThumb.Name = "CheckBoxUserDrawnThumb"
        Me.CheckBoxUserDrawnThumb.Size = New System.Drawing.Size(144, 22)
        Me.CheckBoxUserDrawnThumb.TabIndex = 35
        Me.CheckBoxUserDrawnThumb.Text = "User Drawn Thumb"
        Me.CheckBoxUserDrawnThumb.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(3, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(927, 40)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "The dbiSlide control includes three user drawn events ... User Drawn Character, U" & _
            "ser Drawn Line Segment and User Drawn Symbol Segment, to allow the developer to " & _
            "customize the dbiDigit presentation." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ucUserDrawn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.CheckBoxUserDrawnTrack)
        Me.Controls.Add(Me.CheckBoxUserDrawnAdvancedTip)
        Me.Controls.Add(Me.CheckBoxUserDrawnThumb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DbiSlideUserDrawn)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucUserDrawn"
        Me.Size = New System.Drawing.Size(945, 455)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DbiSlideUserDrawn As Dbi.WinControl.Slide.dbiSlide
    Friend WithEvents CheckBoxUserDrawnTrack As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUserDrawnAdvancedTip As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxUserDrawnThumb As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
