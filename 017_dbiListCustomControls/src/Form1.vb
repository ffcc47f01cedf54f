Imports Dbi.WinControl.List
Imports Dbi.WinControl
Public Class Form1

    ''' <summary>
    ''' Created in the constructor rather than by the designer, so it is not in the designer's
    ''' components container. It is shared by all three edit events and the key handlers, and one
    ''' instance serves every row of the date column.
    ''' </summary>
    Public dateTimePicker1 As DateTimePicker

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Create the DateTimePicker used as the custom edit control and hook its key events.
        dateTimePicker1 = New DateTimePicker
        ' Marking Tab as an input key here lets the KeyDown handler below receive Tab, so it can
        ' take over cell navigation.
        AddHandler dateTimePicker1.PreviewKeyDown, AddressOf DateTimePicker1_PreviewKeyDown
        AddHandler dateTimePicker1.KeyDown, AddressOf DateTimePicker1_KeyDown
    End Sub

#Region " Form Load "

    ''' <summary>
    ''' Runs after the constructor has created the picker. It wires the picker into the list, builds
    ''' five columns and fills twenty rows, in that order.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Setup the dblList to allow Editing with Custom Controls (DateTimePicker)
        dbiList1.LabelEdit = True                 'allow edit
        dbiList1.EditAutoNavigate = True          'allow the next column to be edited when the tab key is pressed.
        dbiList1.FocusBorder = False              'This does not look right when editing cell for Edit.
        dbiList1.TextBox.BorderStyle = BorderStyle.FixedSingle

        'Set the List type to Grid (third column aligns, this also could be ListView)
        dbiList1.ListType = enumListType.Grid

        dbiList1.DisplayHeader = True
        dbiList1.DisplayTitle = False

        '************* add dateTimePicker1 to the list ****************************************************
        ' allows access to DateTimePicker1
        ' sets the Parent of dateTimePicker1 to dbilist1
        ' Sets visability to false
        ' load the list
        '************************************************************************************************
        dateTimePicker1.Parent = dbiList1
        ' The picker stays hidden until DisplayUserControl places it over a date cell.
        dateTimePicker1.Visible = False


        'add some columns
        Dim column As dbiColumnItem
        Dim colCnt As Integer
        ' Columns are added in order, so colCnt 3 becomes column index 2. That index is the one
        ' every event handler below tests for the date column.
        For colCnt = 1 To 5
            column = New dbiColumnItem("Column " & colCnt.ToString)
            column.Width = 100

            '************* Make Column 3 a DateTimePicker **************************************************
            ' Set the text to Date Time Picker
            ' Set the width to 180
            ' Set the Edit Type to enumEditType.CustomControl
            '***********************************************************************************************
            If colCnt = 3 Then
                ' Only this column takes the custom-control edit path. The other four keep the
                ' list's own editing.
                column.EditType = enumEditType.CustomControl
                column.Width = 180
                column.Text = "Date Time Picker"
            End If

            dbiList1.Columns.Add(column)
        Next


        'add some nodes
        Dim node As dbiNodeItem
        Dim str As String
        Dim nodeCnt As Integer
        ' Each row's text holds five semicolon-separated values, one per column, so GetCellText(2)
        ' later returns the date part.
        For nodeCnt = 1 To 20

            '************* Load Items   ***********************************************
            ' Add text, the string is filled with the values to be loaded into the cells
            '	Column 1 - String; "Item " & nodeCnt.ToString
            '	Column 2 - Integer; "; 1;"
            '	Column 3 - DateTime; Nodecnt*5 & "; 4;5"
            ' string example - str = "Item 0;1;1/1/2012;4;5"
            '**************************************************************************

            node = New dbiNodeItem
            str = "Item " & nodeCnt.ToString & ";1;"    'add a string and a integer
            ' For nodeCnt = 4 this writes a date twenty days after today. ToLongDateString uses
            ' the current culture, the same one Convert.ToDateTime uses when the cell is read
            ' back.
            str = str & Date.Now.AddDays(nodeCnt * 5).ToLongDateString & ";4;5"    'add a date and 2 integers
            node.Text = str
            dbiList1.Items.Add(node)
        Next

        'show the user where to start
        dbiList1.Items(0).Selected = True
        ' Gives the list keyboard focus so Tab, Enter and double-click editing work without a
        ' first click.
        dbiList1.Select()


    End Sub
