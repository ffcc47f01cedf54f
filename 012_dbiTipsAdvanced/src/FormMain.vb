Imports Dbi.BaseControl
Imports Dbi.WinControl
Imports Dbi.WinControl.Tips

Public Class FormMain
    ''' <summary>
    ''' Sets the tip component's header image to the first ImageList1 entry, keyed
    ''' "DbiBannerBlue_16p.bmp" in the designer, so every tip this component draws uses it.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If _96120DPI.testDPISetting(Me) = 120 Then
            _96120DPI.hookFormObjects(Me, 1, 2)
        End If

        'Add the header image
        DbiTips1.HeaderImage = ImageList1.Images(0)
    End Sub

    Private Sub pictureBoxLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("https://www.controls-vendor.example")
    End Sub

    ''' <summary>
    ''' Builds a mailto URI from a fixed address, a subject and a body holding the form's caption
    ''' ("dbiTips Advanced Demo" from the designer), then hands it to the shell so the default mail
    ''' handler opens a new message.
    ''' </summary>
    Private Sub LinkLabelSendFeedBack_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelSendFeedBack.LinkClicked
        Dim mailTo As String = "mailto:support@controls-vendor.example"
        Dim subjectLine As String = "?subject=Feedback Submission - dbiTips VB.NET Sample Application"
        Dim bodyText As String = "&body=" & Me.Text
        Process.Start(mailTo & subjectLine & bodyText)
    End Sub

    Private Sub LinkLabelCTNETWebsite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelCTNETWebsite.LinkClicked
        Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the list when it raises FirstDraw. LoadShipments never clears the list, so any later
    ''' call appends another eight rows.
    ''' </summary>
    Private Sub DbiList1_FirstDraw(sender As Object, e As EventArgs) Handles DbiList1.FirstDraw

        LoadShipments()

    End Sub

    ''' <summary>
    ''' Each item's Text holds three semicolon-separated fields in the order of the designer's
    ''' columns (arrival, carrier, load weight). Tag holds the invoice lines joined by vbCrLf.
    ''' makeTip reads Text through getCarrier and draws Tag as the tip body. Items 5 to 8 repeat the
    ''' schedule of items 1 to 4 with different invoice numbers.
    ''' </summary>
    Public Sub LoadShipments()
        ' All arrivals are offsets from 1 November of the current year at 10:15.
        Dim baseDate As DateTime = New DateTime(Today.Year, 11, 1, 10, 15, 0)

        Dim ttpItem1 As dbiNodeItem = New dbiNodeItem()
        ttpItem1.Text = baseDate.ToLongDateString & " " & baseDate.ToShortTimeString & ";FastTrans;42,000 lbs"
        ttpItem1.Tag = "Invoice 11159 - 42,000 1bs Lettuce"
        DbiList1.Items.Add(ttpItem1)

        Dim ttpItem2 As dbiNodeItem = New dbiNodeItem()
        ' The date and the time come from different offsets. AddDays(1) gives 2 November, while
        ' AddHours(2) on baseDate gives 12:15, so the row reads as 2 November at 12:15.
        ttpItem2.Text = baseDate.AddDays(1).ToLongDateString & " " & baseDate.AddHours(2).ToShortTimeString & ";Northern Freight;40,700 lbs"
        ttpItem2.Tag = "Invoice 11259 - 6,000 1bs Lettuce" & vbCrLf & "Invoice 14337 - 29,500 lbs Potatoes" & vbCrLf & "Invoice 12498 - 5,200 lbs Corn"
        DbiList1.Items.Add(ttpItem2)

        Dim ttpItem3 As dbiNodeItem = New dbiNodeItem()
        ttpItem3.Text = baseDate.AddDays(2).ToLongDateString & " " & baseDate.AddHours(1).ToShortTimeString & ";Commercial One;36,095 lbs"
        ttpItem3.Tag = "Invoice 12159 - 12,000 1bs Bananas" & vbCrLf & "Invoice 11237 - 10,000 lbs Oranges" & vbCrLf & "Invoice 12928 - 14,095 lbs Apples"
        DbiList1.Items.Add(ttpItem3)

        Dim ttpItem4 As dbiNodeItem = New dbiNodeItem()
        ttpItem4.Text = baseDate.AddDays(2).ToLongDateString & " " & baseDate.AddHours(4).ToShortTimeString & ";Galaxy Transport;39,795 lbs"
        ttpItem4.Tag = "Invoice 13159 - 17,000 1bs Asparagus" & vbCrLf & "Invoice 13337 - 10,000 lbs Green Peppers" & vbCrLf & "Invoice 12398 - 12,795 lbs Celery"
        DbiList1.Items.Add(ttpItem4)

        Dim ttpItem5 As dbiNodeItem = New dbiNodeItem()
        ttpItem5.Text = baseDate.ToLongDateString & " " & baseDate.ToShortTimeString & ";FastTrans;42,000 lbs"
        ttpItem5.Tag = "Invoice 14159 - 42,000 1bs Lettuce"
        DbiList1.Items.Add(ttpItem5)

        Dim ttpItem6 As dbiNodeItem = New dbiNodeItem()
        ttpItem6.Text = baseDate.AddDays(1).ToLongDateString & " " & baseDate.AddHours(2).ToShortTimeString & ";Northern Freight;40,700 lbs"
        ttpItem6.Tag = "Invoice 15159 - 6,000 1bs Lettuce" & vbCrLf & "Invoice 11357 - 29,500 lbs Potatoes" & vbCrLf & "Invoice 12598 - 5,200 lbs Corn"
        DbiList1.Items.Add(ttpItem6)

        Dim ttpItem7 As dbiNodeItem = New dbiNodeItem()
        ttpItem7.Text = baseDate.AddDays(2).ToLongDateString & " " & baseDate.AddHours(1).ToShortTimeString & ";Commercial One;36,095 lbs"
        ttpItem7.Tag = "Invoice 16159 - 12,000 1bs Bananas" & vbCrLf & "Invoice 11367 - 10,000 lbs Oranges" & vbCrLf & "Invoice 16998 - 14,095 lbs Apples"
        DbiList1.Items.Add(ttpItem7)

        Dim ttpItem8 As dbiNodeItem = New dbiNodeItem()
        ttpItem8.Text = baseDate.AddDays(2).ToLongDateString & " " & baseDate.AddHours(4).ToShortTimeString & ";Galaxy Transport;39,795 lbs"
        ttpItem8.Tag = "Invoice 17159 - 17,000 1bs Asparagus" & vbCrLf & "Invoice 11737 - 10,000 lbs Green Peppers" & vbCrLf & "Invoice 17998 - 12,795 lbs Celery"
        DbiList1.Items.Add(ttpItem8)
    End Sub

    ''' <summary>
    ''' Hides any open tip and defers building the new one to the next Timer1 tick, which fires
    ''' after this handler returns. The designer sets no interval, so the Windows Forms default of
    ''' 100 ms applies.
    ''' </summary>
    Private Sub DbiList1_NodeClick(sender As Object, e As NodeClickEventArgs) Handles DbiList1.NodeClick

        DbiTips1.Hide()

        Timer1.Enabled = True

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Disabling the timer first makes each click produce exactly one tick and one tip.
        Timer1.Enabled = False

        ' Forces an immediate repaint of the form, so the area under the hidden tip is redrawn
        ' before the new tip appears.
        Me.Refresh()

        ' With no selection, no tip is shown.
        If DbiList1.SelectedItems.Count > 0 Then
            'Display the tip using the custom tip content
            Dim shipment As dbiNodeItem = DbiList1.SelectedItems(0)

            Dim myTip As dbiTipsObject = makeTip(shipment)
            If CheckBoxDisplayOutsideList.Checked Then
                ' X is the form's screen left plus the list's right edge, ignoring the window
                ' border. For example, a form at X=100 gives 100 + 391 + 482 = 973. Y follows the
                ' mouse's current screen position.
                DbiTips1.Show(myTip, Me.Location.X + DbiList1.Left + DbiList1.Width, MousePosition.Y, DbiList1)
            Else
                DbiTips1.Show(myTip, DbiList1)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Draws the truck template onto a new 402×120 bitmap. The template fills only 118 rows, so the
    ''' bottom two rows keep the bitmap's initial pixels. The carrier and invoice text are painted
    ''' on top, and the result is returned as an image-only tip.
    ''' </summary>
    Private Function makeTip(ByVal node2Tip As dbiNodeItem) As dbiTipsObject
        Dim myTip As New dbiTipsObject

        'Make a custom screen tip from a bmp of a truck and fill it with information from the list
        Dim myBMP As New Bitmap(402, 120)

        Dim myImage As Graphics = Graphics.FromImage(myBMP)
        myImage.DrawImage(My.Resources.truck_template, 0, 0, 402, 118)

        Dim bodyFnt As Font = DbiTips1.BodyFont
        Dim headerFnt As Font = New Font("Segoe UI", 8, FontStyle.Bold, GraphicsUnit.Point)
        ' The carrier is drawn gold at (125,22), and the Tag lines are drawn orange from (140,36)
        ' down, one line per vbCrLf.
        myImage.DrawString(getCarrier(node2Tip.Text), headerFnt, Brushes.Gold, 125, 22)
        myImage.DrawString(node2Tip.Tag.ToString, bodyFnt, Brushes.Orange, 140, 36)
        headerFnt.Dispose()
        myImage.Dispose()

        myTip.BodyImage = myBMP
        myTip.ImageOnly = True
        ' Overrides, for this tip only, the component-wide Fuchsia MaskColor and the AutoPopDelay
        ' of 10000 set in the designer.
        myTip.MaskColor = Color.White

        myTip.AutoPopDelay = 0

        Return myTip
    End Function

    ''' <summary>
    ''' Returns the second semicolon field, so "…;FastTrans;42,000 lbs" yields "FastTrans". Text
    ''' with no semicolon throws IndexOutOfRangeException.
    ''' </summary>
    Private Function getCarrier(ByVal nodeText2Parse As String) As String
        Dim retCarrier As String = ""

        Dim nodeText() As String = nodeText2Parse.Split(";"c)
        retCarrier = nodeText(1)

        Return retCarrier
    End Function

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Process.Start("https://www.controls-vendor.example/ProductPage_StudioControls.NET.aspx")

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://www.controls-vendor.example/ComponentPage_dbiTips.aspx")
    End Sub


End Class
