Imports Dbi.WinControl.Label
Public Class Form1

	''' <summary>
	''' Runs once before the form is shown and sets up the alignment list and the main label's
	''' starting shadow colour and mnemonic mode.
	''' </summary>
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		comboAlign.Items.Add("0 - Top Left")
		comboAlign.Items.Add("1 - Top Center")
		comboAlign.Items.Add("2 - Top Right")
		comboAlign.Items.Add("3 - Middle Left")
		comboAlign.Items.Add("4 - Middle Center")
		comboAlign.Items.Add("5 - Middle Right")
		comboAlign.Items.Add("6 - Bottom Left")
		comboAlign.Items.Add("7 - Bottom Center")
		comboAlign.Items.Add("8 - Bottom Right")
		' Index 4 matches "4 - Middle Center". Changing the index from -1 raises
		' comboAlign_SelectedIndexChanged, so the label starts centred without a separate
		' assignment.
		comboAlign.SelectedIndex = 4
		dbiLabel1.ShadowColor = Color.FromArgb(255, 92, 92, 92)
		' Matches checkMnemonic, which the designer sets to checked, so the checkbox and the label
		' agree from the start. The starting text "dbi&Label Demonstration" contains the & that
		' this setting governs.
		dbiLabel1.UseMnemonic = True
	End Sub

	Private Sub checkBorder_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBorder.CheckedChanged
		If checkBorder.Checked = True Then
			dbiLabel1.TextBorderColor = Color.Red
		Else
			' Color.Empty is the label's designer value, so unchecking returns it to its starting
			' look.
			dbiLabel1.TextBorderColor = Color.Empty
		End If
	End Sub

	Private Sub checkShadow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkShadow.CheckedChanged
		If checkShadow.Checked = True Then
			dbiLabel1.ShadowText = True
		Else
			dbiLabel1.ShadowText = False
		End If
	End Sub

	Private Sub checkWordWrap_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkWordWrap.CheckedChanged
		If checkWordWrap.Checked = True Then
			dbiLabel1.WordWrap = True
		Else
			dbiLabel1.WordWrap = False
		End If
	End Sub

	Private Sub checkEllipsis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkEllipsis.CheckedChanged
		If checkEllipsis.Checked = True Then
			dbiLabel1.AutoEllipsis = True
		Else
			dbiLabel1.AutoEllipsis = False
		End If
	End Sub

	Private Sub checkMnemonic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkMnemonic.CheckedChanged
		If checkMnemonic.Checked = True Then
			dbiLabel1.UseMnemonic = True
		Else
			dbiLabel1.UseMnemonic = False
		End If
	End Sub

	Private Sub checkBrush_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkBrush.CheckedChanged
		If checkBrush.Checked = True Then
			' Switches between textured and solid fill for the label's text. What texture is drawn
			' comes from the control's own settings, not from this form.
			dbiLabel1.TextBrushType = enumBrushType.Texture
		Else
			dbiLabel1.TextBrushType = enumBrushType.Solid
		End If
	End Sub

	Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
		Me.Close()
	End Sub

	Private Sub textBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles textBox1.TextChanged
		' The label copies the box on every keystroke. Both start with the same designer text, so
		' they match before the user types.
		dbiLabel1.Text = textBox1.Text
	End Sub

	''' <summary>
	''' The index order must follow the items added in Form1_Load. The final Else covers index 8 and
	''' also -1 (no selection), both of which give BottomRight.
	''' </summary>
	Private Sub comboAlign_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles comboAlign.SelectedIndexChanged
		If comboAlign.SelectedIndex = 0 Then
			dbiLabel1.TextAlign = ContentAlignment.TopLeft
		ElseIf comboAlign.SelectedIndex = 1 Then
			dbiLabel1.TextAlign = ContentAlignment.TopCenter
		ElseIf comboAlign.SelectedIndex = 2 Then
			dbiLabel1.TextAlign = ContentAlignment.TopRight
		ElseIf comboAlign.SelectedIndex = 3 Then
			dbiLabel1.TextAlign = ContentAlignment.MiddleLeft
		ElseIf comboAlign.SelectedIndex = 4 Then
			dbiLabel1.TextAlign = ContentAlignment.MiddleCenter
		ElseIf comboAlign.SelectedIndex = 5 Then
			dbiLabel1.TextAlign = ContentAlignment.MiddleRight
		ElseIf comboAlign.SelectedIndex = 6 Then
			dbiLabel1.TextAlign = ContentAlignment.BottomLeft
		ElseIf comboAlign.SelectedIndex = 7 Then
			dbiLabel1.TextAlign = ContentAlignment.BottomCenter
		Else
			dbiLabel1.TextAlign = ContentAlignment.BottomRight
		End If
	End Sub

	Private Sub trackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles trackBar1.Scroll
		' The designer sets Maximum to 360 and leaves Minimum at its default of 0, so the angle
		' stays within 0–360. Scroll fires only on user moves, not when Value is set in code.
		dbiLabel1.TextAngle = trackBar1.Value
	End Sub

	Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
		' Passing a URL to Process.Start opens it with the system's default browser.
		System.Diagnostics.Process.Start("https://www.controls-vendor.example/ComponentPage_Label.aspx")
	End Sub

End Class