#End Region

#Region " beforeCellEdit Event "

    ''' <summary>
    ''' The list raises this before editing a cell. The Y shift applies to every column, but only
    ''' the date column loads the picker.
    ''' </summary>
    Private Sub dbiList1_BeforeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeCellEditEventArgs) Handles dbiList1.BeforeCellEdit

        '******* BEFORE A CELL HAS A Custom Controls ASSIGNED ************************
        'Set Y to the cell you want to edit, make adjustments on X, Width, and Height
        '*****************************************************************************

        e.Y = e.Y + 13                                    'move down to the selected row
        If (e.ColumnIndex = 2) Then                             'if this cell's column is the date column,
            'convert the cell.Text value from a text string to a date.
            Dim indexCell As String = (e.NodeItem.GetCellText(e.ColumnIndex))
            ' Parses the cell's text into the picker. Text that the current culture cannot read as
            ' a date throws here, so the cell text must stay in the form WriteDateTimeBack writes.
            dateTimePicker1.Value = Convert.ToDateTime(indexCell)
        Else                                                    'if it isn't the date column
            e.Height = 23 ' we adjust the edit box height to 23 pixels (the data edit column of the datatime control is a bit higher than the column of the customtimecontrol , so we have to do this or else it wont look so good.
        End If
    
    End Sub
#End Region

#Region " DisplayUserControl Event "

    ''' <summary>
    ''' The list raises this with the cell's bounds. The handler moves the picker over the cell and
    ''' sizes it to the column width; the picker's height is left as it is.
    ''' </summary>
    Private Sub dbiList1_DisplayUserControl(ByVal sender As Object, ByVal e As Dbi.WinControl.DisplayUserControlEventArgs) Handles dbiList1.DisplayUserControl

        '******* DISPLAY Custom Controls ON THE FORM *********************************
        ' Change the cell to a customtimecontrol.
        ' Set width
        ' You could also set enabled, visible, or color
        ' do not set Height, this wont work
        '*****************************************************************************
        If (e.ColumnIndex = 2) Then
            dateTimePicker1.SuspendLayout()
            dateTimePicker1.Visible = False                    'Hide the control while it moves
            dateTimePicker1.Location = New Point(e.X, e.Y)   'move it to the cell 
            dateTimePicker1.Width = e.Width                  'adjust size to the cell width
            dateTimePicker1.Visible = True                   'show the control
            dateTimePicker1.ResumeLayout()
            ' Focus sends the next keystrokes to the picker, which is what lets its KeyDown
            ' handler drive Tab, Enter and Escape.
            dateTimePicker1.Focus()                          'show users their button is being used
        End If

    End Sub
#End Region

#Region " RemoveUserControls Event "

    ''' <summary>
    ''' The list raises this when editing leaves a cell. The date is written back only for column 2,
    ''' but the picker is hidden for any column.
    ''' </summary>
    Private Sub dbiList1_RemoveUserControls(ByVal sender As Object, ByVal e As Dbi.WinControl.RemoveUserControlsEventArgs) Handles dbiList1.RemoveUserControls

        '******* REMOVE Custom Controls FROM A CELL THAT HAS GAINED FOCUS *************
        ' If you pass the value back into the node then you will see it updated when you tab out of the cell
        '*****************************************************************************

        If (e.ColumnIndex = 2) Then
            'send the current datatime back to the node
            WriteDateTimeBack(e.ColumnIndex)
        End If

        'tab out of the cell and turn off the dateTimePicker1
        dateTimePicker1.Visible = False
    End Sub
#End Region

