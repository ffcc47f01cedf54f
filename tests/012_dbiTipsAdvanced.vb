' Drives the dbiTipsAdvanced demo. It checks the shipment list's contents, the image tip that a
' row click shows inside or beside the list, and the delayed hover tips on the form's links and
' buttons. Tips are found through ShownTips, and each tip's Tag holds its dbiTipsObject.
Imports Dbi.WinControl
Imports Dbi.WinControl.Tips
Imports dbiTipsAdvanced

Public Class P012Tests

    Private Shared Function OpenForm() As FormMain
        ' The pointer is moved to the screen corner before the form opens, so it starts away from
        ' the form's controls.
        Cursor.Position = New Point(0, 0)
        Return Open(Of FormMain)()
    End Function

    ''' <summary>Clicks the list as the user would, at the height of the given row, and waits for the timer's tip.</summary>
    Private Shared Sub ClickRow(ByVal f As FormMain, ByVal row As Integer)
        Dim list = f.DbiList1
        ' Clicks go down the list every 4 pixels at X = 60 until the wanted row is the selected
        ' item. If it never is, the loop ends at the list's height. Then 400 ms pass for the tip
        ' to appear.
        For y As Integer = 0 To list.Height Step 4
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, 60, y, 0)
            Raise(list, "OnMouseDown", e)
            Raise(list, "OnMouseUp", e)
            If list.SelectedItems.Count > 0 AndAlso list.SelectedItems(0) Is list.Items(row) Then Exit For
        Next
        Wait(400)
    End Sub

    Private Shared Function CountColour(ByVal bmp As Bitmap, ByVal c As Color) As Integer
        Dim n As Integer = 0
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                Dim p = bmp.GetPixel(x, y)
                ' A pixel matches when each of its channels is within 29 of the target colour.
                If Math.Abs(CInt(p.R) - c.R) < 30 AndAlso Math.Abs(CInt(p.G) - c.G) < 30 AndAlso Math.Abs(CInt(p.B) - c.B) < 30 Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub ShipmentsAreListedAtFirstPaintOnce()
        Dim f = OpenForm()
        Assert.Equal(8, f.DbiList1.Items.Count)
        ' The list and the form are repainted so that the test can check that painting doesn't add
        ' the shipments a second time.
        f.DbiList1.Refresh()
        f.Refresh()
        Application.DoEvents()
        Assert.Equal(8, f.DbiList1.Items.Count)
        Assert.EndsWith(";Northern Freight;40,700 lbs", f.DbiList1.Items(1).Text)
        Assert.NotNull(f.DbiTips1.HeaderImage)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingAShipmentShowsTheTruckTipInsideTheList()
        Dim f = OpenForm()
        ClickRow(f, 1)
        Dim tips = ShownTips()
        Assert.Single(tips)
        Dim tip = CType(tips(0).Tag, dbiTipsObject)
        Assert.True(tip.ImageOnly)
        Assert.Equal(Color.White, tip.MaskColor)
        ' The tip is a single 402 by 120 image, with white as the mask colour.
        Assert.Equal(New Size(402, 120), tip.BodyImage.Size)
        Dim bmp = CType(tip.BodyImage, Bitmap)
        Assert.True(CountColour(bmp, Color.Gold) > 20, "carrier in gold")
        Assert.True(CountColour(bmp, Color.Orange) > 40, "invoice lines in orange")
        Dim listRect = f.DbiList1.RectangleToScreen(f.DbiList1.ClientRectangle)
        ' Inside the list means the tip's top-left corner lies within the list's client area in
        ' screen coordinates.
        Assert.True(listRect.Contains(tips(0).Location), tips(0).Location.ToString & " in " & listRect.ToString)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheCheckBoxPutsTheTipOutsideTheList()
        Dim f = OpenForm()
        f.CheckBoxDisplayOutsideList.Checked = True
        ClickRow(f, 3)
        Dim tips = ShownTips()
        Assert.Single(tips)
        ' Outside the list, the tip's left edge equals the form's X plus the list's Left plus its
        ' Width.
        Assert.Equal(f.Location.X + f.DbiList1.Left + f.DbiList1.Width, tips(0).Left)
        ' A click on another shipment puts the old tip away and shows the new one.
        ClickRow(f, 0)
        Assert.Single(ShownTips())
        f.Close()
    End Sub

    <Fact>
    Public Sub HoverTipsOnTheLinksAndButtons()
        Dim f = OpenForm()
        Raise(f.LinkLabelSendFeedBack, "OnMouseEnter", EventArgs.Empty)
        ' Half the initial delay shows no tip yet, and the other half plus 300 ms shows exactly
        ' one.
        Wait(f.DbiTips1.InitialDelay \ 2)
        Assert.Empty(ShownTips())
        Wait(f.DbiTips1.InitialDelay \ 2 + 300)
        Dim tips = ShownTips()
        Assert.Single(tips)
        Assert.Equal("Send feedback to Example Software support about this demo.", CType(tips(0).Tag, dbiTipsObject).BodyText)
        Raise(f.LinkLabelSendFeedBack, "OnMouseLeave", EventArgs.Empty)
        ' Leaving the link removes the tip at once, with no wait.
        Assert.Empty(ShownTips())
        f.ButtonExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class
