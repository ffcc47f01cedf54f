''' <summary>Opens the parts' forms for the tests as the program does, and acts as a user where code can't.</summary>
Public Module Helpers

    ''' <summary>Creates the form, shows it (Load runs) and lets it paint.</summary>
    Public Function Open(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A control the designer declares Private (or another private field of the form), by its name.</summary>
    Public Function Ctl(Of T)(ByVal owner As Object, ByVal name As String) As T
        Return CType(Ctl(owner, name), T)
    End Function

    ''' <summary>The same, untyped, for late-bound use.</summary>
    Public Function Ctl(ByVal owner As Object, ByVal name As String) As Object
        Const b As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim p = owner.GetType().GetProperty(name, b)
        If p IsNot Nothing Then Return p.GetValue(owner)
        Return owner.GetType().GetField(name, b).GetValue(owner)
    End Function

    ''' <summary>Calls a control's protected On... method, as the user's mouse or keyboard would (e.g. "OnMouseEnter").</summary>
    Public Sub Raise(ByVal c As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(c, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal dialog; once the dialog is up, runs answer (to set what the user would pick)
    ''' and clicks the dialog's button with the given text.
    ''' </summary>
    Public Sub AnswerDialog(ByVal open As Action, ByVal answer As Action, Optional ByVal buttonText As String = "OK")
        Dim before As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(d) Not before.Contains(d))
                               If dialog Is Nothing Then Return
                               t.Stop()
                               If answer IsNot Nothing Then answer()
                               Dim b As Button = FindButton(dialog, buttonText)
                               If b IsNot Nothing Then b.PerformClick() Else dialog.Close()
                           End Sub
        t.Start()
        open()
        t.Stop()
    End Sub

    ''' <summary>The button with the given text (less its "&amp;") in parent or any control inside it.</summary>
    Public Function FindButton(ByVal parent As Control, ByVal text As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text.Replace("&", "") = text Then Return CType(c, Button)
            Dim inner As Button = FindButton(c, text)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Presses OK on the next modal window but owner once it shows, as the user would; notes its title in seen.</summary>
    Public Sub AcceptNextDialog(ByVal owner As Form, Optional ByVal seen As List(Of String) = Nothing)
        Dim t As New Timer() With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms
                                   If frm IsNot owner AndAlso frm.Visible AndAlso frm.Modal Then
                                       Dim ok = FindButton(frm, "OK")
                                       If ok IsNot Nothing Then
                                           t.Stop() : t.Dispose()
                                           If seen IsNot Nothing Then seen.Add(frm.Text)
                                           ok.PerformClick() : Return
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Runs act and closes each window it opens (with the answer, where one is given); returns their titles.</summary>
    Public Function DialogsShownBy(ByVal act As Action, Optional ByVal answer As DialogResult = DialogResult.None) As List(Of String)
        Dim seen As New List(Of String)
        Dim main = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If main.Contains(frm) Then Continue For
                                   seen.Add(frm.Text)
                                   If answer <> DialogResult.None Then frm.DialogResult = answer
                                   frm.Close()
                               Next
                           End Sub
        t.Start()
        act()
        t.Stop() : t.Dispose()
        Return seen
    End Function

    ''' <summary>
    ''' Closes the next window that opens from now on (a message box or dialog the code shows), giving it the answer
    ''' where one is given; the function returned tells whether one was closed.
    ''' </summary>
    Public Function CloseNextWindowSoon(Optional ByVal answer As DialogResult = DialogResult.None, Optional ByVal interval As Integer = 600) As Func(Of Boolean)
        Dim closed As Boolean = False
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = interval}
        AddHandler t.Tick, Sub()
                               Dim frm As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) Not before.Contains(o))
                               If frm Is Nothing Then Return
                               closed = True : t.Stop()
                               If answer <> DialogResult.None Then frm.DialogResult = answer
                               frm.Close()
                           End Sub
        t.Start()
        Return Function() closed
    End Function

    ''' <summary>Closes every modal window but the main form while the code waits (MessageBox, print dialog, preview).</summary>
    Public Function DismissDialogs(ByVal main As Form, Optional ByVal interval As Integer = 200) As Timer
        Dim t As New Timer With {.Interval = interval}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f IsNot main AndAlso f.Modal Then f.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    ''' <summary>Clicks; opening the file afterwards needs a desktop opener (xdg-open), which a bare machine lacks.</summary>
    Public Sub ClickOpening(ByVal b As Button)
        Try
            b.PerformClick()
        Catch ex As System.ComponentModel.Win32Exception
        End Try
    End Sub

    ''' <summary>Lets the forms run (timers, painting) for ms milliseconds.</summary>
    Public Sub Wait(ByVal ms As Integer)
        Dim sw As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        While sw.ElapsedMilliseconds < ms
            Application.DoEvents() : Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs act, which prints on the default printer (cups-pdf, as test.sh sets it up), and returns the text of each
    ''' page of the PDF that arrives, as pdftotext reads it.</summary>
    Public Function PrintedPdfPages(ByVal act As Action) As String()
        Dim dir As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim sw = Diagnostics.Stopwatch.StartNew()
        While Run("lpstat", "-o") <> "" AndAlso sw.ElapsedMilliseconds < 30000 ' earlier jobs land first
            Wait(300)
        End While
        IO.Directory.CreateDirectory(dir)
        Dim before As New List(Of String)(IO.Directory.GetFiles(dir, "*.pdf"))
        act()
        sw.Restart()
        Dim pdf As String = Nothing, size As Long = -1
        While sw.ElapsedMilliseconds < 30000
            Wait(500)
            If pdf Is Nothing Then pdf = IO.Directory.GetFiles(dir, "*.pdf").FirstOrDefault(Function(n) Not before.Contains(n)) : Continue While
            If New IO.FileInfo(pdf).Length = size AndAlso Run("lpstat", "-o") = "" Then Return Run("pdftotext", """" & pdf & """ -").Split(ChrW(12))
            size = New IO.FileInfo(pdf).Length
        End While
        Throw New Exception("no PDF arrived in " & dir)
    End Function

    Private Function Run(ByVal program As String, ByVal args As String) As String
        Using p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text.Trim()
        End Using
    End Function

    ''' <summary>The text without its white space, as pdftotext's line breaks fall.</summary>
    Public Function Squash(ByVal text As String) As String
        Return String.Concat(text.Where(Function(c) Not Char.IsWhiteSpace(c)))
    End Function

    ''' <summary>Prints the calendar's print range through print, on the default printer, and checks each page of the PDF:
    ''' the titles, weekday names and footer, the day numbers of its six weeks, and the first appointment's text.</summary>
    Public Sub AssertPrintedRange(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal print As Action)
        Dim pages = PrintedPdfPages(print).Where(Function(t) t.Trim() <> "").ToList()
        Dim first As Date = c.PrintDateStart, n As Integer = 0
        While first <= c.PrintDateEnd
            Dim last As Date = first.AddDays(41 - (CInt(first.DayOfWeek) - CInt(c.FirstDayOfWeek) + 7) Mod 7)
            If last > c.PrintDateEnd Then last = c.PrintDateEnd
            Dim text As String = Squash(pages(n))
            n += 1
            Dim expected As New List(Of String) From {c.PrintPageTitleText, c.PrintPageSubTitleText, "Page " & n}
            For i As Integer = 0 To 6
                expected.Add(first.AddDays(i).ToString("ddd"))
            Next
            For d As Integer = 0 To CInt((last - first).TotalDays)
                Dim day As Date = first.AddDays(d)
                expected.Add(If(day.Day = 1, day.ToString("MMM d"), day.Day.ToString()))
            Next
            If n = 1 Then expected.Add(c.Appointments.Cast(Of Dbi.PIM.dbiAppointmentItem).OrderBy(Function(a) a.Start).First(Function(a) a.Start >= first).Text.Substring(0, 3))
            For Each t In expected
                Assert.Contains(Squash(t), text)
            Next
            first = last.AddDays(1)
        End While
        Assert.Equal(n, pages.Count)
    End Sub

    ''' <summary>Whether the control paints itself again, on its own, after act.</summary>
    Public Function Repaints(ByVal c As Control, ByVal act As Action) As Boolean
        Wait(100)
        Dim painted As Boolean = False
        Dim h As PaintEventHandler = Sub(s, e) painted = True
        AddHandler c.Paint, h
        act()
        Wait(100)
        RemoveHandler c.Paint, h
        Return painted
    End Function

    ''' <summary>Checks that the image in the file is the top-left of shown, as large as the file's image.</summary>
    Public Sub AssertTopLeftOf(ByVal shown As Bitmap, ByVal file As String)
        Using img As New Bitmap(file)
            For y As Integer = 0 To img.Height - 1 Step 3
                For x As Integer = 0 To img.Width - 1 Step 3
                    Assert.Equal(shown.GetPixel(x, y), img.GetPixel(x, y))
                Next
            Next
        End Using
    End Sub

    ''' <summary>Raises the timer's Tick, as its interval passing would, the given number of times.</summary>
    Public Sub Tick(ByVal t As Timer, Optional ByVal times As Integer = 1)
        For i = 1 To times
            Raise(t, "OnTick")
        Next
    End Sub

    ''' <summary>Moves the track bar as the user would: sets the value and raises Scroll.</summary>
    Public Sub Slide(ByVal tb As TrackBar, ByVal v As Integer)
        tb.Value = v
        Raise(tb, "OnScroll")
    End Sub

    ''' <summary>The visible tip windows (the stand-in's tip windows are titled "dbiTips").</summary>
    Public Function ShownTips() As List(Of Form)
        Application.DoEvents()
        Return Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Text = "dbiTips" AndAlso w.Visible).ToList()
    End Function

    ''' <summary>The top of the node's row in the list.</summary>
    Public Function RowY(ByVal l As Dbi.WinControl.List.dbiList, ByVal n As Dbi.WinControl.dbiNodeItem) As Integer
        Dim rows = l.VisibleNodes()
        Dim y = l.RowsArea.Top
        For i As Integer = 0 To rows.IndexOf(n) - 1 : y += l.RowHeight(rows(i)) : Next
        Return y
    End Function

    Public Sub DoubleClickCell(ByVal l As Dbi.WinControl.List.dbiList, ByVal row As Integer, ByVal col As Integer)
        Dim r = l.GetCellRect(l.Items(row), col)
        Raise(l, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, r.X + 5, r.Y + 5, 0))
    End Sub

    ''' <summary>Calls the control's own mouse handler OnMouse{kind} (Down, Move, Up) at p.</summary>
    Public Sub Mouse(ByVal c As Control, ByVal kind As String, ByVal p As Point, Optional ByVal b As MouseButtons = MouseButtons.Left, Optional ByVal clicks As Integer = 1)
        Raise(c, "OnMouse" & kind, New MouseEventArgs(b, clicks, p.X, p.Y, 0))
    End Sub

    ''' <summary>A point in the date's header strip (above its appointments) in a calendar or month.</summary>
    Public Function DatePoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        Return New Point(r.X + r.Width \ 2, r.Y + 4)
    End Function

    Public Sub ClickDate(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Mouse(c, "Down", DatePoint(c, d), b) : Mouse(c, "Up", DatePoint(c, d), b)
    End Sub

    Public Sub DragDates(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d1 As Date, ByVal d2 As Date)
        Mouse(c, "Down", DatePoint(c, d1)) : Mouse(c, "Move", DatePoint(c, d2)) : Mouse(c, "Up", DatePoint(c, d2))
    End Sub

    ''' <summary>Drags from near the left end of d1's header strip to d2's.</summary>
    Public Sub Drag(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d1 As Date, ByVal d2 As Date)
        For Each s In {New KeyValuePair(Of String, Date)("Down", d1), New KeyValuePair(Of String, Date)("Move", d2), New KeyValuePair(Of String, Date)("Up", d2)}
            Dim r As Rectangle = c.DateBounds(s.Value)
            Mouse(c, s.Key, New Point(r.X + 5, r.Y + 4))
        Next
    End Sub

    ''' <summary>The point of the first appointment drawn in the date's cell.</summary>
    Public Function ApptPoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        For y As Integer = r.Y To r.Bottom - 1
            If c.AppointmentAt(r.X + 10, y) >= 0 Then Return New Point(r.X + 10, y + 2)
        Next
        Return Point.Empty
    End Function

    Public Function ArrowPoint(ByVal c As Dbi.WinControl.Calendar.CalendarGridBase, ByVal d As Date) As Point
        Dim r As Rectangle = c.DateBounds(d)
        Return New Point(r.Right - 7, r.Bottom - 7)
    End Function

    ''' <summary>Opens the form as Open does and paints its day view DbiDayView1, so that the view's hit tests answer.</summary>
    Public Function OpenDrawn(Of T As {Form, New})() As T
        Dim f = Open(Of T)()
        Ctl(Of Control)(f, "DbiDayView1").Refresh()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Presses and releases the mouse button at p on the control (its own OnMouseDown and OnMouseUp).</summary>
    Public Sub MouseDownUp(ByVal c As Control, ByVal p As Point, Optional ByVal b As MouseButtons = MouseButtons.Left)
        Mouse(c, "Down", p, b) : Mouse(c, "Up", p, b)
    End Sub

    ''' <summary>A point inside day view appointment i, depth pixels below the top of its first painted row.</summary>
    Public Function PointInAppointment(ByVal dv As Dbi.WinControl.DayView.dbiDayView, ByVal i As Integer, Optional ByVal depth As Integer = 8) As Point
        For y As Integer = 0 To dv.Height - 1 Step 2
            For x As Integer = 0 To dv.Width - 1 Step 4
                If dv.AppointmentAt(x, y) = i AndAlso dv.AppointmentAt(x, y + depth) = i Then Return New Point(x + 4, y + depth)
            Next
        Next
        Throw New Exception("appointment not shown")
    End Function

    ''' <summary>A point of the day view's first column with no appointment, searched upwards from near the bottom.</summary>
    Public Function EmptyCellPoint(ByVal dv As Dbi.WinControl.DayView.dbiDayView) As Point
        For y As Integer = dv.Height - 40 To 0 Step -4
            Dim p As New Point(dv.TimeWidth + 10, y)
            If dv.AppointmentAt(p) < 0 Then Return p
        Next
        Throw New Exception("no free cell")
    End Function

    ''' <summary>The control as it paints itself, in a new bitmap (dispose it).</summary>
    Public Function Snapshot(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    ''' <summary>Every second pixel of r in the control's painting, as one string to compare.</summary>
    Public Function PixelsIn(ByVal c As Control, ByVal r As Rectangle) As String
        Using b = Snapshot(c)
            Dim sb As New Text.StringBuilder()
            For y As Integer = r.Top To r.Bottom - 1 Step 2
                For x As Integer = r.Left To r.Right - 1 Step 2
                    sb.Append(b.GetPixel(x, y).ToArgb().ToString("X"))
                Next
            Next
            Return sb.ToString()
        End Using
    End Function

End Module
