<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.buttonPropertyGrid = New System.Windows.Forms.Button()
        Me.buttonDigitalClockTimer = New System.Windows.Forms.Button()
        Me.buttonGeneral = New System.Windows.Forms.Button()
        Me.PanelPageHost = New System.Windows.Forms.Panel()
        Me.ButtonUserDrawn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(125, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 49)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "dbiDigit"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(345, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(512, 60)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.AutoSize = True
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Location = New System.Drawing.Point(788, 522)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(69, 30)
        Me.ButtonClose.TabIndex = 26
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.AutoSize = True
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(705, 522)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(74, 30)
        Me.ButtonFeatures.TabIndex = 25
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'buttonPropertyGrid
        '
        Me.buttonPropertyGrid.AutoSize = True
        Me.buttonPropertyGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonPropertyGrid.Location = New System.Drawing.Point(596, 136)
        Me.buttonPropertyGrid.Name = "buttonPropertyGrid"
        Me.buttonPropertyGrid.Size = New System.Drawing.Size(103, 30)
        Me.buttonPropertyGrid.TabIndex = 32
        Me.buttonPropertyGrid.Text = "Property Grid"
        Me.buttonPropertyGrid.UseVisualStyleBackColor = True
        '
        'buttonDigitalClockTimer
        '
        Me.buttonDigitalClockTimer.AutoSize = True
        Me.buttonDigitalClockTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonDigitalClockTimer.Location = New System.Drawing.Point(218, 136)
        Me.buttonDigitalClockTimer.Name = "buttonDigitalClockTimer"
        Me.buttonDigitalClockTimer.Size = New System.Drawing.Size(212, 30)
        Me.buttonDigitalClockTimer.TabIndex = 31
        Me.buttonDigitalClockTimer.Text = "Digital Clock/Timer"
        Me.buttonDigitalClockTimer.UseVisualStyleBackColor = True
        '
        'buttonGeneral
        '
        Me.buttonGeneral.AutoSize = True
        Me.buttonGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonGeneral.Location = New System.Drawing.Point(12, 136)
        Me.buttonGeneral.Name = "buttonGeneral"
        Me.buttonGeneral.Size = New System.Drawing.Size(200, 30)
        Me.buttonGeneral.TabIndex = 30
        Me.buttonGeneral.Text = "General Demo"
        Me.buttonGeneral.UseVisualStyleBackColor = True
        '
        'PanelPageHost
        '
        Me.PanelPageHost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPageHost.Location = New System.Drawing.Point(12, 172)
        Me.PanelPageHost.Name = "PanelPageHost"
        Me.PanelPageHost.Size = New System.Drawing.Size(845, 342)
        Me.PanelPageHost.TabIndex = 27
        '
        'ButtonUserDrawn
        '
        Me.ButtonUserDrawn.AutoSize = True
        Me.ButtonUserDrawn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUserDrawn.Location = New System.Drawing.Point(436, 136)
        Me.ButtonUserDrawn.Name = "ButtonUserDrawn"
        Me.ButtonUserDrawn.Size = New System.Drawing.Size(154, 30)
        Me.ButtonUserDrawn.TabIndex = 34
        Me.ButtonUserDrawn.Text = "User Drawn"
        Me.ButtonUserDrawn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dbiDigitDemo.My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(3, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(873, 559)
        Me.Controls.Add(Me.ButtonUserDrawn)
        Me.Controls.Add(Me.buttonPropertyGrid)
        Me.Controls.Add(Me.buttonDigitalClockTimer)
        Me.Controls.Add(Me.buttonGeneral)
        Me.Controls.Add(Me.PanelPageHost)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiDigit.dll demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents buttonPropertyGrid As Button
    Friend WithEvents buttonDigitalClockTimer As Button
    Friend WithEvents buttonGeneral As Button
    Friend WithEvents PanelPageHost As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ButtonUserDrawn As Button
End Class
