' Tests the calculator demo. Form1 shows one page user control at a time inside PanelPageHost, and
' Page casts that panel's first child to the expected page type. A test therefore has to press the
' form's page button before calling Page for any page other than the one shown at start. Keys
' sends a sequence of calculator buttons through PressButton, so each arithmetic case reads as the
' keystrokes a user would type.
Imports dbiCalcDemo
Imports Dbi.WinControl.Calc

Public Class P049Tests

    Private Shared Function Page(Of T As Control)(ByVal f As Form1) As T
        ' The cast throws InvalidCastException if a different page is showing.
        Return CType(f.PanelPageHost.Controls(0), T)
    End Function

    Private Shared Sub Keys(ByVal c As dbiCalc, ByVal ParamArray b As enumCalcButton())
        For Each k In b : c.PressButton(k) : Next
    End Sub

    <Fact>
    Public Sub FunctionKeyRadiosShowNoneOneOrTwoKeys()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucFormattingFunctionKeys)(f)
        Assert.Equal(0, p.DbiCalc1.FunctionKeyCount)
        p.RadioButtonFKOne.Checked = True
        Assert.Equal(enumFunctionKeys.One, p.DbiCalc1.FunctionKeys)
        ' ButtonRects yields key/rectangle pairs, so the presence of a key means it is laid out.
        ' With One, Function1 is there and Function2 is not.
        Assert.Contains(p.DbiCalc1.ButtonRects(), Function(kv) kv.Key = enumCalcButton.Function1)
        Assert.DoesNotContain(p.DbiCalc1.ButtonRects(), Function(kv) kv.Key = enumCalcButton.Function2)
        p.RadioButtonFKTwo.Checked = True
        Assert.Equal(2, p.DbiCalc1.FunctionKeyCount)
        p.RadioButtonFKNone.Checked = True
        Assert.Equal(enumFunctionKeys.None, p.DbiCalc1.FunctionKeys)
        f.Close()
    End Sub

    <Fact>
    Public Sub KeyOneSquaresAfterItsMessageAndKeyTwoCubes()
        Dim f = Open(Of Form1)()
        Dim p = Page(Of ucFormattingFunctionKeys)(f)
        p.RadioButtonFKTwo.Checked = True
        Keys(p.DbiCalc1, enumCalcButton.d1, enumCalcButton.d2)
        Dim seen As New List(Of String)
        ' Registers the OK press, and the capture of the message title, before pressing Function1,
        ' since that key shows a message.
        AcceptNextDialog(f, seen)
        p.DbiCalc1.PressButton(enumCalcButton.Function1)
        ' Digits 1 then 2 enter 12, and Function1 squares it to 144. Exactly one message title is
        ' expected.
        Assert.Equal(144.0, p.DbiCalc1.Value)
        Assert.Single(seen)
        ' Clear, then 3, then Function2 cubes it to 27.
        Keys(p.DbiCalc1, enumCalcButton.Clear, enumCalcButton.d3, enumCalcButton.Function2)
        Assert.Equal(27.0, p.DbiCalc1.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub CalculatorComputesInOrder()
        Dim f = Open(Of Form1)()
        Dim c = Page(Of ucFormattingFunctionKeys)(f).DbiCalc1
        ' The result 24 shows the keys are worked left to right, as (7 + 5) × 2, not by operator
        ' precedence, which would give 17.
        Keys(c, enumCalcButton.d7, enumCalcButton.Add, enumCalcButton.d5, enumCalcButton.Multiply, enumCalcButton.d2, enumCalcButton.Equals)
        Assert.Equal(24.0, c.Value)
        Keys(c, enumCalcButton.Clear, enumCalcButton.d9, enumCalcButton.Sqrt)
        Assert.Equal(3.0, c.Value)
        ' Typing 1.59, one BackSpace drops the 9 to leave 1.5, and PlusMinus makes it -1.5.
        Keys(c, enumCalcButton.Clear, enumCalcButton.d1, enumCalcButton.Decimal, enumCalcButton.d5, enumCalcButton.d9, enumCalcButton.BackSpace, enumCalcButton.PlusMinus)
        Assert.Equal(-1.5, c.Value)
        Keys(c, enumCalcButton.Clear, enumCalcButton.d4, enumCalcButton.Inverse)
        Assert.Equal(0.25, c.Value)
        ' The expected 40 is 50 percent of the pending 80, which becomes the shown value before
        ' any Equals.
        Keys(c, enumCalcButton.Clear, enumCalcButton.d8, enumCalcButton.d0, enumCalcButton.Subtract, enumCalcButton.d5, enumCalcButton.d0, enumCalcButton.Percent)
        Assert.Equal(40.0, c.Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub DropDownCalculatorWritesItsResultToTheTextBox()
        Dim f = Open(Of Form1)()
        f.buttonDropDown.PerformClick()
        Dim p = Page(Of ucDropDown)(f)
        p.TextBoxValue.Text = "6"
        ' The label's click handler is private, so it is invoked by reflection. The drop-down is
        ' expected to open and take the text box's 6 as its value.
        Dim m = GetType(ucDropDown).GetMethod("LabelShowCalc_Click", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(p, {p.LabelShowCalc, EventArgs.Empty})
        Assert.True(p.DbiCalcDropDown.Visible)
        Assert.Equal(6.0, p.DbiCalcDropDown.Value)
        ' 6 × 7 is written back to the text box as "42". Function1 then squares it to 1764 and
        ' closes the drop-down.
        Keys(p.DbiCalcDropDown, enumCalcButton.Multiply, enumCalcButton.d7, enumCalcButton.Equals)
        Assert.Equal("42", p.TextBoxValue.Text)
        p.DbiCalcDropDown.PressButton(enumCalcButton.Function1)
        Assert.Equal("1764", p.TextBoxValue.Text)
        Assert.False(p.DbiCalcDropDown.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub UserDrawnModesTakeOverThePainting()
        Dim f = Open(Of Form1)()
        f.buttonUserDrawn.PerformClick()
        Dim p = Page(Of ucUserDrawn)(f)
        p.CheckBoxUserDrawnButton.Checked = True
        p.CheckBoxUserDrawnDisplay.Checked = True
        ' Lets the repaint that the two check boxes trigger take place before the snapshot.
        Application.DoEvents()
        Using bmp As New Bitmap(p.DbiCalc1.Width, p.DbiCalc1.Height)
            p.DbiCalc1.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
            Dim r = p.DbiCalc1.ButtonRects().First(Function(kv) kv.Key = enumCalcButton.d5).Value
            ' Samples one pixel just inside the d5 button's rectangle and one at (8, 8). Both are
            ' expected to be pure blue from the user-drawn handlers.
            Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(r.X + 1, r.Y + 1).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(8, 8).ToArgb())
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertyGridPageEditsTheCalculator()
        Dim f = Open(Of Form1)()
        f.buttonPropertyGrid.PerformClick()
        Dim p = Page(Of ucPropertyGrid)(f)
        ' The page's property grid is expected to be bound to its own calculator instance.
        Assert.Same(p.DbiCalcProperties, p.PropertyGriddbiCalc.SelectedObject)
        f.Close()
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim f = Open(Of Form1)()
        f.ButtonClose.PerformClick()
        ' The form passes if it is either disposed or hidden after Close.
        Assert.True(f.IsDisposed OrElse Not f.Visible)
    End Sub

End Class
