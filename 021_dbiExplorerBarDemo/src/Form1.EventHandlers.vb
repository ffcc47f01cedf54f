Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expanded together with the other three tree views when the intro bar first draws; it is not
    ''' touched anywhere else in this class.
    ''' </summary>
    Private WithEvents TreeView4 As System.Windows.Forms.TreeView

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub

    Private Sub btnFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeatures.Click

        ' Opens a fixed web address through the shell's default handler; nothing is returned or
        ' checked.
        System.Diagnostics.Process.Start("https://www.vendor.example/ComponentPage_dbiExplorerBar.aspx")
    End Sub

    'Intro - OutLook
    Private Sub DbiExplorerBarIntroOL_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.ExplorerBar.FirstDrawEventArgs) Handles DbiExplorerBarIntroOL.FirstDraw

        ' Expands every node of the four tree views once, when the intro bar first draws.
        TreeView2.ExpandAll()
        TreeView3.ExpandAll()
        TreeView4.ExpandAll()
        TreeView1.ExpandAll()

        ' Starting at 0 means the first ListChange subtracts 7 from list 0. List 0 is therefore
        ' treated as already showing its raised icon.
        listSelected = 0
    End Sub

    Private Sub DbiExplorerBarIntroOL_ItemOver(ByVal sender As Object, ByVal e As Dbi.WinControl.ExplorerBar.ItemOverEventArgs) Handles DbiExplorerBarIntroOL.ItemOver

        'hide old tip area 
        ToolTipOL.Hide(DbiExplorerBarIntroOL)
        ' An index of -1 means the pointer is not over a list bar. The tip stays hidden, because
        ' Hide has already run.
        If e.ListBarIndex > -1 Then
            ' The test is the same as index >= FixedBars - 1. For example, with FixedBars = 3 the
            ' threshold is 1, so bars 2 and up get a tip and bars 0 and 1 never do.
            If e.ListBarIndex > DbiExplorerBarIntroOL.FixedBars - 2 Then
                'move and show new tip area 
                ToolTipOL.Show(DbiExplorerBarIntroOL.Lists(e.ListBarIndex).Title, DbiExplorerBarIntroOL, tipAt)
            End If
        End If
    End Sub

    Private Sub DbiExplorerBarIntroOL_ListChange(ByVal sender As Object, ByVal e As Dbi.WinControl.ExplorerBar.ListChangeEventArgs) Handles DbiExplorerBarIntroOL.ListChange

        'swap icons
        DbiExplorerBarIntroOL.Lists(e.ListIndex).ImageIndex += 7
        ' Both the large and small indices move by the same 7, so each list's raised icon must sit
        ' exactly 7 slots after its normal icon in both image lists. For example, ImageIndex 2
        ' becomes 9.
        DbiExplorerBarIntroOL.Lists(e.ListIndex).ImageSmallIndex += 7
        ' The previous list drops back by 7, e.g. 9 to 2. If the new list equals listSelected, the
        ' two changes cancel out and the icon is unchanged.
        If listSelected > -1 Then
            DbiExplorerBarIntroOL.Lists(listSelected).ImageIndex -= 7
            DbiExplorerBarIntroOL.Lists(listSelected).ImageSmallIndex -= 7
        End If

        listSelected = e.ListIndex

    End Sub

    Private Sub DbiExplorerBarIntroOL_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DbiExplorerBarIntroOL.MouseMove

        ' X follows the pointer, shifted 10 pixels right. Y is pinned at 450, so the tip always
        ' shows on the same horizontal line of the bar.
        tipAt.X = 10 + e.X
        tipAt.Y = 450
    End Sub

    'Intro - ExplorerBarStyles 
    Private Sub DbiExplorerBar1_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.ExplorerBar.FirstDrawEventArgs) Handles DbiExplorerBarStyles.FirstDraw

        Dim o As Dbi.WinControl.ExplorerBar.dbiExplorerItem
        'populate with listbar content 
        With DbiExplorerBarStyles.Lists.Add("Items", 0)    'ImageIndex = 0
            ' Only the first list opens expanded; the other two start collapsed.
            .State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.Expanded
            .ImageSmallIndex = 0
            ' Item image indices run 0 to 11 across the three lists without restarting. Whichever
            ' item image list a style handler assigns must hold at least twelve images in the same
            ' order.
            o = .Items.Add("Calendar", 0)
            o = .Items.Add("Contacts", 1)
            o = .Items.Add("Mail", 2)
            o = .Items.Add("Tasks", 3)
            o = .Items.Add("Items", 4)
        End With
        With DbiExplorerBarStyles.Lists.Add("Toolbox", 1)  'ImageIndex = 1
            .State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.Collapsed
            .ImageSmallIndex = 1
            o = .Items.Add("Button", 5)
            o = .Items.Add("CheckBox", 6)
            o = .Items.Add("CheckBoxList", 7)
            o = .Items.Add("ComboBox", 8)
            o = .Items.Add("DateTimePicker", 9)
        End With
        With DbiExplorerBarStyles.Lists.Add("System", 2)   'ImageIndex = 2
            .State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.Collapsed
            .ImageSmallIndex = 2
            o = .Items.Add("Display Options", 10)
            o = .Items.Add("Windows Update", 11)
        End With

        ' Smooth scrolling is turned on here and is never changed by the style handlers.
        DbiExplorerBarStyles.SmoothScroll = True
        ' Setting Checked raises CheckedChanged, which applies the Explorer style and its image
        ' lists. If the button were already checked, no event would fire and nothing would be
        ' applied.
        optExpBlue.Checked = True

    End Sub

    ''' <summary>
    ''' Each style handler sets ControlStyle and the image lists together, so whatever was assigned
    ''' by the previous style is replaced.
    ''' </summary>
    Private Sub optExpBlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExpBlue.CheckedChanged
        DbiExplorerBarStyles.ControlStyle = Dbi.WinControl.ExplorerBar.enumControlStyle.Explorer
        DbiExplorerBarStyles.ItemImages = imgItemsSmall
        DbiExplorerBarStyles.ListImages = imgListLarge
    End Sub

    Private Sub optExpOlice_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExpOlice.CheckedChanged
        DbiExplorerBarStyles.ControlStyle = Dbi.WinControl.ExplorerBar.enumControlStyle.Outlook
        DbiExplorerBarStyles.ItemImages = imgItemsSmall
        DbiExplorerBarStyles.ListImages = imgListLarge
    End Sub

    Private Sub optExplTool_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExplTool.CheckedChanged
        DbiExplorerBarStyles.ControlStyle = Dbi.WinControl.ExplorerBar.enumControlStyle.Toolbar
        DbiExplorerBarStyles.ItemImages = imgItemsSmall
        ' Toolbar style gets imgEmpty as its list image set instead of a list image set like the
        ' other styles.
        DbiExplorerBarStyles.ListImages = imgEmpty
    End Sub

    Private Sub optExplNav_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExplNav.CheckedChanged
        DbiExplorerBarStyles.ControlStyle = Dbi.WinControl.ExplorerBar.enumControlStyle.Navigator
        DbiExplorerBarStyles.ItemImages = imgItemsLarge
        DbiExplorerBarStyles.ListImages = imgListSmall
        ' Only Navigator assigns ListSmallImages, so after Navigator has run this setting stays
        ' imgListSmall whichever style is chosen next.
        DbiExplorerBarStyles.ListSmallImages = imgListSmall
        ' Resets the selection to the first list whenever this style is applied.
        DbiExplorerBarStyles.ListIndex = 0
    End Sub

    Private Sub optExpSidebar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optExpSidebar.CheckedChanged
        DbiExplorerBarStyles.ControlStyle = Dbi.WinControl.ExplorerBar.enumControlStyle.Sidebar
        DbiExplorerBarStyles.ItemImages = imgItemsLarge
        DbiExplorerBarStyles.ListImages = imgListSmall
        DbiExplorerBarStyles.ListIndex = 0
        ' The increase accumulates: none of the shown handlers subtract it, so three runs of this
        ' handler add 6 to ListHeight.
        DbiExplorerBarStyles.ListHeight += 2
    End Sub


    'Marquee C DO 
    Private Sub DbiExplorerBarMCDO_FirstDraw(ByVal sender As Object, ByVal e As Dbi.WinControl.ExplorerBar.FirstDrawEventArgs) Handles DbiExplorerBarMCDO.FirstDraw
        'populate with listbar content 
        With DbiExplorerBarMCDO.Lists.Add("Flowchart Shapes")
            ' Image indices 0 to 6 here continue as 7 to 9 in the second list, so the bar's item
            ' image list needs at least ten images. The drop code adds index 10 as well.
            .Items.Add("Process", 0)
            .Items.Add("Decision", 1)
            .Items.Add("Document", 2)
            .Items.Add("Data", 3)
            .Items.Add("Predefined Process", 4)
            .Items.Add("Stored Data", 5)
            .Items.Add("Entity", 6)
        End With
        With DbiExplorerBarMCDO.Lists.Add("Database Items")
            .Items.Add("Data Entity", 7)
            .Items.Add("Database", 8)
            .Items.Add("Value", 9)
        End With
        ' Clears any stale drop flag before the bar has content to hover.
        itemDropped = False

    End Sub

    Private Sub DbiExplorerBarMCDO_DragOut(ByVal sender As Object, ByVal e As Dbi.WinControl.ExplorerBar.DragOutEventArgs) Handles DbiExplorerBarMCDO.DragOut
        ' The item is looked up by the list and item indexes the event reports. The
        ' dbiExplorerItem object itself is then the drag payload, which is why the targets query
        ' by its type.
        Dim itm As Dbi.WinControl.ExplorerBar.dbiExplorerItem = DbiExplorerBarMCDO.Lists(e.ListIndex).Items(e.ItemIndex)
        'start drag & drop out ... 
        DbiExplorerBarMCDO.DoDragDrop(itm, DragDropEffects.Copy)
    End Sub

    Private Sub ListBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragEnter
        ' accept data in "Dbi.WinControl.ExplorerBar.dbiExplorerItem" format 
        If e.Data.GetDataPresent(GetType(Dbi.WinControl.ExplorerBar.dbiExplorerItem)) Then
            ' The list box turns to the Info colour while an acceptable drag hovers over it.
            ' DragDrop and DragLeave both restore the Window colour.
            e.Effect = DragDropEffects.Copy
            ListBox1.BackColor = SystemColors.Info
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub ListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop
        Dim itm As Dbi.WinControl.ExplorerBar.dbiExplorerItem

        If e.Data.GetDataPresent(GetType(Dbi.WinControl.ExplorerBar.dbiExplorerItem)) Then
            ' Only the item's Text is used; the list box stores a new string, not the item.
            itm = CType(e.Data.GetData(GetType(Dbi.WinControl.ExplorerBar.dbiExplorerItem)), Dbi.WinControl.ExplorerBar.dbiExplorerItem)
            ListBox1.Items.Add(itm.Text & " Object")
        End If

        ' Resets the colour whatever the data was, because WinForms raises no DragLeave after a
        ' completed drop.
        ListBox1.BackColor = SystemColors.Window
    End Sub

    Private Sub ListBox1_DragLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DragLeave
        ListBox1.BackColor = SystemColors.Window
    End Sub


    'C DO Drag Over
    Private Sub PictureBoxDragMe_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxDragMe.MouseDown
        ' A new item is built on every mouse down, whichever button is pressed. CtrlID 1 is the
        ' mark the flowchart bar's DragDrop looks for, and image 10 matches what ItemOver inserts.
        Dim itm As New Dbi.WinControl.ExplorerBar.dbiExplorerItem("Component Toolbox")
        itm.ImageIndex = 10
        itm.CtrlID = 1
        ' only drag on left down click ... 
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' DoDragDrop blocks until the drop finishes or is cancelled.
            PictureBoxDragMe.DoDragDrop(itm, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub DbiExplorerBarMCDO_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DbiExplorerBarMCDO.DragEnter
        ' accept data in "Dbi.WinControl.ExplorerBar.dbiExplorerItem" format 
        If e.Data.GetDataPresent(GetType(Dbi.WinControl.ExplorerBar.dbiExplorerItem)) Then
            ' Only dbiExplorerItem payloads, from this bar or from the picture, get the Copy
            ' cursor here.
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub DbiExplorerBarMCDO_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DbiExplorerBarMCDO.DragDrop
        Dim itm As Dbi.WinControl.ExplorerBar.dbiExplorerItem

        'only respond to data  item - not clipboard ... 
        If e.Data.GetDataPresent("Dbi.WinControl.ExplorerBar.dbiExplorerItem") Then
            ' The format string is the type's full name. A DataObject built from an object stores
            ' it under that name, so this matches the same payloads as the type-based check in
            ' DragEnter.
            itm = CType(e.Data.GetData("Dbi.WinControl.ExplorerBar.dbiExplorerItem"), Dbi.WinControl.ExplorerBar.dbiExplorerItem)
            ' Items dragged out of the bar itself are not built with CtrlID 1 in the shown code.
            ' Only the picture's payload therefore reaches the flag.
            If itm.CtrlID = 1 Then
                'set flag only, because can only insert into location 
                'when the item is hovering over listbar location 
                itemDropped = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The insert happens on the first ItemOver after the drop, using whatever list and item that
    ''' event reports.
    ''' </summary>
    Private Sub DbiExplorerBarMCDO_ItemOver(ByVal sender As Object, ByVal e As Dbi.WinControl.ExplorerBar.ItemOverEventArgs) Handles DbiExplorerBarMCDO.ItemOver
        'insert drop if flag is on 
        If itemDropped Then
            If e.ItemIndex > -1 Then
                ' Insert puts the new item in front of the hovered one. For example, dropping over
                ' Decision (index 1) in Flowchart Shapes places Component Toolbox at 1 and moves
                ' Decision to 2.
                DbiExplorerBarMCDO.Lists(e.ListIndex).Items.Insert(e.ItemIndex, "Component Toolbox", 10)
            Else
                'otherwise add to end of list 
                DbiExplorerBarMCDO.Lists(e.ListIndex).Items.Add("Component Toolbox", 10)
            End If
            ' Clearing the flag means one drop adds exactly one item, however many ItemOver events
            ' follow.
            itemDropped = False
        End If
    End Sub


    'Masking
    Private Sub DbiExplorerBarMasking_FirstDraw(ByVal sender As System.Object, ByVal e As Dbi.WinControl.ExplorerBar.FirstDrawEventArgs) Handles DbiExplorerBarMasking.FirstDraw

        Dim lst As Dbi.WinControl.ExplorerBar.dbiExplorerList
        Dim itm As Dbi.WinControl.ExplorerBar.dbiExplorerItem

        ' The whole theme is set in FirstDraw, before the lists are added, so every list and item
        ' is created under these settings.
        With DbiExplorerBarMasking
            .ArrowColor = System.Drawing.Color.FromArgb(0, 0, 0)
            .ArrowOffset = New Point(-17, -3)

            .BackColorTo = System.Drawing.Color.Empty
            .HighlightType = Dbi.WinControl.ExplorerBar.enumHighlightType.Full
            ' Magenta is the colour the control treats as its mask colour when drawing images.
            .MaskColor = Color.Magenta

            .SmoothScroll = True


            .ListBackColor = System.Drawing.Color.FromArgb(255, 255, 255)
            .ListBackColorTo = System.Drawing.Color.FromArgb(176, 196, 222)
            ' If the named family is not installed, the Font constructor substitutes a default
            ' family rather than throwing. The same applies to both item fonts.
            .ListFont = New Font("BookwomanSH", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' Header and footer images are read from the picture boxes' current Image, so those
            ' boxes must already hold images when the bar first draws.
            .ListFooterImage = picBot.Image
            .ListForeColor = System.Drawing.Color.Black
            .ListForeColorOver = System.Drawing.Color.Empty
            .ListHeaderImage = picTop.Image

            .ListImageOffset = New Point(26, 1)
            .ListMargin = 10
            .ListOutline = False
            .ListOutlineColor = System.Drawing.Color.Empty
            .ListTextIndent = 28

            ' The item gradient runs light steel blue to white, the reverse of the list gradient
            ' above.
            .ItemBackColor = System.Drawing.Color.FromArgb(176, 196, 222)
            .ItemBackColorOver = System.Drawing.Color.Empty
            .ItemBackColorSelect = System.Drawing.Color.Empty
            .ItemBackColorTo = System.Drawing.Color.FromArgb(255, 255, 255)

            .ItemBorderColor = System.Drawing.Color.Empty
            .ItemFont = New Font("BookwomanSH", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ItemFontOver = New Font("BookwomanSH", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            .ItemForeColor = System.Drawing.Color.SaddleBrown
            .ItemForeColorOver = System.Drawing.Color.Empty
            .ItemForeColorSelect = System.Drawing.Color.Empty

            'populate with listbar content  
            lst = .Lists.Add("Items")
            ' Lists take a bitmap straight from ImageListMask by position 0, 1 and 2 rather than
            ' an index into a bar-wide list. Only this first list is expanded.
            lst.Image = ImageListMask.Images(0)
            lst.State = Dbi.WinControl.ExplorerBar.dbiExplorerList.enumState.Expanded
            itm = lst.Items.Add("Game Play")
            ' Item backgrounds cycle through picPiece1 to picPiece4 in order, restarting at
            ' picPiece1 for each list.
            itm.BackgroundImage = picPiece1.Image
            itm = lst.Items.Add("Strategies")
            itm.BackgroundImage = picPiece2.Image
            itm = lst.Items.Add("Multi-Player")
            itm.BackgroundImage = picPiece3.Image
            itm = lst.Items.Add("Online Play")
            itm.BackgroundImage = picPiece4.Image

            lst = .Lists.Add("Options")
            lst.Image = ImageListMask.Images(1)
            itm = lst.Items.Add("Video")
            itm.BackgroundImage = picPiece1.Image
            itm = lst.Items.Add("Sound")
            itm.BackgroundImage = picPiece2.Image

            lst = .Lists.Add("Rules")
            lst.Image = ImageListMask.Images(2)
            itm = lst.Items.Add("How do I?")
            itm.BackgroundImage = picPiece1.Image
            itm = lst.Items.Add("Search")
            itm.BackgroundImage = picPiece2.Image
            itm = lst.Items.Add("Contents")
            itm.BackgroundImage = picPiece3.Image

        End With

    End Sub

End Class
