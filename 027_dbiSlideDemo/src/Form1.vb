Imports Dbi4.net.Controls.dbiSlideNS
Public Class Form1
    ''' <summary>
    ''' Each page is built on its first visit and then kept here, so switching back shows the same
    ''' instance with whatever state it had.
    ''' </summary>
    Dim ucPage0 As UserControl = Nothing
    Dim ucPage1 As UserControl = Nothing
    Dim ucPage2 As UserControl = Nothing
    Dim ucPage3 As UserControl = Nothing
    ''' <summary>
    ''' Opening on page 0 means the host panel and description label never stay at their designer
    ''' defaults.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pageSelected(0)
    End Sub
    ''' <summary>
    ''' On .NET Framework, Process.Start with a URL hands it to the shell, which opens it in the
    ''' default browser.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub buttonOptions_Click(sender As Object, e As EventArgs) Handles buttonOptions.Click
        pageSelected(0)
    End Sub
    Private Sub buttonImages_Click(sender As Object, e As EventArgs) Handles buttonImages.Click
        pageSelected(1)
    End Sub
    Private Sub buttonUserDrawn_Click(sender As Object, e As EventArgs) Handles buttonUserDrawn.Click
        pageSelected(2)
    End Sub
    Private Sub buttonPropertyGrid_Click(sender As Object, e As EventArgs) Handles buttonPropertyGrid.Click
        pageSelected(3)
    End Sub
    Private Sub btnFeatures_Click(sender As Object, e As EventArgs) Handles btnFeatures.Click
        System.Diagnostics.Process.Start("https://www.controls-vendor.example/ComponentPage_dbiSlide.aspx")
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Maps an index from 0 to 3 onto a page. It builds the page once, passing this form to its
    ''' constructor, then swaps it into PanelPageHost and sets the matching description. Any other
    ''' index matches no case and changes nothing.
    ''' </summary>
    Private Sub pageSelected(ByVal buttonClicked As Integer)
        Select Case buttonClicked
            Case 0
                If ucPage0 Is Nothing Then
                    ucPage0 = New ucOptions(Me)
                    ' Fill docking makes the page follow PanelPageHost, which is anchored on all
                    ' four sides, so the page resizes with the window.
                    ucPage0.Dock = DockStyle.Fill
                End If
                ' Clearing first keeps exactly one page in the host. Clear only detaches the
                ' previous page, which stays cached in its field rather than being disposed.
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage0)
                lblDesc.Text = "Place mouse over outer, thumb style, orientation or inner option item to see a description of the property ... "
            Case 1
                If ucPage1 Is Nothing Then
                    ucPage1 = New ucImages(Me)
                    ucPage1.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage1)
                lblDesc.Text = "You can use images in various parts of the slide (backgrounds, thumb, track) and all with transparency to give a clean crisp look to the control."
            Case 2
                If ucPage2 Is Nothing Then
                    ucPage2 = New ucUserDrawn(Me)
                    ucPage2.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage2)
                lblDesc.Text = "dbiSlide includes user drawn events to allow the developer to custmize the control's appearance."
            Case 3
                If ucPage3 Is Nothing Then
                    ucPage3 = New ucPropertyGrid(Me)
                    ucPage3.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage3)
                lblDesc.Text = "dbiSlide is written in Visual Studio (C#) to ensure tight integration with and adherence to the specifications of the VS development platform.  Change property values in runtime to view the effects of manipulating the control on its presentation."
        End Select
    End Sub
End Class
