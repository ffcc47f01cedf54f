Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

Imports dbi
''' <summary>
''' Hosts five feature pages in one panel and switches among them from a row of tab buttons, with a
''' shared description label below. Every tab click and the form's Load go through pageSelected with
''' an index from 0 to 4. On first use, pageSelected builds that page's user control, passes this
''' form to it, and caches it in a matching field. Switching empties the host panel and adds the
''' cached page, so each page is built at most once and keeps its state between visits. The close
''' button and the two links work apart from page switching.
''' </summary>
Public Class Form1 

    ''' <summary>
    ''' Holds the hover instructions for page 0; only case 0 assigns it, just before showing it in
    ''' lblDescMain.
    ''' </summary>
    Dim strDescriptionInstructions As String
    ''' <summary>
    ''' These page fields use the same indexes as pageSelected: each stays Nothing until its page is
    ''' first shown, then is reused for the life of the form.
    ''' </summary>
    Dim ucPage0 As System.Windows.Forms.UserControl = Nothing
    Dim ucPage1 As System.Windows.Forms.UserControl = Nothing
    Dim ucPage2 As System.Windows.Forms.UserControl = Nothing
    Dim ucPage3 As System.Windows.Forms.UserControl = Nothing
    Dim ucPage4 As System.Windows.Forms.UserControl = Nothing

    ''' <summary>
    ''' Page 0 is built and shown on startup, so the host panel is never empty after Load.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pageSelected(0) 'select first page as default
    End Sub
   
    Private Sub buttonDefiningStyles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonDefiningStyles.Click
        pageSelected(0)
    End Sub

    Private Sub buttonImagesSounds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonImagesSounds.Click
        pageSelected(1)
    End Sub
    Private Sub buttonMasks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonMasks.Click
        pageSelected(2)
    End Sub

    Private Sub buttonSoundsTransaparency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSoundsTransaparency.Click
        pageSelected(3)
    End Sub

    Private Sub buttonPropertyGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonPropertyGrid.Click
        pageSelected(4)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' With .NET Framework defaults, Process.Start hands the URL to the shell, which opens it
        ' in the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ComponentPage_Button.aspx")
    End Sub

    ''' <summary>
    ''' buttonClicked is the page index: 0 styles, 1 images and sounds, 2 masks, 3 sounds and
    ''' transparency, 4 property grid.
    ''' </summary>
    Private Sub pageSelected(ByVal buttonClicked As Int32)
        Select Case buttonClicked

            Case 0
                ' Pages are created lazily; for example, clicking Masks twice builds
                ' ucIrregularShape once and re-adds the same instance the second time.
                If ucPage0 Is Nothing Then
                    ucPage0 = New ucDefiningStyles(Me)
                    ucPage0.Dock = DockStyle.Fill
                End If
                ' Clear only detaches the previous page from the panel; its field still references
                ' it, so it is reused rather than rebuilt.
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage0)
                strDescriptionInstructions = "Place mouse over border or button option item label to see a description of the property ... "
                lblDescMain.Text = strDescriptionInstructions

            Case 1
                If ucPage1 Is Nothing Then
                    ucPage1 = New ucImagesSounds(Me)
                    ucPage1.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage1)
                lblDescMain.Text = "dbiButton's Picture, PictureOver, PictureDown, and PictureDisabled properties allow the developer to customize the appearance of each button state.  Together with support for transparency and the control's sound properties dbiButton provides for a dynamic presentation surface."

            Case 2
                If ucPage2 Is Nothing Then
                    ucPage2 = New ucIrregularShape(Me)
                    ucPage2.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage2)
                lblDescMain.Text = "dbiButton's Picture, PictureOver, PictureDown, and PictureMask properties allow the developer to apply advanced styles and skins to the standard button object."

            Case 3
                If ucPage3 Is Nothing Then
                    ucPage3 = New ucSoundTransparency(Me)
                    ucPage3.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage3)
                lblDescMain.Text = "dbiButton allows the developer to add sound to a button's events and transparency to its presentation.  NOTE: If you have a sound card you will hear a different sound when the mouse moves over a button and when it is clicked on.  dbiButton supports transparency by setting the BackColor to transparent allowing the underlying image to be displayed through the button giving it the appearance of embedding it in the form's background.  Different images in the Picture and PictureOver properties change the button's appearance as the mouse passes over it."

            Case 4
                If ucPage4 Is Nothing Then
                    ucPage4 = New ucPropertyGrid(Me)
                    ucPage4.Dock = DockStyle.Fill
                End If
                PanelPageHost.Controls.Clear()
                PanelPageHost.Controls.Add(ucPage4)
                lblDescMain.Text = "dbiButton is written in Visual Studio (C#) to ensure tight integration with and adherence to the specifications of the VS development platform.  Change property values in runtime to view the effects of manipulating the control on its presentation."

            ' Any index outside 0 to 4 only blanks the description and leaves whatever page is
            ' currently hosted.
            Case Else
                lblDescMain.Text = ""

        End Select
    End Sub

    ''' <summary>
    ''' The logo image doubles as a link to the product page.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_Controls.aspx")
    End Sub

End Class
