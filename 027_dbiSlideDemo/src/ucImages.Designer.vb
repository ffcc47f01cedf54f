<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucImages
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelCar = New System.Windows.Forms.Label()
        Me.DbiSlideCar = New Dbi.WinControl.Slide.dbiSlide()
        Me.LabelTrain = New System.Windows.Forms.Label()
        Me.DbiSlideTrain = New Dbi.WinControl.Slide.dbiSlide()
        Me.LabelPlane = New System.Windows.Forms.Label()
        Me.DbiSlidePlane = New Dbi.WinControl.Slide.dbiSlide()
        Me.SuspendLayout()
        '
        'LabelCar
        '
        Me.LabelCar.Location = New System.Drawing.Point(14, 14)
        Me.LabelCar.Name = "LabelCar"
        Me.LabelCar.Size = New System.Drawing.Size(600, 22)
        Me.LabelCar.TabIndex = 0
        Me.LabelCar.Text = "Track image Highway, thumb image BlueCar"
        '
        'DbiSlideCar
        '
        Me.DbiSlideCar.BackColor = System.Drawing.Color.Transparent
        Me.DbiSlideCar.Location = New System.Drawing.Point(14, 40)
        Me.DbiSlideCar.Maximum = 10
        Me.DbiSlideCar.Name = "DbiSlideCar"
        Me.DbiSlideCar.Size = New System.Drawing.Size(600, 90)
        Me.DbiSlideCar.TabIndex = 1
        Me.DbiSlideCar.ThumbImage = Global.dbiSlideDemo.My.Resources.Resources.BlueCar
        Me.DbiSlideCar.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpTop
        Me.DbiSlideCar.TrackImage = Global.dbiSlideDemo.My.Resources.Resources.Highway
        Me.DbiSlideCar.Value = 2
        '
        'LabelTrain
        '
        Me.LabelTrain.Location = New System.Drawing.Point(14, 150)
        Me.LabelTrain.Name = "LabelTrain"
        Me.LabelTrain.Size = New System.Drawing.Size(600, 22)
        Me.LabelTrain.TabIndex = 2
        Me.LabelTrain.Text = "Track image TrainTrackT, thumb image train_mini"
        '
        'DbiSlideTrain
        '
        Me.DbiSlideTrain.BackColor = System.Drawing.Color.Transparent
        Me.DbiSlideTrain.Location = New System.Drawing.Point(14, 176)
        Me.DbiSlideTrain.Maximum = 10
        Me.DbiSlideTrain.Name = "DbiSlideTrain"
        Me.DbiSlideTrain.Size = New System.Drawing.Size(600, 90)
        Me.DbiSlideTrain.TabIndex = 3
        Me.DbiSlideTrain.ThumbImage = Global.dbiSlideDemo.My.Resources.Resources.train_mini
        Me.DbiSlideTrain.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpBottom
        Me.DbiSlideTrain.TrackImage = Global.dbiSlideDemo.My.Resources.Resources.TrainTrackT
        Me.DbiSlideTrain.Value = 5
        '
        'LabelPlane
        '
        Me.LabelPlane.Location = New System.Drawing.Point(640, 14)
        Me.LabelPlane.Name = "LabelPlane"
        Me.LabelPlane.Size = New System.Drawing.Size(130, 44)
        Me.LabelPlane.TabIndex = 4
        Me.LabelPlane.Text = "RunwayA, Airplane"
        '
        'DbiSlidePlane
        '
        Me.DbiSlidePlane.BackColor = System.Drawing.Color.Transparent
        Me.DbiSlidePlane.Location = New System.Drawing.Point(660, 62)
        Me.DbiSlidePlane.Maximum = 10
        Me.DbiSlidePlane.Name = "DbiSlidePlane"
        Me.DbiSlidePlane.Orientation = Dbi.WinControl.Slide.enumOrientation.Vertical
        Me.DbiSlidePlane.Size = New System.Drawing.Size(90, 330)
        Me.DbiSlidePlane.TabIndex = 5
        Me.DbiSlidePlane.ThumbImage = Global.dbiSlideDemo.My.Resources.Resources.Airplane
        Me.DbiSlidePlane.ToolTipPosition = Dbi.WinControl.Slide.enumTipsPosition.ttpLeft
        Me.DbiSlidePlane.TrackImage = Global.dbiSlideDemo.My.Resources.Resources.RunwayA
        Me.DbiSlidePlane.Value = 3
        '
        'ucImages
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.LabelCar)
        Me.Controls.Add(Me.DbiSlideCar)
        Me.Controls.Add(Me.LabelTrain)
        Me.Controls.Add(Me.DbiSlideTrain)
        Me.Controls.Add(Me.LabelPlane)
        Me.Controls.Add(Me.DbiSlidePlane)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "ucImages"
        Me.Size = New System.Drawing.Size(783, 410)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelCar As System.Windows.Forms.Label
    Friend WithEvents DbiSlideCar As Dbi.WinControl.Slide.dbiSlide
    Friend WithEvents LabelTrain As System.Windows.Forms.Label
    Friend WithEvents DbiSlideTrain As Dbi.WinControl.Slide.dbiSlide
    Friend WithEvents LabelPlane As System.Windows.Forms.Label
    Friend WithEvents DbiSlidePlane As Dbi.WinControl.Slide.dbiSlide

End Class