#Region " DateTimePicker KeyDown Events "

    ' the following are all notes for creating a customtimecontrol for use in a cell
    Private Sub DateTimePicker1_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs)
        'When the user presses the tab key, the keydown event is actually pre-empted by a Windows control. Also by setting keyPreview=true on the 
        'parent form, the dateTimePicker return command is captured again, and the PreviewKeyDown event will also fire. if we simply do the 
        'following one line, the KeyDown event will fire when the user presses tab. 
        'It will only be fired once, not twice, that is a nice side effect.
        If (e.KeyCode = Keys.Tab) Then e.IsInputKey = True
    End Sub

    ''' <summary>
    ''' Acts only while the list reports both an edit node and an edit column, so stray keys after
    ''' editing ends do nothing.
    ''' </summary>
    Private Sub DateTimePicker1_KeyDown(sender As Object, e As KeyEventArgs)
        'To make our custom control fit the dbiList control, we need to write this code in its keydown event
        If ((Not (dbiList1.EditNode Is Nothing)) And (Not (dbiList1.EditColumn Is Nothing))) Then
            If ((e.KeyCode = Keys.Tab) Or (e.KeyCode = Keys.Enter) Or (e.KeyCode = Keys.Escape)) Then
                ' Escape returns the cell to the text it had before editing. Tab and Enter instead
                ' store the picker's date, taking the column index from the list's current edit
                ' column.
                If (e.KeyCode = Keys.Escape) Then dbiList1.RestoreCell() Else Me.WriteDateTimeBack(dbiList1.Columns.IndexOf(dbiList1.EditColumn))

                'removeUserControl event called when a return is pressed with the following condition
                dateTimePicker1.Visible = False

            End If


            '******* RETURNS MOVE TO THE NEXT CELL ***************************************
            '*****************************************************************************

            If (e.KeyCode = Keys.Enter) Then dbiList1.EditNextCell()

            '******* TAB MOVES TO THE NEXT CELL ******************************************
            'lets take control of the tab key. When VbTab or VbShiftTab is pressed
            'the current cursor will immediately move to the next cell. We will also 
            'use the removeUserControl event to take the data retrieved from the edit box 
            'and store it into the node text.
            '*****************************************************************************

            'if the tab key is pressed, handle it, otherwise let dbiList handle it.
            If (e.KeyCode = Keys.Tab) Then
                'This will write the value back to the node, and 'removeUserControl' event will be invoked.
                If e.Shift Then dbiList1.EditPrevCell() Else dbiList1.EditNextCell()
            End If
        End If
    End Sub

#End Region

#Region "double click"
    ''' <summary>
    ''' Double-clicking opens the editor on the clicked cell. For column 3 this leads to the
    ''' BeforeCellEdit and DisplayUserControl path.
    ''' </summary>
    Private Sub dbiList1_NodeDoubleClick(ByVal sender As System.Object, ByVal e As Dbi.WinControl.NodeDoubleClickEventArgs) Handles dbiList1.NodeDoubleClick
        dbiList1.EditCell(e.NodeItem, e.ColumnItem)
    End Sub
#End Region


    ''' <summary>
    ''' This button only closes the form. The product page is opened by ButtonFeatures.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Called from both RemoveUserControls and the KeyDown handler, so a date may be written twice
    ''' for one edit; the second write stores the same text.
    ''' </summary>
    Private Sub WriteDateTimeBack(ByVal nColumn As Integer)
        '******* Get the datetimepicker value back into the node ********************************************
        ' Below is a custom function created by the programmer for use exclusively in this form
        ' The date is converted to a long date string.
        'Note: you cannot write the date back to a node without converting it to a string.
        '****************************************************************************************************
        Dim theTime As String = dateTimePicker1.Value.ToLongDateString
        ' ToLongDateString keeps only the date part, so any time of day chosen in the picker is
        ' dropped. Nothing is written unless an edit is in progress.
        If (Not (dbiList1.EditNode Is Nothing)) And (Not (dbiList1.EditColumn Is Nothing)) Then dbiList1.EditNode.SetCellText(nColumn, theTime)
    End Sub

    Private Sub ButtonFeatures_Click(sender As System.Object, e As System.EventArgs) Handles ButtonFeatures.Click
        ' Hands the address string to the shell, which opens it with the system's default handler
        ' for web addresses.
        System.Diagnostics.Process.Start("https://www.components.example/ComponentPage_List.aspx")
    End Sub

End Class
