Imports Dbi.Win32
Public Class Form1


    ''' <summary>
    ''' Columns are added before the items so each item's semicolon-separated Text has columns to
    ''' fill. Assigning the two spinners raises their ValueChanged handlers whenever the value
    ''' differs. Those handlers write the same number back to the list and, because the Show Body
    ''' checkbox starts checked, run SetBodyText. The explicit call at the end covers the case where
    ''' neither value changed, for example an indent of 0 matching the spinner's default of 0.
    ''' </summary>
    Private Sub DbiList1_FirstDraw(ByVal sender As Object, ByVal e As System.EventArgs) Handles DbiList1.FirstDraw

        '------------------------------------------------------------------------------------------
        ' Notes about this Demo:
        '               The List Control can display items with Body Text.
        '               The Body text can be activated as part of the nodeItem by calling the method AutoSetNodeHeight
        '               or you can override the nodeItem height and place bodyText as part of that MultiLine property
        '               Some of the additional features and properties that may be change include:
        '               BodyIndent = The amount of spaces from the left edge the text will indent under the columns
        '               BodyColumnStart = The Column start for the Indent, after the column start the text may wrap to the 
        '               full width of the list
        '               LockLineHeight -  When set to false you are allowed to interactively set
        '               the height of each list item with the mouse.
        '
        '------------------------------------------------------------------------------------------
        Call AddColumns2List()
        Call AddItems2List()
        ' The value must lie within the spinner's range, 0 to 5 as set in the designer, or
        ' NumericUpDown throws; the designer's BodyColumnStart of 4 fits.
        NumericUpDownBodyColumnStart.Value = Me.DbiList1.BodyColumnStart
        ' The same limit applies here: the indent spinner allows 0 to 50, in steps of 5.
        NumericUpDownBodyTextIndent.Value = Me.DbiList1.BodyIndent

        Me.SetBodyText(True)

    End Sub

    ''' <summary>
    ''' Toggling only changes row heights through SetBodyText; each item's BodyVisible stays as it
    ''' was set in AddItems2List.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Call SetBodyText(CheckBox1.Checked)
    End Sub

    Private Sub CheckBoxLockLineHeight_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxLockLineHeight.CheckedChanged
        ' The checkbox reads "Allow Resizing of Items with mouse", so its state is the inverse of
        ' LockLineHeight: checked means unlocked.
        Me.DbiList1.LockLineHeight = Not CheckBoxLockLineHeight.Checked
    End Sub

    Private Sub NumericUpDownBodyColumnStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownBodyColumnStart.ValueChanged
        Me.DbiList1.BodyColumnStart = Convert.ToInt32(NumericUpDownBodyColumnStart.Value)
        ' While body text is hidden nothing is recomputed; the new value takes effect the next
        ' time the checkbox turns body text on.
        If CheckBox1.Checked Then Me.SetBodyText(CheckBox1.Checked)

    End Sub

    Private Sub NumericUpDownBodyTextIndent_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownBodyTextIndent.ValueChanged
        Me.DbiList1.BodyIndent = Convert.ToInt32(NumericUpDownBodyTextIndent.Value)
        If CheckBox1.Checked Then Me.SetBodyText(CheckBox1.Checked)

    End Sub

    ''' <summary>
    ''' Applies the choice to every item currently in the list. True lets the list size each row for
    ''' its body through AutoSetNodeHeight, and false sets HeightOffset back to 0. Items added later
    ''' are untouched until the next call.
    ''' </summary>
    Private Sub SetBodyText(ByVal bodyVisible As Boolean)
        Dim oNode As Dbi.WinControl.dbiNodeItem
        For Each oNode In Me.DbiList1.Items
            If bodyVisible Then
                Me.DbiList1.AutoSetNodeHeight(oNode)
            Else
                oNode.HeightOffset = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds eight columns: three 20-pixel locked image columns, four text columns and a trailing
    ''' image column. Each ImageIndex points into the ImageList that the designer assigns to the
    ''' list.
    ''' </summary>
    Private Sub AddColumns2List()
        Dim oColumn1 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn2 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn3 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn4 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn5 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn6 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn7 As New Dbi.WinControl.dbiColumnItem
        Dim oColumn8 As New Dbi.WinControl.dbiColumnItem


        oColumn1.DataType = Dbi.WinControl.enumDataType.Image
        oColumn1.Format.WordWrap = True
        oColumn1.ImageAlign = Dbi.WinControl.enumAlignment.MiddleCenter
        oColumn1.ImageIndex = 0
        oColumn1.LockWidth = True
        oColumn1.Width = 20

        oColumn2.DataType = Dbi.WinControl.enumDataType.Image
        oColumn2.Format.WordWrap = True
        oColumn2.ImageAlign = Dbi.WinControl.enumAlignment.MiddleCenter
        oColumn2.ImageIndex = 1
        oColumn2.LockWidth = True
        oColumn2.Width = 20

        oColumn3.DataType = Dbi.WinControl.enumDataType.Image
        oColumn3.Format.WordWrap = True
        oColumn3.ImageAlign = Dbi.WinControl.enumAlignment.MiddleCenter
        oColumn3.ImageIndex = 3
        oColumn3.LockWidth = True
        oColumn3.Width = 20

        oColumn4.Sortable = True
        oColumn4.Text = "From"
        oColumn4.Width = 160

        oColumn5.Sortable = True
        oColumn5.Text = "Subject"
        oColumn5.Width = 320

        oColumn6.DataType = Dbi.WinControl.enumDataType.DateTime
        oColumn6.Sortable = True
        oColumn6.Text = "Received"
        oColumn6.Width = 135

        oColumn7.Text = "Size"
        oColumn7.Width = 45

        oColumn8.DataType = Dbi.WinControl.enumDataType.Image
        oColumn8.ImageAlign = Dbi.WinControl.enumAlignment.MiddleCenter
        oColumn8.ImageIndex = 2
        oColumn8.LockWidth = True
        oColumn8.Width = 20

        ' The add order fixes the column order, and each item's semicolon-separated Text follows
        ' it field by field.
        Me.DbiList1.Columns.Add(oColumn1)
        Me.DbiList1.Columns.Add(oColumn2)
        Me.DbiList1.Columns.Add(oColumn3)
        Me.DbiList1.Columns.Add(oColumn4)
        Me.DbiList1.Columns.Add(oColumn5)
        Me.DbiList1.Columns.Add(oColumn6)
        Me.DbiList1.Columns.Add(oColumn7)
        Me.DbiList1.Columns.Add(oColumn8)


    End Sub

    ''' <summary>
    ''' Builds five sample rows and adds them in one AddRange call, which also sets their order
    ''' before any sort.
    ''' </summary>
    Private Sub AddItems2List()


        Dim NewNode As New Dbi.WinControl.dbiNodeItem
        Dim NewNode1 As New Dbi.WinControl.dbiNodeItem
        Dim NewNode2 As New Dbi.WinControl.dbiNodeItem
        Dim NewNode3 As New Dbi.WinControl.dbiNodeItem
        Dim NewNode4 As New Dbi.WinControl.dbiNodeItem

        NewNode.Body = "Here is the financial Report for the service records from 01/01/2019 thru 06/30/2019.  Let me know if you need any more of the other reports."
        NewNode.BodyVisible = True
        NewNode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NewNode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        NewNode.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        NewNode.ImageIndex = 2
        ' Fields map to columns in order: the first three go to the image columns, then From,
        ' Subject, Received and Size. This row supplies seven of the eight fields.
        NewNode.Text = "0;6;3;Frank Miller;Financial Report;10/03/2019 12:06pm;12 MB"

        NewNode1.Body = "Hi Bill,  I just got back in from Texas, was down there for a convention with some of the boys from work..."
        NewNode1.BodyVisible = True
        NewNode1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        NewNode1.ForeColor = System.Drawing.SystemColors.ControlText
        NewNode1.HorzGridWidth = 10
        ' An empty field, as in the first and third positions here, supplies nothing for that
        ' column.
        NewNode1.Text = ";4;;John Doe;How are you?;10/01/2019 01:56 PM;2 MB"

        NewNode2.Body = "Upgrade to our new service and receive updates on all the latest news and information you need!!!!"
        NewNode2.BodyVisible = True
        NewNode2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        ' This is the only row with an eighth field, which feeds the trailing image column.
        NewNode2.Text = ";6;;NewOffer@promo.example;Upgrade for FREE!!!;09/20/2019 6:45 AM;1 MB;2"

        NewNode3.Body = "Hello,  I was wondering if you could answer a few questions I had about your product.  Or if you could pass my e-mail on to someone who can."
        NewNode3.BodyVisible = True
        NewNode3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        NewNode3.Text = ";4;;Info@widgetcorp.example;Looking for information on your product;9/19/2019 8:32 PM;3 MB"

        ' This is the only row without a Body, though its BodyVisible is still True.
        NewNode4.BodyVisible = True
        NewNode4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        NewNode4.Text = ";6;3;testAccount@mailtest.example;This is only a test e-mail, do not respond to;9/19/2019 8:26 PM;1 MB"


        Me.DbiList1.Items.AddRange(New Dbi.WinControl.dbiNodeItem() _
        {NewNode, NewNode1, NewNode2, NewNode3, NewNode4})
    End Sub

    Private Sub button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Me.Close()
    End Sub

    Private Sub ButtonFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFeatures.Click
        ' On .NET Framework, Process.Start uses the shell by default, so passing a web address
        ' opens it in the user's default browser.
        System.Diagnostics.Process.Start("https://www.listvendor.example/ComponentPage.aspx")

    End Sub
End Class
