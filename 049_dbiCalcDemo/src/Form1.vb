Imports System
Imports System.Windows
Imports System.Windows.Forms
Imports dbiCtl4Net
Imports dbiCalcLib


Public Partial Class Form1
    Inherits Form
    ''' <summary>
    ''' Each page is built the first time it is chosen and then kept, so returning to it shows the
    ''' same instance with its state intact; these stay Nothing until their page is first selected.
    ''' </summary>
    Private ucPage0 As UserControl = Nothing
    Private ucPage1 As UserControl = Nothing
    Private ucPage2 As UserControl = Nothing
    Private ucPage3 As UserControl = Nothing

    ' constructor
    Public Sub New()
        InitializeComponent()
    End Sub

    ' Methods

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Opening on page 0 means the host panel already holds a page when the window first
        ' appears.
        pageSelected(0)
    End Sub

    Private Sub buttonFormattingAndFunction_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonFormattingAndFunction.Click
        pageSelected(0)
    End Sub

    Private Sub buttonDropDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonDropDown.Click
        pageSelected(1)
    End Sub

    Private Sub buttonUserDrawn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonUserDrawn.Click
        pageSelected(2)
    End Sub

    Private Sub buttonPropertyGrid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles buttonPropertyGrid.Click
        pageSelected(3)
    End Sub

    Private Sub ButtonClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonFeatures.Click
        ' Process.Start hands the address to the shell, which opens it in the default browser.
        Process.Start("https://www.controls-vendor.example/ComponentPage_Calculator.aspx")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub


    ''' <summary>
    ''' Public so pages that are given this form can call it; for example, 3 gives 9.
    ''' </summary>
    Public Function SquareNumber(ByVal dblNumber2Square As Double) As Double
        Return dblNumber2Square * dblNumber2Square ' just to show that any function can actually be used
    End Function
    ''' <summary>
    ''' Plain Double arithmetic with no range check: 2 gives 8, while 1E+103 cubed exceeds the
    ''' Double maximum and yields Infinity.
    ''' </summary>
    Public Function CubeNumber(ByVal dblNumber2Cube As Double) As Double
        Return dblNumber2Cube * dblNumber2Cube * dblNumber2Cube ' Just to show fn key processing works.
    End Function

    ' 0 = Formatting and function keys
    ' 1 = ucDropDown
    Private Sub pageSelected(ByVal buttonClicked As Int32)
        ' Values 0 to 3 match the four page buttons; any other value matches no case and leaves
        ' the current page shown.
        Select Case buttonClicked
            Case 0
                If Me.ucPage0 Is Nothing Then
                    Me.ucPage0 = New ucFormattingFunctionKeys(Me)
                    ' Fill docking makes the page follow the panel, which is anchored on all sides
                    ' and so resizes with the window.
                    Me.ucPage0.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                ' Clearing first keeps exactly one page in the panel; Clear removes the controls
                ' without disposing them, so a cached page can be added again later.
                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(Me.ucPage0)



            Case 1
                If Me.ucPage1 Is Nothing Then
                    ' Like the formatting page, this page receives the form itself, whereas the
                    ' user-drawn and property-grid pages are built without it.
                    Me.ucPage1 = New ucDropDown(Me)
                    Me.ucPage1.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(Me.ucPage1)


            Case 2
                If Me.ucPage2 Is Nothing Then
                    Me.ucPage2 = New ucUserDrawn()
                    Me.ucPage2.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(Me.ucPage2)

            Case 3
                If Me.ucPage3 Is Nothing Then
                    Me.ucPage3 = New ucPropertyGrid()
                    Me.ucPage3.Dock = System.Windows.Forms.DockStyle.Fill
                End If

                Me.PanelPageHost.Controls.Clear()
                Me.PanelPageHost.Controls.Add(Me.ucPage3)

        End Select
    End Sub


End Class
