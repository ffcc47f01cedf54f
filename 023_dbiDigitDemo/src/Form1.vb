''' <summary>
''' Shows one of four pages at a time in PanelPageHost. Each page is created on first use and then
''' cached in its field, so switching back to a page reuses the same instance along with its state.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Each page field stays Nothing until that page is first selected, then keeps its page for the
    ''' life of the form.
    ''' </summary>
    Private ucPage0 As UserControl = Nothing
    Private ucPage1 As UserControl = Nothing
    Private ucPage2 As UserControl = Nothing
    Private ucPage3 As UserControl = Nothing
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selecting page 0 on load means the host panel already holds a page when the form first
        ' appears.
        pageSelected(0)
    End Sub

    Private Sub ButtonFeatures_Click(sender As Object, e As EventArgs) Handles ButtonFeatures.Click
        ' Process.Start with a URL opens it through the shell, normally in the default browser.
        Process.Start("https://www.componentvendor.example/ComponentPage_Digit.aspx")
    End Sub

    Private Sub ButtonClose_Click(sender As Object, e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub buttonGeneral_Click(sender As Object, e As EventArgs) Handles buttonGeneral.Click
        pageSelected(0)
    End Sub

    Private Sub buttonDigitalClockTimer_Click(sender As Object, e As EventArgs) Handles buttonDigitalClockTimer.Click
        pageSelected(1)
    End Sub

    Private Sub ButtonUserDrawn_Click(sender As Object, e As EventArgs) Handles ButtonUserDrawn.Click
        pageSelected(2)
    End Sub

    Private Sub buttonPropertyGrid_Click(sender As Object, e As EventArgs) Handles buttonPropertyGrid.Click
        pageSelected(3)
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://www.componentvendor.example/ProductPage_StudioControls.aspx")
    End Sub

    ''' <summary>
    ''' Indexes 0 to 3 follow the order of the page buttons, and any other value matches no Case, so
    ''' the panel is left unchanged. For example, calling pageSelected(1) twice creates ucClockTimer
    ''' only once.
    ''' </summary>
    Private Sub pageSelected(buttonClicked As Integer)
        Select Case buttonClicked
            Case 0
                If ucPage0 Is Nothing Then
                    ucPage0 = New ucGeneral()
                    ' Docking is set once, at creation, so the page fills the anchored host panel
                    ' and resizes with it.
                    ucPage0.Dock = DockStyle.Fill
                End If
                ' Clear only detaches the current page without disposing it, and its field still
                ' refers to it, so it can be added back later.
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage0)
            Case 1
                If ucPage1 Is Nothing Then
                    ucPage1 = New ucClockTimer()
                    ucPage1.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage1)
            Case 2
                If ucPage2 Is Nothing Then
                    ucPage2 = New ucUserDrawn()
                    ucPage2.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage2)
            Case 3
                If ucPage3 Is Nothing Then
                    ucPage3 = New ucPropertyGrid()
                    ucPage3.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage3)
        End Select

    End Sub

End Class
