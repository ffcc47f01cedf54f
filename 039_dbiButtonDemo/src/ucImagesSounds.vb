''' <summary>
''' Hosts the demo buttons, which are wired up in the designer file; the handlers below only change
''' the sample button DbiButtonImage and the enabled state of DbiButtonImages.
''' </summary>
Public Class ucImagesSounds
    ''' <summary>
    ''' Holds the host form passed to the constructor; nothing in this class reads it.
    ''' </summary>
    Private _myHost As Form1

    ''' <summary>
    ''' InitializeComponent must run first, because it creates every control the handlers below use.
    ''' </summary>
    Public Sub New(ByVal myHostForm As Form1)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _myHost = myHostForm
    End Sub

    Private Sub cboPicPosition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPicPosition.SelectedIndexChanged
        ' The cases match the combo's item strings exactly. Any other text leaves PicPosition as
        ' it is. The starting text "TopCenter" matches the PicPosition set in the designer, so the
        ' two agree before the user picks anything.
        Select Case cboPicPosition.Text
            Case "BottomCenter"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.BottomCenter
            Case "BottomLeft"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.BottomLeft
            Case "BottomRight"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.BottomRight
            Case "MiddleCenter"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.MiddleCenter
            Case "MiddleLeft"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.MiddleLeft
            Case "MiddleRight"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.MiddleRight
            Case "TopCenter"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.TopCenter
            Case "TopLeft"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.TopLeft
            Case "TopRight"
                Me.DbiButtonImage.PicPosition = Drawing.ContentAlignment.TopRight
        End Select
    End Sub

    Private Sub cboTextPosition_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTextPosition.SelectedIndexChanged
        ' Works the same way as the picture handler, but sets TextAlign. The starting text
        ' "BottomCenter" matches the designer's TextAlign.
        Select Case cboTextPosition.Text
            Case "BottomCenter"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.BottomCenter
            Case "BottomLeft"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.BottomLeft
            Case "BottomRight"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.BottomRight
            Case "MiddleCenter"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.MiddleCenter
            Case "MiddleLeft"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.MiddleLeft
            Case "MiddleRight"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.MiddleRight
            Case "TopCenter"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.TopCenter
            Case "TopLeft"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.TopLeft
            Case "TopRight"
                Me.DbiButtonImage.TextAlign = Drawing.ContentAlignment.TopRight
        End Select
    End Sub

    ''' <summary>
    ''' Checked is not tested, so this also runs when Help is cleared. The sample button shows
    ''' whichever picture and caption were set by the last handler to run. Help starts checked, and
    ''' its caption matches the designer's "Help".
    ''' </summary>
    Private Sub RadioButtonHelp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHelp.CheckedChanged
        Me.DbiButtonImage.Picture = My.Resources.HelpXP
        Me.DbiButtonImage.Text = "Help"
    End Sub

    Private Sub RadioButtonPrint_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonPrint.CheckedChanged
        Me.DbiButtonImage.Picture = My.Resources.Print
        Me.DbiButtonImage.Text = "Print"
    End Sub

    Private Sub RadioButtonNetwork_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNetwork.CheckedChanged
        Me.DbiButtonImage.Picture = My.Resources.Network
        Me.DbiButtonImage.Text = "Network"
    End Sub

    Private Sub CheckBoxDisabled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxDisabled.CheckedChanged
        ' The check box works inversely: checked means disabled. When disabled, the button can
        ' fall back to the PictureDisable image set in the designer.
        Me.DbiButtonImages.Enabled = Not Me.CheckBoxDisabled.Checked
    End Sub
End Class
