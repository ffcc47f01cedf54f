''' <summary>
''' Runs the drag-and-drop demo over two dbiList trees, each holding media-type nodes at Level 1
''' with item nodes beneath them. Three picture boxes carry template nodes prepared at load;
''' dragging one onto a list adds a numbered copy under the matching media type. Each list's
''' DragDrop handler stores the drag payload in that list's Tag, and its DropList handler reads the
''' Tag to choose between an icon insert and a cross-list move, then clears it, so DragDrop has to
''' run before DropList. A DragOut from a list drags the list object itself, and the receiver (the
''' other list or the delete label) treats that list's first selected item as the dragged node.
''' Level 1 nodes are refused for moves and deletes.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Only closes the form; all drag state lives in control Tags, so nothing needs saving first.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each template's Text must equal the singular form that DropList derives from a
        ' media-type node ("Books" becomes "Book", "Movies" becomes "Movie", "Music" stays the
        ' same), or every drop of this icon is refused.
        Dim mnu1 As New Dbi.WinControl.dbiNodeItem("Book")
        ' The indexes 0, 1 and 2 follow the order in which the designer loads the book, movie and
        ' music images into ImageList1, which both lists use.
        mnu1.ImageIndex = 0
        ' The template stays in the Tag for the life of the form, and drop handlers copy its Text
        ' and ImageIndex into a new node, so the same icon can be dragged any number of times.
        PictureBoxBookDrag.Tag = mnu1
        '
        Dim mnu2 As New Dbi.WinControl.dbiNodeItem("Movie")
        mnu2.ImageIndex = 1
        PictureBoxMovieDrag.Tag = mnu2
        '
        Dim mnu3 As New Dbi.WinControl.dbiNodeItem("Music")
        mnu3.ImageIndex = 2
        PictureBoxMusicDrag.Tag = mnu3
    End Sub

    ''' <summary>
    ''' The payload is the template node set in Form1_Load, so its format is the dbiNodeItem type
    ''' name, which the list DragDrop handlers test for; the delete label's DragEnter does not
    ''' accept that format, so icons cannot be dropped there.
    ''' </summary>
    Private Sub PictureBoxBookDrag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxBookDrag.MouseDown
        '
        'This event occurs when the user clicks on the "Book" icon above the dbiList image.
        'All that happens here is that we fire the DoDragDrop event with the associated
        'information.  The dbiList events on the receiving end of this event will perform
        'all of the action behind the scene.
        '
        PictureBoxBookDrag.DoDragDrop(PictureBoxBookDrag.Tag, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBoxMovieDrag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxMovieDrag.MouseDown
        '
        'This event occurs when the user clicks on the "Movie" icon above the dbiList image.
        'All that happens here is that we fire the DoDragDrop event with the associated
        'information.  The dbiList events on the receiving end of this event will perform
        'all of the action behind the scene.
        '
        PictureBoxMovieDrag.DoDragDrop(PictureBoxMovieDrag.Tag, DragDropEffects.Copy)
    End Sub

    Private Sub PictureBoxMusicDrag_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBoxMusicDrag.MouseDown
        '
        'This event occurs when the user clicks on the "Music" icon above the dbiList image.
        'All that happens here is that we fire the DoDragDrop event with the associated
        'information.  The dbiList events on the receiving end of this event will perform
        'all of the action behind the scene.
        '
        PictureBoxMusicDrag.DoDragDrop(PictureBoxMusicDrag.Tag, DragDropEffects.Copy)
    End Sub

    Private Sub DbiList1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiList1.FirstDraw
        '
        'The dbiList will send the "FirstDraw" event when the list is first instantiated during
        'during runtime and prior to the first drawing of the list.  This is an ideal place to
        'interact with list properties and/or control content prior to this first drawing.
        '
        'In the code below, we will iterate through all of the top level nodeItems and call the
        'ExpandAll extension for each.
        '
        For Each ni As Dbi.WinControl.dbiNodeItem In DbiList1.Items
            ' Expanding every media type at startup shows the item nodes, which is what lets a
            ' drop land on a child and be inserted beside it.
            ni.ExpandAll()
        Next
    End Sub

    ''' <summary>
    ''' The payload is the list control, not the node, so every receiver must read the list's
    ''' SelectedItems(0) to know what was dragged. The Move effect is the one the delete label
    ''' grants in its DragEnter.
    ''' </summary>
    Private Sub DbiList1_DragOut(ByVal sender As Object, ByVal e As Dbi.WinControl.List.DragOutEventArgs) Handles DbiList1.DragOut
        '
        'This event is fired when the mouse button is clicked on a child node and moved beyond
        'the vertical limits of the control.  There will be no initiation of dragging if the
        'horizontal mouse position exceeds the bounderies of the node.
        '
        Me.DoDragDrop(DbiList1, DragDropEffects.Move)
    End Sub

    Private Sub DbiList1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DbiList1.DragDrop
        '
        '(!!! Important !!!)
        '
        'The event simply sets the Tag property of the List for the child object List1 at the time of the drag drop at the 
        'parent control level.  This gives is a place to look for the information elements for a later action.  This action
        'will be within the child List's "DropList" event.
        '
        'The reason that this is not performed within the child List's "DragDrop" event is because the child NodeItem element
        'will always be null.  This is because the NodeItem will not be set until the DropList event in the child List.
        'This null reference will cause a run time error which cannot be caught.  Therefore, we set a hook here.
        ''
        'By nature, a dbiList always returns a value set to "Move" to the originating NodeItem within the source List when
        '(and only when) the SourceControl property of the DropListEventArgs is assigned.  Therefore, the action logic is sued
        'will be:
        '   - Assign a reference to the child list the parent's "Tag" property within this "DragDrop" event.
        '   - Within the source List "DropList" event, assign a value to the SourceControl property of the DropListEventArgs.
        '   - Create a new instance of a NodeItem within the source List.
        '   - Assign the selectedNode (the fromNode) values to that new NodeItem.  This action is not performed within this
        '     block. The source control can be disposed of relative to this event.
        '   - Add that new NodeItem to the target List (the toNode) within this "DragDrop" event.  This is because DropList
        '     does not set the tag property with contents.  The highlighting will be erased from the target child control
        '     and it goes from a source control  to a target control.
        '
        'In this demo example, we simply enforce the forst level "Book, Movie, Music" items cannot be moved; only the items
        'beneath those items only. Any move of an item is then performed which requires that the node items be removed from
        'the parent node before they are moved to a different parent and that they are added to a special list.  That special
        'list is the new parent's List property.
        ''
        Dim allowToInsert As Boolean = True
        '
        'This test allows us to reject any requested insert into the items of the target list based on some condition
        '
        'Note, within reason, you can perform any actions on the source and/or target lists that you desire at this point
        'only if you set the allowToInsert to True if and only if the source is a List.  If that source List is to be
        'deleted or removed in some way, then the code that actually performs that action MUST be contained within this
        'block of code.
        ''
        If (allowToInsert = e.Data.GetDataPresent("Dbi.WinControl.List.dbiList", True)) Then
            ' Because allowToInsert is True, each test just checks whether the format is present.
            ' When an arbitrary object is passed to DoDragDrop, WinForms registers it under its
            ' type's full name, so these strings match a dragged list or a dragged template node.
            ' DropList reads whatever is stored here.
            DbiList1.Tag = e.Data.GetData("Dbi.WinControl.List.dbiList")
        ElseIf (allowToInsert = e.Data.GetDataPresent("Dbi.WinControl.dbiNodeItem", True)) Then
            DbiList1.Tag = e.Data.GetData("Dbi.WinControl.dbiNodeItem")
        End If
        '
    End Sub

    Private Sub DbiList1_DropList(ByVal sender As Object, ByVal e As Dbi.WinControl.DropListEventArgs) Handles DbiList1.DropList
        '
        'The DropList event occurs at the completion of the Drag and Drop operation.  The action logic
        'a) (DragOut Event) Set the DoDragDrop event with a dbiList parent control reference before moving away from the
        '   text element and the vertical bounderies of the control.
        'b) (List DragDrop Event - at the Parent control level) Save that reference in the Tag property of the receiving
        '   control.
        'c) (List Drop List Event in the originating (dragOut) control) In order to keep the visual side of the dbiList
        '   together with the underlying programming side of the List, we need to create new nodes in the target List
        '   and then remove the originating nodes from the source List.
        'c) (List DragDrop Event - at the Parent control level) Add a newly generated NodeItem to the dropped on NodeItem
        '   in the target List (this control).  This is because nothing can be done with the target if its reference
        '   is null.  Moving the newly generated NodeItem to a child NodeItem which may also be null is what we refer
        '   to as the second layer of interaction.  This is performed in the FirstDraw and DragOut events.
        ''
        Dim parentName As String = ""
        ' A drop that resolves to no node skips all processing, but still reaches the Tag reset at
        ' the end.
        If (Not e.NodeItem Is Nothing) Then
            '
            'DropList can contain successive events based on the OOP nature that the event continues to occur at the parent
            'level.  Before we process the event, we insure that the NoeItem is set to an actual NodeItem opbject.
            'In this demo, we check that the newly dropped NodeItem is one level removed from the Parent - verifying that
            'moving the parent types is not allowed.  Therefore, we evaluate the value of the Level property of the NodeItem
            'to be 1.  Failure will allow any events fired upon that completion to continue (the four other Drag events).
            '
            '(!!! Important !!!)
            '
            'Note that in this demo, we set the text property of the entire parent node to set the text that the
            'user will see in the List after the drag drop has completed.  Of course you can change anything that you want
            'to change relative to this event occurrance.  We chose to replace the text only.
            ''
            Dim parentNode As Dbi.WinControl.dbiNodeItem
            ' The code treats Level 1 as a media-type node, so a drop on it appends to it. Any
            ' other level is taken as an item node, whose Parent is the media type, and the new
            ' node is placed beside that item.
            Dim isParentLevel As Boolean = (e.NodeItem.Level = 1)
            If (isParentLevel) Then
                parentName = e.NodeItem.Text
                parentNode = e.NodeItem
            Else
                parentNode = e.NodeItem.Parent
                parentName = parentNode.Text
            End If
            '
            'Set the valuse for the parent node.  In this demo, compare the parent's node text with the value of the
            'NodeItem item.
            '
            If (parentName = "Books") Then
                ' Plural parent names are reduced to the singular text used by the icon templates
                ' and by the other list's parent names. For example, dropping on "Book 2" gives
                ' parentNode "Books" and parentName "Book".
                parentName = "Book"
            ElseIf (parentName = "Movies") Then
                parentName = "Movie"
            End If
            '
            Dim tagType As String = If(Me.DbiList1.Tag Is Nothing, "", Me.DbiList1.Tag.GetType.ToString)
            ' The runtime type of the Tag stored by DbiList1_DragDrop decides the branch: a
            ' dbiList means a move started by DragOut, a dbiNodeItem means an icon drop, and any
            ' other type falls through to the reset.
            If (tagType = "Dbi.WinControl.List.dbiList") Then
                '
                'The source of the drag comes from the opposite list.
                'Get a reference to the opposite list control for evaluation purposes
                '
                Dim sc As Dbi.WinControl.List.dbiList = DirectCast(Me.DbiList1.Tag, Dbi.WinControl.List.dbiList)
                '
                'Compare to insure the source , if it is a dbiList, is the opposite dbiList
                '
                If (sc Is DbiList2) Then
                    '
                    'Compare that at the least, the selected object in the opposite list is a child NodeItem.  We will set up
                    'the Level property of the selected NodeItem.  The level for the first level of child nodes on expansion
                    'is 1.  The level for it's child's will be two, the Parent will be 1 and the parent of that parent is at
                    'level 0 which is the root node.  You can go to any level.  Iterate to the (levels - 1) degree to reach
                    'the actual parent node at the level above.  Parent = nodeItem.Parent.Parent ..... (one less "Parent") if
                    '3 levels down (2) as we move to the top to get to level zero as the first "Parent" in the chain of
                    'movement.
                    '
                    Dim targetParent As Dbi.WinControl.dbiNodeItem
                    ' The drag carried only the source list, so its first selected item stands in
                    ' for the dragged node; the DragOut started from that selection.
                    Dim fromNode As Dbi.WinControl.dbiNodeItem = DirectCast(sc.SelectedItems(0), Dbi.WinControl.dbiNodeItem)
                    '
                    'In this demo, the second level parent nodes: Book, Movie, Music will not be allowed in this demo.
                    'Therefore, if that node is selected, provide an alert, cancel the drag and drop and end the operations.
                    '
                    If (fromNode.Level = 1) Then
                        ' The drop is refused with no change to either list; the Tag is still
                        ' cleared below.
                        System.Windows.Forms.MessageBox.Show("Attempt to move a media type disallowed. Please move only media items.", _
                                                             "Invalid drag operation", _
                                                             MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        ' Despite its name, targetParent is the media-type node in the source list
                        ' that currently owns fromNode; it is where the node is removed from.
                        targetParent = DirectCast(fromNode.Parent, Dbi.WinControl.dbiNodeItem)
                        '
                        Dim fromParent As String = targetParent.Text
                        '
                        'In this demo, we will allow drag and drop o new children and only between parents of the same parent type.
                        '
                        If (fromParent = "Books") Then
                            fromParent = "Book"
                        ElseIf (fromParent = "Movies") Then
                            fromParent = "Movie"
                        End If
                        '
                        'In this demo, the text will be evaluated at the second level of items.
                        '
                        If (fromParent = parentName) Then
                            ' The move goes ahead only when both media types match. For example,
                            ' "Movie 1" from the other list's "Movies" gives fromParent "Movie",
                            ' and it is accepted only if the drop landed on or under "Movies"
                            ' here.
                            Dim dbN As New Dbi.WinControl.dbiNodeItem

                            ' A new node is built instead of re-parenting fromNode, and the "Moved
                            ' ... " prefix marks it in the target list, so moved items read "Moved
                            ' ... Movie 1".
                            dbN.Text = ("Moved ... " & fromNode.Text)
                            dbN.ImageIndex = fromNode.ImageIndex
                            ' The height offset comes from the list's ItemHeightOffset (8 in the
                            ' designer), not from fromNode, so moved items can size differently
                            ' from the designer items, which use 10.
                            dbN.HeightOffset = Me.DbiList1.ItemHeightOffset
                            '
                            If (isParentLevel) Then
                                ' A drop on the media-type node appends the new item after its
                                ' existing children.
                                parentNode.Items.Add(dbN)
                            Else
                                ' A drop on an item inserts at that item's current index, which
                                ' pushes the dropped-on item down one place. For example, dropping
                                ' on "Book 2" at index 1 puts the new node at 1 and "Book 2" at 2.
                                parentNode.Items.Insert(parentNode.Items.IndexOf(e.NodeItem), dbN)
                            End If
                            ' The original is removed only after the copy is in place, so a
                            ' refused move leaves the source list untouched.
                            targetParent.Items.Remove(fromNode)
                        Else
                            ' A cross-type move is refused and neither list changes; the message
                            ' shows the singular names, for example "Book" to "Movie".
                            System.Windows.Forms.MessageBox.Show("Attempt to add " & fromParent & " to media type " & parentName & " disallowed.", _
                                                                 "Invalid drag operation", _
                                                                 MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    End If
                    '
                End If
                '
            ElseIf (tagType = "Dbi.WinControl.dbiNodeItem") Then
                '
                'The source of the drag comes from this list
                '
                Dim dbN As New Dbi.WinControl.dbiNodeItem
                ' Text and image are copied from the template in Tag, so the template object
                ' itself never enters the list.
                dbN.Text = DirectCast(Me.DbiList1.Tag, Dbi.WinControl.dbiNodeItem).Text
                dbN.ImageIndex = DirectCast(Me.DbiList1.Tag, Dbi.WinControl.dbiNodeItem).ImageIndex
                dbN.HeightOffset = Me.DbiList1.ItemHeightOffset
                '
                If (dbN.Text = parentName) Then
                    ' The suffix is the media type's child count before the insert plus one. For
                    ' example, "Books" in DbiList1 starts with 3 children, so the first Book icon
                    ' drop makes "Book 4".
                    dbN.Text &= " " & (parentNode.Items.Count + 1).ToString
                    If (isParentLevel) Then
                        parentNode.Items.Add(dbN)
                    Else
                        ' As in the move branch, the new item goes in at the index of the item
                        ' that was dropped on.
                        parentNode.Items.Insert(parentNode.Items.IndexOf(e.NodeItem), dbN)
                    End If
                Else
                    ' A mismatch, for example the Movie icon dropped on or under "Books", adds
                    ' nothing and only warns.
                    System.Windows.Forms.MessageBox.Show("Attempt to add " & dbN.Text & " to media type " & parentName & " disallowed.", _
                                                         "Invalid drag operation", _
                                                         MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                '
            End If
            '
        End If
        '
        'Reset the dropList object instance reference to nothing after the drag and drop is completed.
        '
        Me.DbiList1.Tag = Nothing
    End Sub


    Private Sub DbiList2_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiList2.FirstDraw
        '
        'Expand all child nodes;
        '
        For Each ni As Dbi.WinControl.dbiNodeItem In DbiList2.Items
            ' Same startup expansion as DbiList1, so item nodes in this list are visible as drop
            ' targets too.
            ni.ExpandAll()
        Next
    End Sub

    ''' <summary>
    ''' Mirror of DbiList1_DragOut: the payload is DbiList2 itself, and receivers read its first
    ''' selected item.
    ''' </summary>
    Private Sub DbiList2_DragOut(ByVal sender As Object, ByVal e As Dbi.WinControl.List.DragOutEventArgs) Handles DbiList2.DragOut
        '
        'This event is fired when the mouse button is clicked on a child node and moved beyond
        'the vertical limits of the control.  There will be no initiation of dragging if the
        'horizontal mouse position exceeds the bounderies of the node.
        '
        Me.DoDragDrop(DbiList2, DragDropEffects.Move)
    End Sub

    Private Sub DbiList2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DbiList2.DragDrop
        '
        '(!!! Important !!!)
        '
        'The event simply sets the Tag property of the List for the child object List1 at the time of the drag drop at the 
        'parent control level.  This gives is a place to look for the information elements for a later action.  This action
        'will be within the child List's "DropList" event.
        ''
        'The reason that this is not performed within the child List's "DragDrop" event is because the child NodeItem element
        'will always be null.  This is because the NodeItem will not be set until the DropList event in the child List.
        'This null reference will cause a run time error which cannot be caught.  Therefore, we set a hook here.
        ''
        'By nature, a dbiList always returns a value set to "Move" to the originating NodeItem within the source List when
        '(and only when) the SourceControl property of the DropListEventArgs is assigned.  Therefore, the action logic is sued
        'will be:
        '   - Assign a reference to the child list the parent's "Tag" property within this "DragDrop" event.
        '   - Within the source List "DropList" event, assign a value to the SourceControl property of the DropListEventArgs.
        '   - Create a new instance of a NodeItem within the source List.
        '   - Assign the selectedNode (the fromNode) values to that new NodeItem.  This action is not performed within this
        '     block. The source control can be disposed of relative to this event.
        '   - Add that new NodeItem to the target List (the toNode) within this "DragDrop" event.  This is because DropList
        '     does not set the tag property with contents.  The highlighting will be erased from the target child control
        '     and it goes from a source control  to a target control.
        ''
        'In this demo example, we simply enforce the forst level "Book, Movie, Music" items cannot be moved; only the items
        'beneath those items only. Any move of an item is then performed which requires that the node items be removed from
        'the parent node before they are moved to a different parent and that they are added to a special list.  That special
        'list is the new parent's List property.
        ''
        '
        Dim allowToInsert As Boolean = True
        '
        'This test allows us to reject any requested insert into the items of the target list based on some condition
        '
        'Note, within reason, you can perform any actions on the source and/or target lists that you desire at this point
        'only if you set the allowToInsert to True if and only if the source is a List.  If that source List is to be
        'deleted or removed in some way, then the code that actually performs that action MUST be contained within this
        'block of code.
        ''
        If (allowToInsert = e.Data.GetDataPresent("Dbi.WinControl.List.dbiList", True)) Then
            ' Same type-name lookup as in DbiList1_DragDrop; the stored value is what
            ' DbiList2_DropList branches on.
            DbiList2.Tag = e.Data.GetData("Dbi.WinControl.List.dbiList")
        ElseIf (allowToInsert = e.Data.GetDataPresent("Dbi.WinControl.dbiNodeItem", True)) Then
            DbiList2.Tag = e.Data.GetData("Dbi.WinControl.dbiNodeItem")
        ElseIf (allowToInsert = e.Data.GetDataPresent("System.Int32", True)) Then
            DbiList2.Tag = e.Data.GetData("System.Int32")
        End If
        '
    End Sub

    Private Sub DbiList2_DropList(ByVal sender As Object, ByVal e As Dbi.WinControl.DropListEventArgs) Handles DbiList2.DropList
        '
        'The DropList event occurs at the completion of the Drag and Drop operation.  The action logic
        'a) (DragOut Event) Set the DoDragDrop event with a dbiList parent control reference before moving away from the
        '   text element and the vertical bounderies of the control.
        'b) (List DragDrop Event - at the Parent control level) Save that reference in the Tag property of the receiving
        '   control.
        'c) (List Drop List Event in the originating (dragOut) control) In order to keep the visual side of the dbiList
        '   together with the underlying programming side of the List, we need to create new nodes in the target List
        '   and then remove the originating nodes from the source List.
        'c) (List DragDrop Event - at the Parent control level) Add a newly generated NodeItem to the dropped on NodeItem
        '   in the target List (this control).  This is because nothing can be done with the target if its reference
        '   is null.  Moving the newly generated NodeItem to a child NodeItem which may also be null is what we refer
        '   to as the second layer of interaction.  This is performed in the FirstDraw and DragOut events.
        ''
        Dim parentName As String = ""
        ' A drop that resolves to no node skips all processing here too, and the Tag reset at the
        ' end still runs.
        If (Not e.NodeItem Is Nothing) Then
            '
            'DropList can contain successive events based on the OOP nature that the event continues to occur at the parent
            'level.  Before we process the event, we insure that the NoeItem is set to an actual NodeItem opbject.
            'In this demo, we check that the newly dropped NodeItem is one level removed from the Parent - verifying that
            'moving the parent types is not allowed.  Therefore, we evaluate the value of the Level property of the NodeItem
            'to be 1.  Failure will allow any events fired upon that completion to continue (the four other Drag events).
            '
            '(!!! Important !!!)
            '
            'Note that in this demo, we set the text property of the entire parent node to set the text that the
            'user will see in the List after the drag drop has completed.  Of course you can change anything that you want
            'to change relative to this event occurrance.  We chose to replace the text only.
            ''
            Dim parentNode As Dbi.WinControl.dbiNodeItem
            ' Same rule as in DbiList1_DropList: Level 1 is a media-type node, any other level is
            ' an item whose Parent is the media type.
            Dim isParentLevel As Boolean = (e.NodeItem.Level = 1)
            If (isParentLevel) Then
                parentName = e.NodeItem.Text
                parentNode = e.NodeItem
            Else
                parentNode = e.NodeItem.Parent
                parentName = parentNode.Text
            End If
            '
            'Set the value for the parent node.  In this demo, compare the parent's node text with the value of the
            'NodeItem item.
            '
            If (parentName = "Books") Then
                ' The plural-to-singular mapping must stay the same in both lists and match the
                ' icon templates, or matching types compare unequal.
                parentName = "Book"
            ElseIf (parentName = "Movies") Then
                parentName = "Movie"
            End If
            '
            Dim tagType As String = If(Me.DbiList2.Tag Is Nothing, "", Me.DbiList2.Tag.GetType.ToString)
            ' The branch depends on the Tag set by DbiList2_DragDrop; a Tag of any other type
            ' leaves the list unchanged.
            If (tagType = "Dbi.WinControl.List.dbiList") Then
                '
                'The source of the drag comes from the opposite list.
                'Get a reference to the opposite list control for evaluation purposes
                '
                Dim sc As Dbi.WinControl.List.dbiList = DirectCast(Me.DbiList2.Tag, Dbi.WinControl.List.dbiList)
                '
                'Compare to insure the source , if it is a dbiList, is the opposite dbiList
                '
                If (sc Is DbiList1) Then
                    '
                    'Compare that at the least, the selected object in the opposite list is a child NodeItem.  We will set up
                    'the Level property of the selected NodeItem.  The level for the first level of child nodes on expansion
                    'is 1.  The level for it's child's will be two, the Parent will be 1 and the parent of that parent is at
                    'level 0 which is the root node.  You can go to any level.  Iterate to the (levels - 1) degree to reach
                    'the actual parent node at the level above.  Parent = nodeItem.Parent.Parent ..... (one less "Parent") if
                    '3 levels down (2) as we move to the top to get to level zero as the first "Parent" in the chain of
                    'movement.
                    '
                    Dim targetParent As Dbi.WinControl.dbiNodeItem
                    ' The payload is DbiList1, so its first selected item is taken as the node
                    ' being moved.
                    Dim fromNode As Dbi.WinControl.dbiNodeItem = DirectCast(sc.SelectedItems(0), Dbi.WinControl.dbiNodeItem)
                    '
                    'In this demo, the second level parent nodes: Book, Movie, Music will not be allowed in this demo.
                    'Therefore, if that node is selected, provide an alert, cancel the drag and drop and end the operations.
                    '
                    If (fromNode.Level = 1) Then
                        ' Media-type nodes never move; the drop ends here and only the Tag reset
                        ' follows.
                        System.Windows.Forms.MessageBox.Show("Attempt to move a media type disallowed. Please move only media items.", _
                                                             "Invalid drag operation", _
                                                             MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Else
                        ' This is the owning media-type node in DbiList1, from which fromNode is
                        ' removed once the copy is inserted here.
                        targetParent = DirectCast(fromNode.Parent, Dbi.WinControl.dbiNodeItem)
                        '
                        Dim fromParent As String = targetParent.Text
                        '
                        'In this demo, we will allow drag and drop o new children and only between parents of the same parent type.
                        '
                        If (fromParent = "Books") Then
                            fromParent = "Book"
                        ElseIf (fromParent = "Movies") Then
                            fromParent = "Movie"
                        End If
                        '
                        'In this demo, the text will be evaluated at the second level of items.
                        '
                        If (fromParent = parentName) Then
                            ' Reached only when both media types agree, for example "Music 2" from
                            ' DbiList1's "Music" dropped on or under "Music" here.
                            Dim dbN As New Dbi.WinControl.dbiNodeItem

                            ' Gives the copy the "Moved ... " prefix, so a moved "Book 3" from
                            ' DbiList1 shows as "Moved ... Book 3".
                            dbN.Text = ("Moved ... " & fromNode.Text)
                            dbN.ImageIndex = fromNode.ImageIndex
                            ' Taken from DbiList2.ItemHeightOffset, not from the source node.
                            dbN.HeightOffset = Me.DbiList2.ItemHeightOffset
                            '
                            If (isParentLevel) Then
                                ' Appends after the existing children of the media type that was
                                ' dropped on.
                                parentNode.Items.Add(dbN)
                            Else
                                ' Inserts at the dropped-on item's index, ahead of that item.
                                parentNode.Items.Insert(parentNode.Items.IndexOf(e.NodeItem), dbN)
                            End If
                            ' Removal from DbiList1 comes last, after the copy has been added
                            ' here.
                            targetParent.Items.Remove(fromNode)
                        Else
                            ' The types differ, so neither list changes.
                            System.Windows.Forms.MessageBox.Show("Attempt to add " & fromParent & " to media type " & parentName & " disallowed.", _
                                                                 "Invalid drag operation", _
                                                                 MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End If
                    End If
                    '
                End If
                '
            ElseIf (tagType = "Dbi.WinControl.dbiNodeItem") Then
                '
                'The source of the drag comes from this list
                '
                Dim dbN As New Dbi.WinControl.dbiNodeItem
                ' Copies text and image from the template in Tag, so the template can be dragged
                ' again.
                dbN.Text = DirectCast(Me.DbiList2.Tag, Dbi.WinControl.dbiNodeItem).Text
                dbN.ImageIndex = DirectCast(Me.DbiList2.Tag, Dbi.WinControl.dbiNodeItem).ImageIndex
                dbN.HeightOffset = Me.DbiList2.ItemHeightOffset
                '
                If (dbN.Text = parentName) Then
                    ' DbiList2's "Books" starts with 2 children, so the first Book icon drop here
                    ' makes "Book 3", and a later drop makes "Book 4".
                    dbN.Text &= " " & (parentNode.Items.Count + 1).ToString
                    If (isParentLevel) Then
                        parentNode.Items.Add(dbN)
                    Else
                        ' Inserts ahead of the item that was dropped on, at its current index.
                        parentNode.Items.Insert(parentNode.Items.IndexOf(e.NodeItem), dbN)
                    End If
                Else
                    ' The icon's media type does not match the drop target, so nothing is added.
                    System.Windows.Forms.MessageBox.Show("Attempt to add " & dbN.Text & " to media type " & parentName & " disallowed.", _
                                                         "Invalid drag operation", _
                                                         MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                '
            End If
            '
        End If
        '
        'Reset the dropList object instance reference to nothing after the drag and drop is completed.
        '
        Me.DbiList2.Tag = Nothing
    End Sub

    ''' <summary>
    ''' Only a dragged list is given the Move effect; icon drags carry a dbiNodeItem, get None, and
    ''' so never raise DragDrop here.
    ''' </summary>
    Private Sub LabelDeleteNode_DragEnter1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelDeleteNode.DragEnter
        If (e.Data.GetDataPresent("Dbi.WinControl.List.dbiList", True)) Then
            e.Effect = DragDropEffects.Move
            ' The source list is stored on entry, so the DragDrop handler knows which list to
            ' remove from.
            LabelDeleteNode.Tag = e.Data.GetData("Dbi.WinControl.List.dbiList")
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub LabelDeleteNode_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LabelDeleteNode.DragDrop
        ' The Tag was set by DragEnter for this same drag, and the drag only reached DragDrop
        ' because that handler granted Move.
        Dim sc As Dbi.WinControl.List.dbiList = DirectCast(LabelDeleteNode.Tag, Dbi.WinControl.List.dbiList)
        ' As with cross-list moves, the first selected item of the source list is the node being
        ' deleted.
        Dim fromNode As Dbi.WinControl.dbiNodeItem = DirectCast(sc.SelectedItems(0), Dbi.WinControl.dbiNodeItem)
        '
        'In this demo, the second level parent nodes: Book, Movie, Music will not be allowed in this demo.
        'Therefore, if the first level node is selected, provide an alert and cancel the removal.
        '
        If (fromNode.Level = 1) Then
            ' Media-type nodes are never removed; only the Tag is cleared below.
            System.Windows.Forms.MessageBox.Show("This demo does not allow the removal of the Media Types.  Please select a Media item to delete.", _
                                                 "Invalid drag operation", _
                                                 MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            '
            Dim targetParent As Dbi.WinControl.dbiNodeItem = DirectCast(fromNode.Parent, Dbi.WinControl.dbiNodeItem)
            ' The item is removed from its media-type parent in the source list; the Level check
            ' above ensures it has such a parent.
            targetParent.Items.Remove(fromNode)
        End If
        ' Clears the stored list on both paths, so a later drag starts with no leftover reference.
        LabelDeleteNode.Tag = Nothing
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Passing a web address to Process.Start lets the shell open it in the default browser.
        System.Diagnostics.Process.Start("https://www.component-vendor.example/ComponentPage_List.aspx")
    End Sub
End Class
