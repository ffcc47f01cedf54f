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
        Me.lblDescMain = New System.Windows.Forms.Label()
        Me.ButtonFeatures = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.PanelPageHost = New System.Windows.Forms.Panel()
        Me.buttonDefiningStyles = New System.Windows.Forms.Button()
        Me.buttonImagesSounds = New System.Windows.Forms.Button()
        Me.buttonMasks = New System.Windows.Forms.Button()
        Me.buttonSoundsTransaparency = New System.Windows.Forms.Button()
        Me.buttonPropertyGrid = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(123, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 49)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "dbiButton"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(321, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(674, 83)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'lblDescMain
        '
        Me.lblDescMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDescMain.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescMain.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDescMain.Location = New System.Drawing.Point(14, 655)
        Me.lblDescMain.Name = "lblDescMain"
        Me.lblDescMain.Size = New System.Drawing.Size(981, 104)
        Me.lblDescMain.TabIndex = 3
        Me.lblDescMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonFeatures
        '
        Me.ButtonFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFeatures.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonFeatures.Location = New System.Drawing.Point(817, 763)
        Me.ButtonFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonFeatures.Name = "ButtonFeatures"
        Me.ButtonFeatures.Size = New System.Drawing.Size(79, 30)
        Me.ButtonFeatures.TabIndex = 4
        Me.ButtonFeatures.Text = "Features"
        Me.ButtonFeatures.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonClose.Location = New System.Drawing.Point(916, 763)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(79, 30)
        Me.ButtonClose.TabIndex = 5
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'PanelPageHost
        '
        Me.PanelPageHost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPageHost.Location = New System.Drawing.Point(14, 137)
        Me.PanelPageHost.Name = "PanelPageHost"
        Me.PanelPageHost.Size = New System.Drawing.Size(981, 515)
        Me.PanelPageHost.TabIndex = 6
        '
        'buttonDefiningStyles
        '
        Me.buttonDefiningStyles.AutoSize = True
        Me.buttonDefiningStyles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonDefiningStyles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonDefiningStyles.Location = New System.Drawing.Point(14, 101)
        Me.buttonDefiningStyles.Name = "buttonDefiningStyles"
        Me.buttonDefiningStyles.Size = New System.Drawing.Size(112, 30)
        Me.buttonDefiningStyles.TabIndex = 7
        Me.buttonDefiningStyles.Text = "Defining Styles"
        Me.buttonDefiningStyles.UseVisualStyleBackColor = True
        '
        'buttonImagesSounds
        '
        Me.buttonImagesSounds.AutoSize = True
        Me.buttonImagesSounds.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonImagesSounds.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonImagesSounds.Location = New System.Drawing.Point(132, 101)
        Me.buttonImagesSounds.Name = "buttonImagesSounds"
        Me.buttonImagesSounds.Size = New System.Drawing.Size(175, 30)
        Me.buttonImagesSounds.TabIndex = 8
        Me.buttonImagesSounds.Text = "Using Images and Sounds"
        Me.buttonImagesSounds.UseVisualStyleBackColor = True
        '
        'buttonMasks
        '
        Me.buttonMasks.AutoSize = True
        Me.buttonMasks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonMasks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonMasks.Location = New System.Drawing.Point(313, 101)
        Me.buttonMasks.Name = "buttonMasks"
        Me.buttonMasks.Size = New System.Drawing.Size(200, 30)
        Me.buttonMasks.TabIndex = 9
        Me.buttonMasks.Text = "Using Irregular Shaped Masks"
        Me.buttonMasks.UseVisualStyleBackColor = True
        '
        'buttonSoundsTransaparency
        '
        Me.buttonSoundsTransaparency.AutoSize = True
        Me.buttonSoundsTransaparency.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonSoundsTransaparency.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonSoundsTransaparency.Location = New System.Drawing.Point(519, 101)
        Me.buttonSoundsTransaparency.Name = "buttonSoundsTransaparency"
        Me.buttonSoundsTransaparency.Size = New System.Drawing.Size(212, 30)
        Me.buttonSoundsTransaparency.TabIndex = 10
        Me.buttonSoundsTransaparency.Text = "Using Sounds and Transparency"
        Me.buttonSoundsTransaparency.UseVisualStyleBackColor = True
        '
        'buttonPropertyGrid
        '
        Me.buttonPropertyGrid.AutoSize = True
        Me.buttonPropertyGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonPropertyGrid.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.buttonPropertyGrid.Location = New System.Drawing.Point(737, 101)
        Me.buttonPropertyGrid.Name = "buttonPropertyGrid"
        Me.buttonPropertyGrid.Size = New System.Drawing.Size(103, 30)
        Me.buttonPropertyGrid.TabIndex = 11
        Me.buttonPropertyGrid.Text = "Property Grid"
        Me.buttonPropertyGrid.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(15, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1014, 806)
        Me.Controls.Add(Me.buttonPropertyGrid)
        Me.Controls.Add(Me.buttonSoundsTransaparency)
        Me.Controls.Add(Me.buttonMasks)
        Me.Controls.Add(Me.buttonImagesSounds)
        Me.Controls.Add(Me.buttonDefiningStyles)
        Me.Controls.Add(Me.PanelPageHost)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonFeatures)
        Me.Controls.Add(Me.lblDescMain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(1030, 845)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiButton.dll demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDescMain As System.Windows.Forms.Label
    Friend WithEvents ButtonFeatures As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents PanelPageHost As System.Windows.Forms.Panel
    Friend WithEvents buttonDefiningStyles As System.Windows.Forms.Button
    Friend WithEvents buttonImagesSounds As System.Windows.Forms.Button
    Friend WithEvents buttonMasks As System.Windows.Forms.Button
    Friend WithEvents buttonSoundsTransaparency As System.Windows.Forms.Button
    Friend WithEvents buttonPropertyGrid As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
