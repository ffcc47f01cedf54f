Option Strict On

''' <summary>
''' Window that builds and drives one editable multi-column list: the Load handler creates the
''' columns and rows, and the list's edit events then block header rows, restyle the editor and
''' filter keys.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' One generator shared by every row, so each data row gets its own random value in the second
    ''' field.
    ''' </summary>
    Private myRandomizer As New System.Random()

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Rebuilt from scratch for each data row, because its first assignment uses = before the
        ' &= appends.
        Dim nodeText As String = ""

        'Set the public LabelEdit property to TRUE
        'The property is a shorthand method of setting both 
        'BeginLabelEdit and EndLabelEdit properties to TRUE
        dbiList1.LabelEdit = True

        'Set the auto navigate text editing feature to TRUE
        dbiList1.EditAutoNavigate = True

        'Set the focus border property to false since the control 
        'will handle the selected cell's back color
        dbiList1.FocusBorder = False

        'Give the editing textbox a single border
        dbiList1.TextBox.BorderStyle = BorderStyle.FixedSingle

        'Setting the ListType property to ListView sets up the control
        'to be a full-fledged Windows-style ListView control with multiple
        'columns.
        dbiList1.ListType = Dbi.WinControl.enumListType.ListView

        'Set the header property to true
        dbiList1.DisplayHeader = True

        'Create columns
        Dim myCol As Dbi.WinControl.dbiColumnItem

        ' Six columns: 3 becomes a drop-down, 4 a checkbox, 5 read-only, and 1, 2 and 6 keep the
        ' plain "Column n" caption.
        For i As Integer = 1 To 6

            myCol = New Dbi.WinControl.dbiColumnItem("Column " & i.ToString)
            ' The default width; only the read-only column overrides it, with 110.
            myCol.Width = 100

            If i = 3 Then
                'Transform this column into a combobox
                myCol.EditType = Dbi.WinControl.enumEditType.ComboBox
                ' These five strings match the product names the row loop writes, so every row's
                ' starting value is one of the list choices.
                myCol.Items.Add("My Item #1")
                myCol.Items.Add("My Item #2")
                myCol.Items.Add("My Item #3")
                myCol.Items.Add("My Item #4")
                myCol.Items.Add("My Item #5")

                'Update the Text to give a visual
                myCol.Text = "Combo Box"

            End If

            If i = 4 Then
                'Change this column to be a boolean column
                myCol.DataType = Dbi.WinControl.enumDataType.Boolean
                ' Toggle checkbox format, fed by the "true" field that every data row supplies.
                myCol.Format.CheckBox = Dbi.enumCheckBox.Toggle

                'Update the Text to give a visual
                myCol.Text = "Boolean"
            End If

            If i = 5 Then
                'Modify this column to become read-only
                myCol.ReadOnly = True

                'Update the Text to give a visual
                myCol.Text = "Read Only"
                myCol.Width = 110
            End If

            'Add the column to the dbiList control that 
            'will be used to create the Windows-style ListView control
            dbiList1.Columns.Add(myCol)

        Next i

        'Create nodes
        Dim myNode As Dbi.WinControl.dbiNodeItem

        ' Twenty nodes: rows 1, 6, 11 and 16 become headers, which leaves 16 data rows.
        For i As Integer = 1 To 20

            myNode = New Dbi.WinControl.dbiNodeItem()

            ' Or is used here rather than OrElse, so all four comparisons are always evaluated;
            ' the result is the same for these integers.
            If i = 1 Or i = 6 Or i = 11 Or i = 16 Then

                'Make this node a header node
                myNode.Header = True

                'Add our header text
                myNode.Text = "This is my header text"

            Else

                'Add in the dynamic number for our ID column
                nodeText = "Item " & i.ToString & ";"

                'Add in our random number
                nodeText &= myRandomizer.Next(1000, 9999).ToString & ";"

                'Add the product item name
                nodeText &= "My Item #" & ((i Mod 5) + 1).ToString & ";"

                'Add in a boolean value
                nodeText &= "true;"

                'Lastly, add the text explaining the editing function
                nodeText &= "No Edits Here;Last Column"
                ' Six semicolon-separated values, one for each of the six columns; for i = 2 the
                ' product part is (2 Mod 5) + 1, so the text is "My Item #3".
                myNode.Text = nodeText

            End If

            'Add the new node to the Windows-style ListView
            dbiList1.Items.Add(myNode)

        Next i

    End Sub

    ''' <summary>
    ''' Runs before each cell enters edit mode. Header rows are refused here, and other rows get a
    ''' nudged, recolored editor.
    ''' </summary>
    Private Sub dbiList1_BeforeCellEdit(ByVal sender As Object, ByVal e As Dbi.WinControl.BeforeCellEditEventArgs) Handles dbiList1.BeforeCellEdit

        'Check to see if this node has been marked as a header node
        'we don't want to be able to edit any cell for this node
        If e.NodeItem.Header = True Then

            'Cancel the edit mode for this cell
            e.AllowEdit = False

            'Add in a messagebox reminder to the developer...
            MessageBox.Show("For this example, we do not want to be able " & _
                            "to edit node items marked as a header", "Header Item")

        Else

            'It's possible to modify the location of the textbox located on the
            'cell.  The textbox has already been sized the exact (including borders)
            'size of the cell where it is positioning.  
            'There are 4 properties to modify the textbox's location and size:
            'X, Y, Width and Height
            e.X -= 1
            ' The editor is shifted one pixel left and 13 pixels down, then given a fixed height
            ' of 23 instead of the cell's height.
            e.Y += 13
            e.Height = 23

            'Begin modifying the appearance of the editing textbox
            'We can modify the color of the background and letters
            If e.ColumnIndex = 1 Then

                'Change the style here for column 1. Make it green with white letters
                e.TextBox.BackColor = Color.FromArgb(33, 115, 70)
                ' Uses the same column index that EditKeyPress limits to digits, so that column
                ' edits in green with white text.
                e.TextBox.ForeColor = Color.White

            Else

                'Reset to the original style
                e.TextBox.BackColor = Color.White
                ' Both colors are set back explicitly, because the same editor object carries its
                ' colors from one edit to the next.
                e.TextBox.ForeColor = Color.Black

            End If

            'We can also add values to the combobox in real-time if needed
            If e.ColumnItem.EditType = Dbi.WinControl.enumEditType.ComboBox Then

                'Lets add a few additional values to the combobox
                e.ComboBox.Items.Add("New Item #6")
                ' Added to the editor's drop-down at edit time, on top of the five items given to
                ' the column in Load.
                e.ComboBox.Items.Add("New Item #7")

            End If

        End If

    End Sub

    'Handling a double click event to start editing
    Private Sub dbiList1_NodeDoubleClick(ByVal sender As Object, ByVal e As Dbi.WinControl.NodeDoubleClickEventArgs) Handles dbiList1.NodeDoubleClick

        ' The checkbox starts checked in the designer, matching LabelEdit = True in Load. While it
        ' is checked the control starts edits itself, so a double-click starts one only when it is
        ' cleared.
        If chkLabelEdit.Checked = False Then
            'If label editing was not turned on then handle within the node double
            'clicked event
            dbiList1.EditCell(e.NodeItem, e.ColumnItem)
        End If

    End Sub

    'Restrict the keys typed into the editing textbox
    Private Sub dbiList1_EditKeyPress(ByVal sender As Object, ByVal e As Dbi.WinControl.EditKeyPressEventArgs) Handles dbiList1.EditKeyPress

        ' Character codes 48 to 57 are '0' to '9'. Any other key typed in this column is marked
        ' Handled, so it never reaches the editor.
        If e.ColumnIndex = 1 Then

            'Use this sub to filter the textbox input
            If Convert.ToInt32(e.KeyPressEvents.KeyChar) < 48 Or _
               Convert.ToInt32(e.KeyPressEvents.KeyChar) > 57 Then

                'Digits only: we do not want to accept any these characters
                'Setting this to handled means we are canceling the keypress event
                e.KeyPressEvents.Handled = True
                Exit Sub

            End If

        End If

    End Sub

    ''' <summary>
    ''' Keeps the list's LabelEdit in step with the checkbox. This decides whether the double-click
    ''' handler has to start the edit.
    ''' </summary>
    Private Sub chkLabelEdit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLabelEdit.CheckedChanged

        'Setting the public LabelEdit property to true sets both the 
        'BeginLabelEdit and EndLabelEdit properties to true for basic
        'text editing.
        dbiList1.LabelEdit = chkLabelEdit.Checked

    End Sub

    ''' <summary>
    ''' Items(0) is the first node, which is a header row, paired with the first column.
    ''' </summary>
    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click

        'The ScrollToCell command is useful for making sure a cell is
        'visible before the developer tries to go into edit mode.
        dbiList1.ScrollToCell(dbiList1.Items(0), dbiList1.Columns(0))

    End Sub

    Private Sub button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click

        ' With 20 nodes and 6 columns this targets Items(19), a data row, and Columns(5).
        dbiList1.ScrollToCell(dbiList1.Items(dbiList1.Items.Count - 1), _
                              dbiList1.Columns(dbiList1.Columns.Count - 1))

    End Sub

    Private Sub button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        ' Closing the form runs the designer's Dispose override, which releases the components
        ' container.
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' Opens the address through the shell, which normally shows the page in the default web
        ' browser.
        Process.Start("https://www.componentvendor.example/ComponentPage_List.aspx")
    End Sub
End Class
