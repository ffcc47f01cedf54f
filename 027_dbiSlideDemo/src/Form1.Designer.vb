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
        Me.btnFeatures = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDesc = New System.Windows.Forms.Label()
        Me.buttonPropertyGrid = New System.Windows.Forms.Button()
        Me.buttonImages = New System.Windows.Forms.Button()
        Me.buttonOptions = New System.Windows.Forms.Button()
        Me.PanelPageHost = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.buttonUserDrawn = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnFeatures
        '
        Me.btnFeatures.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFeatures.AutoSize = True
        Me.btnFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeatures.Location = New System.Drawing.Point(796, 639)
        Me.btnFeatures.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnFeatures.Name = "btnFeatures"
        Me.btnFeatures.Size = New System.Drawing.Size(79, 30)
        Me.btnFeatures.TabIndex = 3
        Me.btnFeatures.Text = "Features"
        Me.btnFeatures.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.AutoSize = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(892, 639)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(79, 30)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(317, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(657, 100)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(132, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 49)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "dbiSlide"
        '
        'lblDesc
        '
        Me.lblDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDesc.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.lblDesc.Location = New System.Drawing.Point(12, 583)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.Size = New System.Drawing.Size(959, 49)
        Me.lblDesc.TabIndex = 7
        Me.lblDesc.Text = "Description"
        Me.lblDesc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'buttonPropertyGrid
        '
        Me.buttonPropertyGrid.AutoSize = True
        Me.buttonPropertyGrid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonPropertyGrid.Location = New System.Drawing.Point(388, 120)
        Me.buttonPropertyGrid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonPropertyGrid.Name = "buttonPropertyGrid"
        Me.buttonPropertyGrid.Size = New System.Drawing.Size(103, 30)
        Me.buttonPropertyGrid.TabIndex = 36
        Me.buttonPropertyGrid.Text = "Property Grid"
        Me.buttonPropertyGrid.UseVisualStyleBackColor = True
        '
        'buttonImages
        '
        Me.buttonImages.AutoSize = True
        Me.buttonImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonImages.Location = New System.Drawing.Point(140, 120)
        Me.buttonImages.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonImages.Name = "buttonImages"
        Me.buttonImages.Size = New System.Drawing.Size(118, 30)
        Me.buttonImages.TabIndex = 35
        Me.buttonImages.Text = "dbiSlide Images"
        Me.buttonImages.UseVisualStyleBackColor = True
        '
        'buttonOptions
        '
        Me.buttonOptions.AutoSize = True
        Me.buttonOptions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonOptions.Location = New System.Drawing.Point(11, 120)
        Me.buttonOptions.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonOptions.Name = "buttonOptions"
        Me.buttonOptions.Size = New System.Drawing.Size(122, 30)
        Me.buttonOptions.TabIndex = 34
        Me.buttonOptions.Text = "dbiSlide Options"
        Me.buttonOptions.UseVisualStyleBackColor = True
        '
        'PanelPageHost
        '
        Me.PanelPageHost.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelPageHost.Location = New System.Drawing.Point(12, 158)
        Me.PanelPageHost.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PanelPageHost.Name = "PanelPageHost"
        Me.PanelPageHost.Size = New System.Drawing.Size(959, 421)
        Me.PanelPageHost.TabIndex = 33
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.SCNetLogo2
        Me.PictureBox1.Location = New System.Drawing.Point(11, 14)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'buttonUserDrawn
        '
        Me.buttonUserDrawn.AutoSize = True
        Me.buttonUserDrawn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonUserDrawn.Location = New System.Drawing.Point(264, 120)
        Me.buttonUserDrawn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.buttonUserDrawn.Name = "buttonUserDrawn"
        Me.buttonUserDrawn.Size = New System.Drawing.Size(118, 30)
        Me.buttonUserDrawn.TabIndex = 38
        Me.buttonUserDrawn.Text = "User Drawn"
        Me.buttonUserDrawn.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(983, 682)
        Me.Controls.Add(Me.buttonUserDrawn)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.buttonPropertyGrid)
        Me.Controls.Add(Me.buttonImages)
        Me.Controls.Add(Me.buttonOptions)
        Me.Controls.Add(Me.PanelPageHost)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnFeatures)
        Me.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MinimumSize = New System.Drawing.Size(999, 721)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Studio Controls for .NET - dbiSlide Demo"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFeatures As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents buttonPropertyGrid As Button
    Friend WithEvents buttonImages As Button
    Friend WithEvents buttonOptions As Button
    Friend WithEvents PanelPageHost As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents buttonUserDrawn As Button

End Class
