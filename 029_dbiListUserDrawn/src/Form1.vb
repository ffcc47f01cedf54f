Imports Dbi.WinControl

Partial Public Class Form1
    ''' <summary>
    ''' Fills a three-column tree list with twenty expanded header rows, each with two children
    ''' that each have two grandchildren, and custom-paints the title banner, the column-1
    ''' header, the column-1 progress cells and the header rows while their checkboxes are
    ''' ticked. Header-row painting draws a numbered colour strip, two bitmap toggle buttons and
    ''' a text box. It records each button and text rectangle in m_arrMyItems, tagged with a
    ''' value of this enum. BeforePaint clears that list, so it holds only what the latest paint
    ''' drew. The mouse handlers read it: a button click flips a bit in the row's Data, a text
    ''' click opens the cell editor sized to that rectangle, and any recorded hit blocks row
    ''' selection.
    ''' </summary>
    Enum enumItemType
        None ' Not valid, except to identify the lack of type.
        Button1 ' M button.
        Button2 ' W button.
        Editbox ' Edit box. 
    End Enum

    ''' <summary>
    ''' VB declares indexes 0 to 5 here, but only 0 to 4 are filled, and PaintIntroColumn's Mod
    ''' 5 never picks index 5.
    ''' </summary>
    Private m_clrBlock(5) As Color  ' Colors for the intro column.
    ''' <summary>
    ''' Shared by PaintItemText and BeforeCellEdit, so the edit text box uses the same font as
    ''' the painted text it covers.
    ''' </summary>
    Private m_fntText As Font = Nothing ' Font for the text box.
    ''' <summary>
    ''' Hit list rebuilt on every paint: BeforePaint empties it, PaintLineButtons and
    ''' PaintItemText append to it, and NodeClick, BeforeNodeSelect and BeforeCellEdit read it.
    ''' Entries therefore describe only the rows as last painted.
    ''' </summary>
    Private m_arrMyItems As List(Of MyListItems.CMyListItems) = New List(Of MyListItems.CMyListItems)   ' Array of items.

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dbiList1.FocusBorder = False
        dbiList1.DisplayTitle = True
        dbiList1.DisplayHeader = True
        dbiList1.TreeLevelIndent = 20   ' Indent for left pane feature.
        dbiList1.EditAutoSize = False
        dbiList1.TitleText = "DBI Logistics"
        dbiList1.FillList = True
        ' Set the color for the left pane feature.
        m_clrBlock(0) = Color.Khaki
        m_clrBlock(1) = Color.Ivory
        m_clrBlock(2) = Color.Cornsilk
        m_clrBlock(3) = Color.BlanchedAlmond
        m_clrBlock(4) = Color.Bisque
        ' Set the font for Sub-items textbox.
        m_fntText = New Font("Calibri", 11)
        ' Initialize array.
        m_arrMyItems.Clear()

        Dim objColumn As dbiColumnItem
        objColumn = New dbiColumnItem("Column #1", 180)
        dbiList1.Columns.Add(objColumn)
        ' The embedded line break gives this header two lines of text; the custom header
        ' painting replaces this text with a bar while its checkbox is ticked.
        objColumn = New dbiColumnItem("Percent" & vbCrLf & "Complete", 100)
        dbiList1.Columns.Add(objColumn)
        objColumn = New dbiColumnItem("Column #3", 120)
        dbiList1.Columns.Add(objColumn)

        Dim objItem As dbiNodeItem
        Dim objSubItem As dbiNodeItem
        Dim objItem1 As dbiNodeItem
        Dim i As Integer
        Dim j, k As Integer
        ' Randomize numbers.
        Dim rand As New System.Random
        For i = 1 To 20
            objItem = New dbiNodeItem("User Drawn Node " & i.ToString)
            ' Only rows with Header set are custom-painted by UserDrawnNode, so only they get
            ' buttons, a text box and hit entries.
            objItem.Header = True
            ' Bit 1 of Data is the M button and bit 2 is the W button, so 0 starts both
            ' buttons off.
            objItem.Data = 0
            objItem.Expand()
            ' Set up values for each subItem.
            For j = 1 To 2
                k = rand.Next(0, 100)
                ' The empty middle segment is the column-1 text, which SetCellText fills below
                ' with the grandchildren's average.
                objSubItem = New dbiNodeItem("Child Item " & j.ToString & ";;More")
                objSubItem.Data = 6 + (j * 6)
                ' Set up the grandChild's for each child item.
                Dim m As Integer
                m = 0
                For l As Integer = 1 To 2
                    k = rand.Next(0, 100)
                    ' The middle segment is this row's random percent, which the progress-cell
                    ' painter parses by stripping the % sign.
                    objItem1 = New dbiNodeItem("Grand Child Item " & j.ToString & ";" & k.ToString & "%;More")
                    objItem1.Data = 8 + (j * 5)
                    m += k
                    objSubItem.Items.Add(objItem1)
                Next
                ' Set the percentage for all of the gradChildren.
                objSubItem.SetCellText(1, ((m / objSubItem.Items.Count).ToString & "%"))

                objItem.Items.Add(objSubItem)
            Next
            dbiList1.Items.Add(objItem)
        Next
    End Sub

    Private Sub dbiList1_BeforePaint(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforePaintEventArgs) Handles dbiList1.BeforePaint
        ' Without this reset the list would keep growing on each repaint, and rectangles from
        ' rows that have since scrolled or collapsed would still catch clicks.
        m_arrMyItems.Clear()
    End Sub

    Private Sub dbiList1_UserDrawnNode(ByVal sender As System.Object, ByVal e As Dbi.WinControl.UserDrawnNodeEventArgs) Handles dbiList1.UserDrawnNode
        Dim rcLine As Rectangle
        If checkBoxUDNodes.Checked Then
            If e.Item.Header Then
                rcLine = e.Rect
                ' Clearing PaintNode stops the control's own drawing of the row, so the three
                ' helpers below paint the whole row themselves.
                e.PaintNode = False
                ' The helpers paint side by side at fixed x positions (strip 0 to 35, buttons
                ' at 40 and 64, text from 94), so their order only affects which hit entries
                ' come first, and those rectangles do not overlap.
                PaintIntroColumn(e.Graphics, rcLine, e.NodeItem)
                PaintLineButtons(e.Graphics, rcLine, e.NodeItem)
                PaintItemText(e.Graphics, rcLine, e.NodeItem)
            End If
        End If
    End Sub

    Private Sub dbiList1_UserDrawnCell(ByVal sender As System.Object, ByVal e As Dbi.WinControl.UserDrawnCellEventArgs) Handles dbiList1.UserDrawnCell
        If checkBoxUDCells.Checked Then
            ' Only the "Percent Complete" column is drawn as a bar; the other columns keep the
            ' control's default painting.
            If e.ColumnIndex = 1 Then
                e.PaintCell = False
                Dim rc As Rectangle
                Dim rcPercent As Rectangle
                Dim brText As Brush
                ' White text is used only while the row is selected and the list has focus; it
                ' shows against the selected back colour.
                If e.NodeItem.Selected And dbiList1.Focused Then
                    brText = New SolidBrush(Color.White)
                Else
                    brText = New SolidBrush(Color.Black)
                End If
                ' The outline covers the middle half of the cell's height: a 40-pixel row
                ' gives a frame 10 pixels down and 20 pixels tall.
                rc = New Rectangle(e.Rect.X, e.Rect.Y + e.Rect.Height / 4, e.Rect.Width, e.Rect.Height / 2)
                ' The fill width is the cell width times the percent: a 100-pixel cell holding
                ' "47.5%" gives 47.5, rounded to 48 pixels when stored in the Integer width.
                rcPercent = New Rectangle(e.Rect.X, e.Rect.Y + e.Rect.Height / 4, e.Rect.Width * (Convert.ToDecimal(e.NodeItem.GetCellText(e.ColumnIndex).Replace("%", "")) / 100), e.Rect.Height / 2)
                Using brFill As New SolidBrush(Color.FromArgb(90, 184, 227))
                    e.Graphics.FillRectangle(brFill, rcPercent)
                End Using
                ' Draw the text (centered).
                Dim sfText As SizeF = e.Graphics.MeasureString(e.NodeItem.GetCellText(e.ColumnIndex), dbiList1.Font)
                ' The text starts half its measured width left of the cell's centre, a third
                ' of the way down the row.
                Dim rcText As New Rectangle(e.Rect.X + e.Rect.Width / 2 - sfText.Width / 2, e.Rect.Y + e.Rect.Height / 3, e.Rect.Width - 2, e.Rect.Height)
                ' Text wider than the cell would give a start left of the cell, so it is
                ' pinned to the cell's left edge.
                If rcText.X < e.Rect.X Then
                    rcText.X = e.Rect.X
                End If
                Using sfNoWrap As New StringFormat(StringFormatFlags.NoWrap)
                    e.Graphics.DrawString(e.NodeItem.GetCellText(e.ColumnIndex), dbiList1.Font, brText, rcText, sfNoWrap)
                End Using
                Dim pen As Pen = New Pen(dbiList1.TitleBackColor)
                ' The outline spans the full cell width, so the fill inside it reads as the
                ' complete share against 100%.
                Using penFrame As New Pen(brText)
                    e.Graphics.DrawRectangle(penFrame, rc)
                End Using
                pen.Dispose()
                brText.Dispose()
            End If
        End If
    End Sub

    Private Sub dbiList1_UserDrawnColumnHeader(ByVal sender As System.Object, ByVal e As Dbi.WinControl.UserDrawnColumnHeaderEventArgs) Handles dbiList1.UserDrawnColumnHeader
        If checkBoxUDColumnHeaders.Checked Then
            ' The white fill is applied to every column header while the box is ticked, not
            ' just column 1.
            e.Graphics.FillRectangle(Brushes.White, e.Rect)
            If e.ColumnIndex = 1 Then
                e.PaintHeader = False
                ' A 14-pixel-high bar centred across the middle half of the column: a
                ' 100-pixel column gives a bar from X + 25 that is 50 pixels wide, a third of
                ' the way down.
                Dim rcText As Rectangle = New Rectangle(e.Rect.X + (e.ColumnItem.Width / 4), e.Rect.Y + e.Rect.Height / 3, e.ColumnItem.Width / 2, 14)
                e.Graphics.FillRectangle(New SolidBrush(Color.FromArgb(90, 184, 227)), rcText)
                Dim sf As SizeF
                Dim rcPercent As Rectangle
                sf = e.Graphics.MeasureString("%", New Font("Calibri", 8))

                rcPercent = New Rectangle(e.Rect.X + e.Rect.Width / 2 - sf.Width / 2,
                                e.Rect.Y + e.Rect.Height / 3 + (15 - 15),
                                sf.Width,
                                rcText.Height - 2)
                ' The % sign is drawn only if its measured width fits inside the bar.
                If rcPercent.Width <= rcText.Width Then
                    e.Graphics.DrawString("%", New Font("Calibri", 8), Brushes.Black, rcPercent)
                End If
                ' The outline matches the blue bar exactly, because both added terms are zero.
                e.Graphics.DrawRectangle(Pens.Black, New Rectangle(e.Rect.X + (e.ColumnItem.Width / 4),
                                e.Rect.Y + e.Rect.Height / 3 + (16 - 16),
                                e.ColumnItem.Width / 2,
                                14))
            End If
        End If
    End Sub

    Private Sub dbiList1_UserDrawnTitle(ByVal sender As System.Object, ByVal e As Dbi.WinControl.UserDrawnTitleEventArgs) Handles dbiList1.UserDrawnTitle
        Dim drRect As Rectangle
        If checkBoxUDTitle.Checked Then
            Dim m_Stream As IO.Stream = Nothing
            Dim bm As Bitmap = Nothing
            ' The logo is read from an embedded resource; if the stream is missing the logo is
            ' skipped but the text is still drawn.
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.LogisticsGlobeBlueBack36h.png")
            If m_Stream IsNot Nothing Then
                Dim iaCatalog As Imaging.ImageAttributes
                ' Make background image transparent.
                iaCatalog = New Imaging.ImageAttributes()
                ' Using the title back colour as both the low and high key makes exactly that
                ' colour transparent, so the image's background merges with the banner.
                iaCatalog.SetColorKey(dbiList1.TitleBackColor, dbiList1.TitleBackColor)
                bm = New Bitmap(m_Stream)
                e.Graphics.DrawImage(bm,
                                     New Rectangle(e.Rect.X + 5, e.Rect.Y + 1, bm.Width, bm.Height),
                                     0, 0, bm.Width, bm.Height, GraphicsUnit.Pixel, iaCatalog)
                bm.Dispose()
                m_Stream.Dispose()
            End If
            ' Draw the text.
            e.PaintTitle = False
            Dim brWhite As SolidBrush
            Dim brGrey As SolidBrush
            Dim ptD, ptB, ptI, ptLocation As Point
            Dim strTextD As String = "D"
            Dim strTextB As String = "B"
            Dim strTextI As String = "I"
            Dim strLogistics As String = "Logistics"
            Dim fontBlue As Font = New Font("Calibri", 18, FontStyle.Regular)
            Dim fontBlack As Font = New Font("Calibri", 18, FontStyle.Bold)
            ' The letter widths are rounded to whole pixels by the Integer assignment and are
            ' used to place each next letter.
            Dim sizeD As Integer = e.Graphics.MeasureString(strTextD, fontBlue).Width
            Dim sizeB As Integer = e.Graphics.MeasureString(strTextB, fontBlue).Width
            Dim sizeI As Integer = e.Graphics.MeasureString(strTextI, fontBlue).Width
            Dim sizeWord As SizeF = e.Graphics.MeasureString(strLogistics, fontBlack)
            brGrey = New SolidBrush(Color.Gainsboro)
            brWhite = New SolidBrush(Color.White)
            ' D starts 76 pixels in, past the logo. Each next letter steps left 5 pixels into
            ' the previous one and down 5 pixels, giving the staggered D-B-I mark, and
            ' "Logistics" follows I.
            ptD = New Point(e.Rect.X + 10 + 66, e.Rect.Y - 5)
            ptB = New Point(ptD.X + sizeD - 5, e.Rect.Y)
            ptI = New Point(ptB.X + sizeB - 5, e.Rect.Y + 5)
            ptLocation = New Point(ptI.X + sizeI, e.Rect.Y + e.Rect.Height / 8)
            e.Graphics.DrawString(strTextD, fontBlue, brGrey, ptD)
            e.Graphics.DrawString(strTextB, fontBlue, brGrey, ptB)
            e.Graphics.DrawString(strTextI, fontBlue, brGrey, ptI)
            e.Graphics.DrawString(strLogistics, fontBlack, brWhite, ptLocation)
            fontBlue.Dispose()
            fontBlack.Dispose()
            brGrey.Dispose()
            brWhite.Dispose()

            '////////////////DRAW THE TRUCK IMAGE //////////////////////

            m_Stream = Nothing
            bm = Nothing
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.Truck_dbilogisticsBlueBackShort.bmp")
            If m_Stream IsNot Nothing Then
                Dim iaCatalog As Imaging.ImageAttributes
                ' Make background image transparent.
                iaCatalog = New Imaging.ImageAttributes()
                iaCatalog.SetColorKey(dbiList1.TitleBackColor, dbiList1.TitleBackColor)
                bm = New Bitmap(m_Stream)
                ' The truck is right-aligned with a 3-pixel margin when the title has room for
                ' 228 pixels plus the image; otherwise it is pinned at X + 224. For a
                ' 100-pixel image, a 535-wide title puts it at X + 432 and a 300-wide title
                ' puts it at X + 224.
                If e.Rect.Width >= 228 + bm.Width Then
                    drRect = New Rectangle(e.Rect.X + e.Rect.Width - (bm.Width + 3),
                                           e.Rect.Y + e.Rect.Height / 4,
                                           bm.Width, bm.Height)
                Else
                    drRect = New Rectangle(e.Rect.X + 224,
                                           e.Rect.Y + e.Rect.Height / 4,
                                           bm.Width, bm.Height)
                End If

                e.Graphics.DrawImage(bm, drRect, 0, 0, bm.Width, bm.Height, GraphicsUnit.Pixel, iaCatalog)
                bm.Dispose()
                m_Stream.Dispose()
            End If
        End If
    End Sub

    Private Sub dbiList1_NodeClick(ByVal sender As System.Object, ByVal e As Dbi.WinControl.NodeClickEventArgs) Handles dbiList1.NodeClick
        Dim i As Integer
        ' Find out if the user clicked in the rectangle.  If so, toggle the button.
        For i = 0 To m_arrMyItems.Count - 1
            ' Hits are tested against the rectangles recorded at the last paint, so a click
            ' only works on what is currently drawn.
            If m_arrMyItems(i).PtInItem(New Point(e.X, e.Y)) = True Then
                Select Case (m_arrMyItems(i).Type)
                    Case enumItemType.Button1
                        ' This toggles bit 1: Data 3 becomes 3 And 2 = 2, and Data 0 becomes 0
                        ' Or 1 = 1. Clearing keeps only bit 2, so any other bits are dropped.
                        If (e.NodeItem.Data And 1) = 1 Then
                            e.NodeItem.Data = e.NodeItem.Data And 2
                        Else
                            e.NodeItem.Data = e.NodeItem.Data Or 1
                        End If
                        e.Handled = True
                        Exit Select
                    Case enumItemType.Button2
                        ' This mirrors the M button for bit 2: Data 2 or 3 keeps only bit 1,
                        ' and otherwise bit 2 is set.
                        If (e.NodeItem.Data And 2) = 2 Then
                            e.NodeItem.Data = e.NodeItem.Data And 1
                        Else
                            e.NodeItem.Data = e.NodeItem.Data Or 2
                        End If
                        e.Handled = True
                        Exit Select
                    Case enumItemType.Editbox
                        ' Edit the text.
                        dbiList1.EditCell(e.NodeItem)
                        e.Handled = True
                        Exit Select
                End Select
            End If
            If e.Handled Then
                ' Exit the loop.
                i = m_arrMyItems.Count - 1
            End If
        Next
    End Sub

    Private Sub dbiList1_BeforeNodeSelect(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeNodeSelectEventArgs) Handles dbiList1.BeforeNodeSelect
        For i As Integer = 0 To m_arrMyItems.Count - 1 And e.AllowSelect
            ' Make sure this is done BEFORE you check for other user drawn.
            If m_arrMyItems(i).PtInItem(New Point(e.X, e.Y)) Then
                ' A click on any recorded button or text area leaves the row's selection
                ' unchanged, so toggling a button does not also select the row.
                e.AllowSelect = False
            End If
        Next
    End Sub

    Private Sub dbiList1_BeforeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeCellEditEventArgs) Handles dbiList1.BeforeCellEdit
        Dim i As Integer
        Dim Width As Integer = 0
        For i = 0 To m_arrMyItems.Count - 1 And Width = 0
            ' This looks up the text-box entry recorded for this row by PaintItemText; a row
            ' that was not custom-painted has none, and Width stays 0.
            If m_arrMyItems(i).NodeItem Is e.NodeItem And m_arrMyItems(i).Type = enumItemType.Editbox Then
                ' "4" is the left shift plus the space at the end (close to the last character).
                Width = m_arrMyItems(i).Width + 4
            End If
        Next

        ' A recorded entry is always at least 6 wide, so Width is at least 10 whenever one was
        ' found. Editing is therefore refused only for rows with no recorded text box, such as
        ' child rows or any row while node painting is off.
        If Width > 8 Then
            ' Change the font before we set the width.
            e.TextBox.Font = m_fntText
            ' Adjust edit control to match the text size.
            e.X = 92
            e.Y += 3
            e.Height = 23
            e.Width = Width
        Else
            ' If the user clicked to the right of the text, don't allow the edit control to open.
            e.AllowEdit = False
        End If
    End Sub

    Private Sub checkBoxUD_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles checkBoxUDNodes.CheckedChanged, checkBoxUDTitle.CheckedChanged, checkBoxUDCells.CheckedChanged, checkBoxUDColumnHeaders.CheckedChanged
        ' One handler serves all four boxes. Repainting makes each paint handler re-read its
        ' box and also rebuilds the hit list; with node painting off, that list stays empty
        ' and the buttons and text stop responding.
        dbiList1.Invalidate()
    End Sub

    Private Sub button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles button1.Click
        Close()
    End Sub

    Private Sub PaintIntroColumn(ByVal graphics As Graphics, ByVal rcLine As Rectangle, ByVal objItem As dbiNodeItem)
        Dim brBlock As Brush
        Dim sfText As StringFormat
        Dim iColor As Integer
        Dim rcBlock As Rectangle = rcLine
        sfText = New StringFormat()
        ' The strip colour depends on the row's position: the first row (index 0) gives (0 +
        ' 6) Mod 5 = 1, Ivory, and the third gives 8 Mod 5 = 3, BlanchedAlmond. The result is
        ' always 0 to 4.
        iColor = (dbiList1.Items.IndexOf(objItem) + 6) Mod 5
        brBlock = New SolidBrush(m_clrBlock(iColor))
        rcBlock.Width = 35
        graphics.FillRectangle(brBlock, rcBlock)
        brBlock.Dispose()
        sfText.Alignment = StringAlignment.Far
        sfText.LineAlignment = StringAlignment.Near
        ' The row number, position plus 1, is drawn right-aligned at the top of the 35-pixel
        ' strip, inset 2 pixels.
        rcBlock.Inflate(-2, -2)
        brBlock = New SolidBrush(Color.Black)
        graphics.DrawString((dbiList1.Items.IndexOf(objItem) + 1).ToString, dbiList1.Font, brBlock, rcBlock, sfText)
        brBlock.Dispose()
    End Sub

    Private Sub PaintItemText(ByVal graphics As Graphics, ByVal rcLine As Rectangle, ByVal objItem As dbiNodeItem)
        Dim brText As Brush
        Dim sfText As StringFormat
        Dim objMyItem As MyListItems.CMyListItems
        Dim rcText As Rectangle = rcLine
        sfText = New StringFormat()
        rcText.X = 94
        rcText.Y = rcLine.Y + 5
        ' Width is the row width less 100, capped at 200 and never negative: a 535-pixel row
        ' gives 200 and a 150-pixel row gives 50.
        rcText.Width = Math.Min(200, Math.Max(0, rcLine.Width - 100))
        rcText.Height = 19
        ' Text too narrow to show is neither drawn nor recorded, so such a row gets no hit
        ' entry and cannot be edited.
        If rcText.Width > 5 Then
            brText = New SolidBrush(Color.Wheat)
            graphics.FillRectangle(brText, rcText)
            brText.Dispose()
            sfText.Alignment = StringAlignment.Near
            sfText.LineAlignment = StringAlignment.Center
            brText = New SolidBrush(Color.Black)
            graphics.DrawString(objItem.Text, m_fntText, brText, rcText, sfText)
            brText.Dispose()
            ' The recorded rectangle is what NodeClick hit-tests and what BeforeCellEdit uses
            ' for the editor's width.
            objMyItem = New MyListItems.CMyListItems(rcText, enumItemType.Editbox, objItem)
            m_arrMyItems.Add(objMyItem)
        End If
    End Sub

    Private Sub PaintLineButtons(ByVal graphics As Graphics, ByVal rcLine As Rectangle, ByVal objItem As dbiNodeItem)
        Dim bm As Bitmap
        Dim m_Stream As IO.Stream = Nothing
        m_Stream = Nothing
        Dim objMyItem As MyListItems.CMyListItems
        Dim rcButton As Rectangle
        ' The On or Off bitmap is chosen from bit 1 of the row's Data, which NodeClick
        ' toggles.
        If (objItem.Data And 1) = 1 Then
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.M_Button_On.bmp")
        Else
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.M_Button_Off.bmp")
        End If
        If m_Stream IsNot Nothing Then
            bm = New Bitmap(m_Stream)
            ' Blue pixels in the bitmap become transparent so the row background shows around
            ' the button.
            bm.MakeTransparent(Color.Blue)
            graphics.DrawImageUnscaled(bm, 40, rcLine.Y + 5)
            bm.Dispose()
            m_Stream.Dispose()
        End If
        ' The hit rectangle is recorded even when the bitmap resource is missing, so the 23 by
        ' 15 area still toggles the bit.
        rcButton = New Rectangle(40, rcLine.Y + 5, 23, 15)
        objMyItem = New MyListItems.CMyListItems(rcButton, enumItemType.Button1, objItem)
        m_arrMyItems.Add(objMyItem)
        m_Stream = Nothing
        If (objItem.Data And 2) = 2 Then
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.W_Button_On.bmp")
        Else
            m_Stream = Me.GetType.Assembly.GetManifestResourceStream("dbiListUserDrawn.W_Button_Off.bmp")
        End If
        If m_Stream IsNot Nothing Then
            bm = New Bitmap(m_Stream)
            bm.MakeTransparent(Color.Blue)
            graphics.DrawImageUnscaled(bm, 64, rcLine.Y + 5)
            bm.Dispose()
            m_Stream.Dispose()
        End If
        ' The W button sits directly after the M button (40 + 23 = 63), and its state comes
        ' from bit 2 of Data.
        rcButton = New Rectangle(64, rcLine.Y + 5, 23, 15)
        objMyItem = New MyListItems.CMyListItems(rcButton, enumItemType.Button2, objItem)
        m_arrMyItems.Add(objMyItem)
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Opens the product page address with the system's default handler.
        Process.Start("https://www.dbi-tech.com/ComponentPage_dbiList.aspx")
    End Sub
End Class
