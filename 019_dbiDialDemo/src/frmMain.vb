Public Class frmMain

    ''' <summary>
    ''' Each page is created only on its first selection and then kept here, so switching back shows
    ''' the same instance with whatever state the user left in it.
    ''' </summary>
    Dim ucPage0 As UserControl = Nothing
    Dim ucPage1 As UserControl = Nothing
    ''' <summary>
    ''' Showing page 0 at load means the host panel is never empty when the form first appears.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        pageSelected(0)
    End Sub
    Private Sub buttonGeneralDemo_Click(sender As System.Object, e As System.EventArgs) Handles buttonGeneralDemo.Click
        pageSelected(0)
    End Sub
    Private Sub buttonPropertyGrid_Click(sender As System.Object, e As System.EventArgs) Handles buttonPropertyGrid.Click
        pageSelected(1)
    End Sub
    Private Sub ButtonFeatures_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFeatures.Click
        ' Passing a URL to Process.Start opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.componentvendor.example/ComponentPage_Dial.aspx")
    End Sub
    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Index 0 shows the general demo page and 1 the property-grid page; any other value leaves the
    ''' host panel unchanged.
    ''' </summary>
    Private Sub pageSelected(ByVal buttonClicked As Integer)

        Select Case buttonClicked
            Case 0
                If ucPage0 Is Nothing Then
                    ucPage0 = New ucGeneral
                    ucPage0.Dock = DockStyle.Fill
                End If
                ' Clear detaches the current page without disposing it, because the field still
                ' holds it for reuse.
                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(ucPage0)

            Case 1
                If ucPage1 Is Nothing Then
                    ucPage1 = New ucPropertyGrid
                    ucPage1.Dock = DockStyle.Fill
                End If
                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(ucPage1)

        End Select
    End Sub

   
    Private Sub PictureBox1_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.componentvendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub
End Class
