<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.buttonFormattingAndFunction = New System.Windows.Forms.Button()
        Me.PanelPageHost = New System.Windows.Forms.Panel()
        Me.buttonDropDown = New System.Windows.Forms.Button()
        Me.buttonPropertyGrid = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.buttonUserDrawn = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(142, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 49)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "dbiCalc"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(322, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(551, 90)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.Location = New System.Drawing.Point(794, 652)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(79, 29)
        Me.ButtonClose.TabIndex = 24
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.Location = New System.Drawing.Point(708, 652)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 29)
        Me.ButtonFeatures.TabIndex = 23
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'buttonFormattingAndFunction
        '
        Me.buttonFormattingAndFunction.AutoSize = True
        Me.buttonFormattingAndFunction.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonFormattingAndFunction.Location = New System.Drawing.Point(16, 113)
        Me.buttonFormattingAndFunction.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonFormattingAndFunction.Name = "buttonFormattingAndFunction"
        Me.buttonFormattingAndFunction.Size = New System.Drawing.Size(212, 30)
        Me.buttonFormattingAndFunction.TabIndex = 25
        Me.buttonFormattingAndFunction.Text = "Formatting and Function Keys"
        Me.buttonFormattingAndFunction.UseVisualStyleBackColor = True
        '
        'PanelPageHost
        '
        Me.PanelPageHost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPageHost.Location = New System.Drawing.Point(16, 148)
        Me.PanelPageHost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelPageHost.Name = "PanelPageHost"
        Me.PanelPageHost.Size = New System.Drawing.Size(857, 495)
        Me.PanelPageHost.TabIndex = 26
        '
        'buttonDropDown
        '
        Me.buttonDropDown.AutoSize = True
        Me.buttonDropDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonDropDown.Location = New System.Drawing.Point(234, 113)
        Me.buttonDropDown.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonDropDown.Name = "buttonDropDown"
        Me.buttonDropDown.Size = New System.Drawing.Size(161, 30)
        Me.buttonDropDown.TabIndex = 27
        Me.buttonDropDown.Text = "dbiCalc as a drop down"
        Me.buttonDropDown.UseVisualStyleBackColor = True
        '
        'buttonPropertyGrid
        '
        Me.buttonPropertyGrid.AutoSize = True
        Me.buttonPropertyGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonPropertyGrid.Location = New System.Drawing.Point(519, 113)
        Me.buttonPropertyGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonPropertyGrid.Name = "buttonPropertyGrid"
        Me.buttonPropertyGrid.Size = New System.Drawing.Size(103, 30)
        Me.buttonPropertyGrid.TabIndex = 28
        Me.buttonPropertyGrid.Text = "Property Grid"
        Me.buttonPropertyGrid.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.dbiCalcDemo.My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(16, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'buttonUserDrawn
        '
        Me.buttonUserDrawn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonUserDrawn.Location = New System.Drawing.Point(401, 113)
        Me.buttonUserDrawn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonUserDrawn.Name = "buttonUserDrawn"
        Me.buttonUserDrawn.Size = New System.Drawing.Size(112, 30)
        Me.buttonUserDrawn.TabIndex = 30
        Me.buttonUserDrawn.Text = "User Drawn"
        Me.buttonUserDrawn.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(885, 690)
        Me.Controls.Add(Me.buttonUserDrawn)
        Me.Controls.Add(Me.buttonPropertyGrid)
        Me.Controls.Add(Me.buttonDropDown)
        Me.Controls.Add(Me.PanelPageHost)
        Me.Controls.Add(Me.buttonFormattingAndFunction)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(901, 729)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiCalc.dll Demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents buttonFormattingAndFunction As System.Windows.Forms.Button
    Friend WithEvents PanelPageHost As System.Windows.Forms.Panel
    Friend WithEvents buttonDropDown As System.Windows.Forms.Button
    Friend WithEvents buttonPropertyGrid As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents buttonUserDrawn As System.Windows.Forms.Button

End Class
