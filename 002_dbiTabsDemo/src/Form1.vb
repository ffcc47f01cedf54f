Imports Dbi
Imports Dbi.WinControl.Tabs

''' <summary>
''' Form1 keeps the radio buttons on the first page of DbiTabs2 and the main tab control DbiTabs1 in
''' step, in both directions. Each CheckedChanged handler writes one group's choice into DbiTabs1's
''' properties, and PrepOptions reads DbiTabs1 back into the buttons. PrepOptions runs on load and
''' again whenever DbiTabs2 reports page 1, so changes made elsewhere, such as in the property grid
''' bound to DbiTabs1, show up in the buttons. The _setOptFromControl flag stops a tab change in
''' DbiTabs1 from echoing back into the control through the selected-tab buttons. When the
''' user-drawn style is active, DbiTabs1_UserDrawnTab paints every tab as an oval.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' True only while DbiTabs1_TabChange is checking a selected-tab button. While it is set, the
    ''' optSelTab handlers skip writing SelectedTabIndex, so moving the buttons to match the control
    ''' never sets the control again.
    ''' </summary>
    Private _setOptFromControl As Boolean = False

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Process.Start on a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/ProductPage_StudioControls.NET.aspx")
    End Sub

    Private Sub optTop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTop.CheckedChanged
        ' Unchecking a radio button also raises CheckedChanged, so this test makes the settings
        ' apply only to the button that was just chosen.
        If optTop.Checked = True Then
            DbiTabs1.TabPosition = enumTabPosition.tpTop
            DbiTabs1.TextAngle = enumTextAngle.taAuto
            ' Horizontal tabs are wide and short (150 by 44), with the image to the left of the
            ' caption.
            DbiTabs1.TabWidth = 150
            DbiTabs1.TabHeight = 44
            DbiTabs1.ImagePosition = ContentAlignment.MiddleLeft
        End If
    End Sub

    Private Sub optBottom_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optBottom.CheckedChanged
        If optBottom.Checked = True Then
            DbiTabs1.TabPosition = enumTabPosition.tpBottom
            DbiTabs1.TextAngle = enumTextAngle.taAuto
            DbiTabs1.TabWidth = 150
            DbiTabs1.TabHeight = 44
            DbiTabs1.ImagePosition = ContentAlignment.MiddleLeft
        End If
    End Sub

    Private Sub optLeft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLeft.CheckedChanged
        If optLeft.Checked = True Then
            DbiTabs1.TabPosition = enumTabPosition.tpLeft
            DbiTabs1.TextAngle = enumTextAngle.taAuto
            ' Vertical tabs swap the proportions to 84 wide and 150 tall, and the image moves
            ' above the caption.
            DbiTabs1.TabHeight = 150
            DbiTabs1.TabWidth = 84
            DbiTabs1.ImagePosition = ContentAlignment.TopCenter
        End If
    End Sub

    Private Sub optRight_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRight.CheckedChanged
        If optRight.Checked = True Then
            DbiTabs1.TabPosition = enumTabPosition.tpRight
            DbiTabs1.TextAngle = enumTextAngle.taAuto
            ' As with Left, vertical tabs are 84 wide and 150 tall.
            DbiTabs1.TabHeight = 150
            DbiTabs1.TabWidth = 84
            DbiTabs1.ImagePosition = ContentAlignment.TopCenter
        End If
    End Sub

    Private Sub optRegular_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optRegular.CheckedChanged
        If optRegular.Checked = True Then
            DbiTabs1.TabStyle = enumTabStyle.tsRegular
            DbiTabs1.TabWidth = 150
        End If
    End Sub

    Private Sub optFlat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFlat.CheckedChanged
        DbiTabs1.TabStyle = enumTabStyle.tsFlat
        DbiTabs1.TabWidth = 150
    End Sub

    Private Sub optIDE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optIDE.CheckedChanged
        If optIDE.Checked = True Then
            DbiTabs1.TabStyle = enumTabStyle.tsIDE
            DbiTabs1.TabWidth = 150
        End If
    End Sub

    Private Sub optAngled_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAngled.CheckedChanged
        If optAngled.Checked = True Then
            DbiTabs1.TabStyle = enumTabStyle.tsAngled
            ' Angled and Studio tabs get wider tabs (170 and 200). Checking optControlAreaOn runs
            ' its handler, which turns on both the close and arrow buttons.
            DbiTabs1.TabWidth = 170
            optControlAreaOn.Checked = True
        End If
    End Sub

    Private Sub optStudio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optStudio.CheckedChanged
        If optStudio.Checked = True Then
            DbiTabs1.TabStyle = enumTabStyle.tsStudio
            DbiTabs1.TabWidth = 200
            optControlAreaOn.Checked = True
        End If
    End Sub

    Private Sub optUserDrawn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optUserDrawn.CheckedChanged
        If optUserDrawn.Checked = True Then
            ' This style makes DbiTabs1 raise UserDrawnTab, which is handled at the end of this
            ' class. TabWidth keeps whatever the previous style set.
            DbiTabs1.TabStyle = enumTabStyle.tsUserDrawn
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' PrepOptions must run first so the option groups reflect DbiTabs1's designer settings.
        ' optSelTab1 is not checked in the designer, so checking it raises CheckedChanged and,
        ' with the flag false, selects tab index 0.
        Call PrepOptions()
        optSelTab1.Checked = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("https://www.vendor.example/ComponentPage_dbiTabs.aspx")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub optLevel1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLevel1.CheckedChanged
        DbiTabs1.Levels = 1
    End Sub

    Private Sub optLevel2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLevel2.CheckedChanged
        ' TabStart is reset to 0 before switching to two levels, as the control-area Off handler
        ' also does.
        DbiTabs1.TabStart = 0
        DbiTabs1.Levels = 2
    End Sub

    ''' <summary>
    ''' Checks, in each group, the button that matches DbiTabs1's current value. Setting Checked to
    ''' True on a button that is already checked raises no CheckedChanged, so only groups whose
    ''' value differs run their handlers and write back into DbiTabs1. tsUserDrawn has no branch, so
    ''' in that style the style buttons are left as they are.
    ''' </summary>
    Private Sub PrepOptions()
        If DbiTabs1.TabStyle = enumTabStyle.tsRegular Then
            optRegular.Checked = True
        ElseIf DbiTabs1.TabStyle = enumTabStyle.tsFlat Then
            optFlat.Checked = True
        ElseIf DbiTabs1.TabStyle = enumTabStyle.tsIDE Then
            optIDE.Checked = True
        ElseIf DbiTabs1.TabStyle = enumTabStyle.tsAngled Then
            optAngled.Checked = True
        ElseIf DbiTabs1.TabStyle = enumTabStyle.tsStudio Then
            optStudio.Checked = True
        End If

        If DbiTabs1.TabPosition = enumTabPosition.tpTop Then
            optTop.Checked = True
        ElseIf DbiTabs1.TabPosition = enumTabPosition.tpBottom Then
            optBottom.Checked = True
        ElseIf DbiTabs1.TabPosition = enumTabPosition.tpRight Then
            optRight.Checked = True
        ElseIf DbiTabs1.TabPosition = enumTabPosition.tpLeft Then
            optLeft.Checked = True
        End If

        If DbiTabs1.Levels = 1 Then
            optLevel1.Checked = True
        ElseIf DbiTabs1.Levels = 2 Then
            optLevel2.Checked = True
        Else
            DbiTabs1.Levels = 1
            optLevel1.Checked = True
        End If

        ' One button covers two properties, so either one being on counts as On. Checking On then
        ' turns both on: CloseButton True with ArrowButtons False ends with both True.
        If DbiTabs1.ArrowButtons = True Or DbiTabs1.CloseButton = True Then
            optControlAreaOn.Checked = True
        Else
            ' Both buttons are set explicitly, so the group ends with Off checked even if On was
            ' checked before.
            optControlAreaOn.Checked = False
            optControlAreaOff.Checked = True
        End If

        If DbiTabs1.HotTrack = True Then
            optHotTrackingOn.Checked = True
        Else
            optHotTrackingOn.Checked = False
            optHotTrackingOff.Checked = True
        End If
    End Sub

    Private Sub DbiTabs2_TabChange(ByVal sender As System.Object, ByVal e As Dbi.WinControl.Tabs.TabChangeEventArgs) Handles DbiTabs2.TabChange
        ' Only a TabChange whose NewValue is 1 re-syncs the buttons. Other values leave the
        ' buttons as they are.
        If e.NewValue = 1 Then
            Call PrepOptions()
        End If
    End Sub

    Private Sub optSelTab1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab1.CheckedChanged
        ' VB's And evaluates both operands. The handler writes only when this button became
        ' checked and the change did not come from DbiTabs1_TabChange.
        If optSelTab1.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 0
        End If
    End Sub

    Private Sub optSelTab2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab2.CheckedChanged
        If optSelTab2.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 1
        End If
    End Sub

    Private Sub optSelTab3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab3.CheckedChanged
        If optSelTab3.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 2
        End If
    End Sub

    Private Sub optSelTab4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab4.CheckedChanged
        If optSelTab4.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 3
        End If
    End Sub

    Private Sub optSelTab5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab5.CheckedChanged
        If optSelTab5.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 4
        End If
    End Sub

    Private Sub optSelTab6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optSelTab6.CheckedChanged
        If optSelTab6.Checked = True And _setOptFromControl = False Then
            DbiTabs1.SelectedTabIndex = 5
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optControlAreaOn.CheckedChanged
        DbiTabs1.CloseButton = True
        DbiTabs1.ArrowButtons = True
    End Sub

    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optControlAreaOff.CheckedChanged
        DbiTabs1.CloseButton = False
        DbiTabs1.ArrowButtons = False
        DbiTabs1.TabStart = 0
    End Sub

    Private Sub RadioButton4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optColorTabOn.CheckedChanged
        ' Only indexes 0 to 5 have a colour scheme. Tabs past index 5 keep their current colours,
        ' and a list with fewer tabs simply stops early.
        For i As Integer = 0 To DbiTabs1.Tabs.Count - 1
            If i = 0 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.White
                DbiTabs1.Tabs(i).TabBackColorTo = Color.Silver
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_Vertical
            ElseIf i = 1 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.SeaGreen
                DbiTabs1.Tabs(i).TabBackColorTo = Color.SeaShell
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_Rectangle
            ElseIf i = 2 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.OliveDrab
                DbiTabs1.Tabs(i).TabBackColorTo = Color.SeaShell
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_Glow
            ElseIf i = 3 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.Cyan
                DbiTabs1.Tabs(i).TabBackColorTo = Color.DarkCyan
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_Studio
            ElseIf i = 4 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.MintCream
                DbiTabs1.Tabs(i).TabBackColorTo = Color.Salmon
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_Glass_Sphere
            ElseIf i = 5 Then
                DbiTabs1.Tabs(i).TabBackColor = Color.Violet
                DbiTabs1.Tabs(i).TabBackColorTo = Color.Turquoise
                DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_VerticalCenter
            End If
        Next
    End Sub

    Private Sub RadioButton3_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optColorTabOff.CheckedChanged
        For i As Integer = 0 To DbiTabs1.Tabs.Count - 1
            ' Color.Empty and eft_None are the same per-tab values the designer assigns, so this
            ' returns every tab to its initial colouring.
            DbiTabs1.Tabs(i).TabBackColor = Color.Empty
            DbiTabs1.Tabs(i).TabBackColorTo = Color.Empty
            DbiTabs1.Tabs(i).TabFillType = enumFillType.eft_None
        Next
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHotTrackingOn.CheckedChanged
        DbiTabs1.HotTrack = True
    End Sub

    Private Sub RadioButton5_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optHotTrackingOff.CheckedChanged
        DbiTabs1.HotTrack = False
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
    End Sub

    Private Sub DbiTabs1_TabIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DbiTabs1_TabChange(ByVal sender As System.Object, ByVal e As Dbi.WinControl.Tabs.TabChangeEventArgs) Handles DbiTabs1.TabChange
        ' The flag is raised around the Select Case so the CheckedChanged handlers it triggers do
        ' not set SelectedTabIndex again.
        _setOptFromControl = True
        ' An index outside 0 to 5 matches no case and leaves the selected-tab buttons unchanged.
        Select Case e.SelectedTabIndex
            Case 0
                optSelTab1.Checked = True

            Case 1
                optSelTab2.Checked = True

            Case 2
                optSelTab3.Checked = True

            Case 3
                optSelTab4.Checked = True

            Case 4
                optSelTab5.Checked = True

            Case 5
                optSelTab6.Checked = True
        End Select
        _setOptFromControl = False
    End Sub

    ''' <summary>
    ''' Paints one tab into e.Rect on e.Graphics. It fills an ellipse and outlines it in blue, then
    ''' writes the tab title centred horizontally. The layout case is picked from the position radio
    ''' buttons, not from DbiTabs1.TabPosition.
    ''' </summary>
    Private Sub DbiTabs1_UserDrawnTab(ByVal sender As System.Object, ByVal e As Dbi.WinControl.Tabs.UserDrawnTabEventArgs) Handles DbiTabs1.UserDrawnTab

        ' Declare variables
        Dim frm As New Rectangle
        Dim fnt As Font
        Dim fore As Brush
        Dim back As Brush
        Dim pen As Pen
        Dim strSize As SizeF
        Dim x, y As Integer

        ' Set the caption, and set the foreground and background colors.
        Dim s As String = e.TabPage.Title
        ' This initial foreground is always replaced by the If below, which picks white for the
        ' selected tab and azure for the others.
        fore = Brushes.Black
        back = Brushes.Blue
        pen = New Pen(Brushes.Blue, 2)

        ' Define the font that will be used.
        If e.Selected Then
            ' The selected tab is drawn bold at the same 13-point size, so its measured caption is
            ' wider than an unselected one.
            fnt = New Font("Calibri", 13, FontStyle.Bold)
            fore = Brushes.White
        Else
            fnt = New Font("Calibri", 13)
            fore = Brushes.Azure
        End If
        ' The measured caption size is used to centre the text: its height for Left and Right, and
        ' its width for every position.
        strSize = e.Graphics.MeasureString(s, fnt)

        ' Since diffent parts of the control are hidden or shown based
        ' on their tab position and padding options, SET THE OFFSET 
        ' for the EVEN and the FRAME, so that the control will look good
        ' in all circumstances.
        Select Case True
        'CASE Tab Position is 'Top'
            Case optTop.Checked
                ' Horizontal tabs use a fixed vertical text offset of 10. The frame is e.Rect
                ' shrunk by 4 in width and height.
                y = 10
                frm.X = e.Rect.X
                frm.Y = e.Rect.Y
                frm.Width = e.Rect.Width - 4
                frm.Height = e.Rect.Height - 4

        'CASE Tab Position is 'Bottom'
            Case optBottom.Checked
                y = 10
                frm.X = e.Rect.X
                ' Bottom tabs shift the frame down 2 pixels. Top tabs keep it at the rectangle's
                ' origin.
                frm.Y = e.Rect.Y + 2
                frm.Width = e.Rect.Width - 4
                frm.Height = e.Rect.Height - 4

        'CASE Tab Position is 'Left'
            Case optLeft.Checked
                frm.X = e.Rect.X
                frm.Y = e.Rect.Y
                frm.Width = e.Rect.Width - 4
                frm.Height = e.Rect.Height - 4
                ' Centres the caption vertically inside the frame. For example, a 150-high tab
                ' gives frm.Height 146; with a caption 21.5 high, (146 - 21.5) / 2 = 62.25, which
                ' CInt rounds to 62.
                y = CInt((frm.Height - strSize.Height) / 2)

        'CASE Tab Position is 'Right'
            Case optRight.Checked
                ' Right tabs shift the frame right by 2, while the caption offset below is still
                ' measured from e.Rect.X.
                frm.X = e.Rect.X + 2
                frm.Y = e.Rect.Y
                frm.Width = e.Rect.Width - 4
                frm.Height = e.Rect.Height - 4
                y = CInt((frm.Height - strSize.Height) / 2)

        End Select

        ' Next, find the position in the Frame to write the caption.
        ' X and Y are used as an offset to properly position the caption
        ' in the frame.  This is only required if the tab position
        ' if either 'LEFT' or 'RIGHT'.
        x = CInt((frm.Width - strSize.ToSize.Width) / 2)

        ' Next, draw the ellipse in the entire frame area.
        e.Graphics.FillEllipse(back, frm)
        ' The outline is drawn after the fill so it stays on top. The caption is then drawn at
        ' e.Rect plus x and y. For example, with a 150-wide tab the frame is 146 wide, and a
        ' caption 80 wide gives x = (146 - 80) / 2 = 33.
        e.Graphics.DrawEllipse(pen, frm)

        ' Finally, draw the text.
        e.Graphics.DrawString(s, fnt, fore, New Point(e.Rect.X + x, e.Rect.Y + y))
        pen.Dispose()
        fnt.Dispose()

    End Sub

End Class
