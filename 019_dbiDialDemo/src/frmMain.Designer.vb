<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.ButtonFeatures = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.buttonPropertyGrid = New System.Windows.Forms.Button
        Me.buttonGeneralDemo = New System.Windows.Forms.Button
        Me.PanelPageHost = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Location = New System.Drawing.Point(841, 512)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(79, 36)
        Me.ButtonClose.TabIndex = 25
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(751, 512)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 36)
        Me.ButtonFeatures.TabIndex = 24
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(365, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(554, 102)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(140, 42)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 49)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "dbiDial"
        '
        'buttonPropertyGrid
        '
        Me.buttonPropertyGrid.AutoSize = True
        Me.buttonPropertyGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonPropertyGrid.Location = New System.Drawing.Point(147, 140)
        Me.buttonPropertyGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonPropertyGrid.Name = "buttonPropertyGrid"
        Me.buttonPropertyGrid.Size = New System.Drawing.Size(200, 36)
        Me.buttonPropertyGrid.TabIndex = 30
        Me.buttonPropertyGrid.Text = "dbiDial Property Grid"
        Me.buttonPropertyGrid.UseVisualStyleBackColor = True
        '
        'buttonGeneralDemo
        '
        Me.buttonGeneralDemo.AutoSize = True
        Me.buttonGeneralDemo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonGeneralDemo.Location = New System.Drawing.Point(12, 140)
        Me.buttonGeneralDemo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonGeneralDemo.Name = "buttonGeneralDemo"
        Me.buttonGeneralDemo.Size = New System.Drawing.Size(128, 36)
        Me.buttonGeneralDemo.TabIndex = 29
        Me.buttonGeneralDemo.Text = "General Demo"
        Me.buttonGeneralDemo.UseVisualStyleBackColor = True
        '
        'PanelPageHost
        '
        Me.PanelPageHost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPageHost.Location = New System.Drawing.Point(12, 184)
        Me.PanelPageHost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelPageHost.Name = "PanelPageHost"
        Me.PanelPageHost.Size = New System.Drawing.Size(907, 310)
        Me.PanelPageHost.TabIndex = 28
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dbiDialDemo.My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(936, 557)
        Me.Controls.Add(Me.buttonPropertyGrid)
        Me.Controls.Add(Me.buttonGeneralDemo)
        Me.Controls.Add(Me.PanelPageHost)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiDial.dll demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents buttonPropertyGrid As System.Windows.Forms.Button
    Friend WithEvents buttonGeneralDemo As System.Windows.Forms.Button
    Friend WithEvents PanelPageHost As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
