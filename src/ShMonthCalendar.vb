' Implements a Persian (Shamsi) month-calendar user control with three views: days, months and
' years. The views share one header label and two arrow images. The header text carries the view's
' state: in day view it is month name, two spaces and year; in month view only the year; in year
' view a decade range. Arrow clicks capture the day panel area, start a per-view timer that slides
' the captured image across a clipped area, and redraw the target panel, which the timer shows
' again when the slide ends. Picking a day stores year/month/day in DateValue and, when EditorUse
' is True, closes the editor service's drop-down.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Drawing2D
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
<ToolboxItem(False), ToolboxItemFilter("Prevent", ToolboxItemFilterType.Prevent), Designer(GetType(MonthCalendarDesigner))> _
Partial Public Class ShMonthCalendar
    Private _editorService As System.Windows.Forms.Design.IWindowsFormsEditorService = Nothing
    ''' <summary>
    ''' Backing store for DateValue, written in ButtonClick as year/month/day.
    ''' </summary>
    Private SelectedDay As String
    Private DrawP As Draw = Draw.DrawDays
    ''' <summary>
    ''' Current view; selects which panel and timer pair the arrow handlers and header click act on.
    ''' </summary>
    Private Stat As State = State.Days
    Private MoveStat As MoveState
    ''' <summary>
    ''' Declared with upper bound 42, so index 0 is unused; slots 1 to 42 hold the six-week grid
    ''' filled in Load, seven cells per row, as the Friday check I Mod 7 = 0 assumes.
    ''' </summary>
    Public DayBtns(42) As CButton
    ''' <summary>
    ''' Slots 1 to 12 hold the buttons named CButton55 to CButton66; slots 1 and 12 show the years
    ''' just outside the decade.
    ''' </summary>
    Private YearBtns(12) As CButton
    Private Pcal As New System.Globalization.PersianCalendar
    Private ShamsiDate As New Module1.ShDate

    Enum State
        Days
        Months
        Years
    End Enum
    Enum Draw
        DrawDays = 1
    End Enum
    Private imgLeftBlack As Image = My.Resources.L1
    Private imgRightBlack As Image = My.Resources.R1
    Private imgLeftBlue As Image = My.Resources.L2
    Private imgRightBlue As Image = My.Resources.R2
    ''' <summary>
    ''' Capture of the day panel area taken before each slide; read by the tick handlers and
    ''' disposed before being replaced.
    ''' </summary>
    Private HBitmap As Bitmap
    Enum MoveState
        RD
        LD
    End Enum
    ''' <summary>
    ''' X1 and X2 are the left edges of the two image copies during a slide, and Y is their common
    ''' top; StartSlide sets them and the tick handlers step them.
    ''' </summary>
    Private X1 As Integer
    Private X2 As Integer
    Private Y As Integer
    ''' <summary>
    ''' Clipped window graphics kept across timer ticks and recreated by each StartSlide.
    ''' </summary>
    Private Gr As Graphics
    ''' <summary>
    ''' When True, a day pick closes the editor drop-down and the weekday header is drawn with wider
    ''' spacing.
    ''' </summary>
    Public EditorUse As Boolean = False
    ''' <summary>
    ''' The editor service is only called when EditorUse is True.
    ''' </summary>
    Public Sub New(ByVal editorService As System.Windows.Forms.Design.IWindowsFormsEditorService)
        MyBase.New()
        Me.InitializeComponent()
        Me._editorService = editorService
    End Sub

   
    ''' <summary>
    ''' Buttons are wired by name, so PanDays must contain CButton1 to CButton42 and PanYears
    ''' CButton55 to CButton66; a missing name leaves Nothing in the array and AddHandler throws.
    ''' </summary>
    Private Sub ShMonthCalendar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pbxL.Image = imgLeftBlack
        pbxR.Image = imgRightBlack
        lblToday.ForeColor = Color.FromArgb(&HFF0EB4B6)

        ' The month and year panels are reparented to the control and stacked at (1, 25), so only
        ' the visible panel shows.
        Me.PanMonths.Parent = Me
        Me.PanYears.Parent = Me
        Me.PanMonths.Left = 1
        Me.PanMonths.Top = 25
        Me.PanYears.Left = 1
        Me.PanYears.Top = 25
        For I = 1 To 42
            DayBtns(I) = CType(Me.PanDays.Controls("CButton" & I), CButton)
        Next
        For I = 1 To 42
            AddHandler DayBtns(I).CButtonClick, AddressOf ButtonClick
        Next
        For Each C As CButton In Me.PanMonths.Controls
            AddHandler C.CButtonClick, AddressOf PanMonthsClick
        Next
        For I = 55 To 66
            YearBtns(I - 54) = CType(Me.PanYears.Controls("CButton" & I), CButton)
            AddHandler YearBtns(I - 54).CButtonClick, AddressOf PanYearsClick
        Next
        ' The first page is fixed at year 1387, month 7, not today's month; the lblToday click
        ' switches to today.
        DrawDate(1387, 7)

    End Sub

    ''' <summary>
    ''' The header is split on its two-space separator: Parts(0) is the month name and Parts(1) the
    ''' year. Gray cells belong to the neighbouring months and are ignored, so only days of the
    ''' shown month can be picked.
    ''' </summary>
    Private Sub ButtonClick(ByVal sender As ShDateTimePicker.CButton, ByVal e As System.EventArgs)
        Dim Parts() As String = Split(Me.lblHeader.Text, "  ")
        If sender.ForeColor <> Color.Gray Then
            Me.DateValue = Parts(1) & "/" & ShamsiDate.GetShMonthNumber(Parts(0)) & "/" & sender.Caption
            ' Marks the clicked cell as selected, then clears the selected mark on other cells
            ' while keeping the today mark.
            sender.IsToDay = CButton.IsSHToDay.SelectedDay
            For Each btn As CButton In Me.PanDays.Controls
                If btn.Caption <> sender.Caption And btn.IsToDay <> CButton.IsSHToDay.Yes Then
                    btn.IsToDay = CButton.IsSHToDay.No
                End If
            Next
            If EditorUse = True Then
                _editorService.CloseDropDown()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the today label on every paint and draws the weekday initials and a separator
    ''' across the top of the day panel; in editor mode the spacing and the line grow.
    ''' </summary>
    Private Sub PanDays_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanDays.Paint
        lblToday.Text = "امروز : " & ShamsiDate.ShToDay(Now, Module1.ShDate.DateFormat.LongDate)
        If Me.DrawP = Draw.DrawDays Then
            Dim Fn As New Font("B Koodak", 12, FontStyle.Bold, GraphicsUnit.Pixel)
            Dim Days As String = "ش       ی       د       س       چ       پ       ج"
            If EditorUse = True Then
                Days = "ش         ی         د         س         چ         پ         ج"
            End If
            Dim B As New SolidBrush(Color.Black)
            If EditorUse = True Then
                e.Graphics.DrawLine(Pens.Gray, 20, 24, 220, 24)
            Else
                e.Graphics.DrawLine(Pens.Gray, 20, 24, 192, 24)
            End If
            e.Graphics.DrawString(Days, Fn, B, 17, 3)
            Fn.Dispose()
            B.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Fills the 42-cell grid for a Persian year and month. FirstDayOfMonth is the cell index of
    ''' day 1, the month's days follow, earlier cells count down from the previous month's length,
    ''' and later cells count up from 1. Example: FirstDayOfMonth 3 and 30 days put 1..30 in cells
    ''' 3..32, the previous month's last two days in cells 2 and 1, and 1..10 in cells 33..42.
    ''' </summary>
    Public Sub DrawDate(ByVal Year As Integer, ByVal Month As Integer)
        Dim FirstDayOfMonth As Integer = ShamsiDate.ShFirstDayNameOfMonth(Year, Month)
        Dim DaysInMonth As Integer = ShamsiDate.ShDaysInMonth(Year, Month)
        Me.lblHeader.Text = ShamsiDate.GetShMonthName(Month) & "  " & Year
        Dim BeforeNumber, AfterNumber As Integer
        AfterNumber = 1
        ' For month 1 the previous month is month 12 of the prior year.
        If Month = 1 Then
            BeforeNumber = ShamsiDate.ShDaysInMonth(Year - 1, 12)
        Else
            BeforeNumber = ShamsiDate.ShDaysInMonth(Year, Month - 1)
        End If
        For I = FirstDayOfMonth To DaysInMonth + FirstDayOfMonth - 1
            'set font color
            DayBtns(I).ForeColor = Color.Black
            'set forecolor for friday
            If I >= 7 And I Mod 7 = 0 Then
                DayBtns(I).ForeColor = Color.Red
            End If
            DayBtns(I).IsToDay = CButton.IsSHToDay.No
            ' Subtracting the offset FirstDayOfMonth - 1 turns the cell index back into the day
            ' number.
            DayBtns(I).Caption = I - (FirstDayOfMonth - 1)
        Next
        ' Walks backward so the cell just before day 1 gets the previous month's last day.
        For X = FirstDayOfMonth - 1 To 1 Step -1
            DayBtns(X).ForeColor = Color.Gray
            DayBtns(X).Caption = BeforeNumber
            DayBtns(X).IsToDay = CButton.IsSHToDay.No
            BeforeNumber -= 1
        Next
        For X = DaysInMonth + FirstDayOfMonth To 42
            DayBtns(X).ForeColor = Color.Gray
            DayBtns(X).Caption = AfterNumber
            DayBtns(X).IsToDay = CButton.IsSHToDay.No
            AfterNumber += 1
        Next
        ' Today's cell is marked only when the shown page is the current Persian month, shifted by
        ' the same offset as the other days.
        If Year = Pcal.GetYear(Today) And Month = Pcal.GetMonth(Today) Then
            Dim TodayNumber As Integer = Pcal.GetDayOfMonth(Today) + (FirstDayOfMonth - 1)
            DayBtns(TodayNumber).IsToDay = CButton.IsSHToDay.Yes
        End If
    End Sub
    ''' <summary>
    ''' The left arrow moves back one page in the current view: a month in day view, a year in month
    ''' view, a decade in year view.
    ''' </summary>
    Private Sub pbxL_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbxL.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Me.Stat = State.Days Then
                ' The screenshot has to be taken before the page is redrawn, so that the old page
                ' slides out. StartSlide must also run before DrawDate.
                CreateScreenShotFromForm()
                StartSlide(Me.PanDays, MoveState.LD, tmrRD, tmrLD)
                Dim Parts() As String = Split(lblHeader.Text, "  ")
                ' Month 1 minus one gives 0, which wraps to month 12 of the previous year.
                Dim MonthNumber As Integer = ShamsiDate.GetShMonthNumber(Parts(0)) - 1
                Dim YearNumber As Integer = Parts(1)
                If MonthNumber = 0 Then
                    MonthNumber = 12
                    YearNumber -= 1
                End If
                DrawDate(YearNumber, MonthNumber)

            ElseIf Me.Stat = State.Months Then
                CreateScreenShotFromForm()
                StartSlide(Me.PanMonths, MoveState.LD, tmrRM, tmrLM)
                ' In month view the header holds only the year, so it is decremented directly.
                Me.lblHeader.Text = CInt(Me.lblHeader.Text) - 1
            ElseIf Me.Stat = State.Years Then
                CreateScreenShotFromForm()
                StartSlide(Me.PanYears, MoveState.LD, tmrRY, tmrLY)
                ' YearBtns(1) holds the year before the decade, for example 1379 for 1380-1389;
                ' DrawYears turns 1379 into the range 1370-1379.
                DrawYears(YearBtns(1).Caption)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The right arrow mirrors the left one, moving forward one page.
    ''' </summary>
    Private Sub pbxR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pbxR.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If Me.Stat = State.Days Then
                CreateScreenShotFromForm()
                StartSlide(Me.PanDays, MoveState.RD, tmrRD, tmrLD)
                Dim Parts() As String = Split(lblHeader.Text, "  ")
                Dim MonthNumber As Integer = 1 + ShamsiDate.GetShMonthNumber(Parts(0))
                Dim YearNumber As Integer = Parts(1)
                ' Month 13 wraps to month 1 of the next year.
                If MonthNumber = 13 Then
                    MonthNumber = 1
                    YearNumber += 1
                End If
                DrawDate(YearNumber, MonthNumber)
            ElseIf Me.Stat = State.Months Then
                CreateScreenShotFromForm()
                StartSlide(Me.PanMonths, MoveState.RD, tmrRM, tmrLM)
                Me.lblHeader.Text = CInt(Me.lblHeader.Text) + 1
            ElseIf Me.Stat = State.Years Then
                CreateScreenShotFromForm()
                StartSlide(Me.PanYears, MoveState.RD, tmrRY, tmrLY)
                ' YearBtns(2) is the decade's first year; adding 10 lands in the next decade, so
                ' 1380 + 10 = 1390 shows 1390-1399.
                DrawYears(CInt(YearBtns(2).Caption) + 10)
            End If
        End If
    End Sub
    Private Sub pbxL_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxL.MouseHover
        pbxL.Image = imgLeftBlue
    End Sub
    Private Sub pbxL_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxL.MouseLeave
        pbxL.Image = imgLeftBlack
    End Sub
    Private Sub pbxR_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxR.MouseHover
        pbxR.Image = imgRightBlue
    End Sub
    Private Sub pbxR_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbxR.MouseLeave
        pbxR.Image = imgRightBlack
    End Sub

    ''' <summary>
    ''' A header click zooms out one level: day view to month view, keeping only the year in the
    ''' header, then month view to year view. In year view it does nothing.
    ''' </summary>
    Private Sub lblHeader_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHeader.Click
        If Me.Stat = State.Days Then
            Dim Parts() As String = Split(lblHeader.Text, "  ")
            Me.lblHeader.Text = Parts(1)
            Me.PanMonths.Visible = True
            Me.PanDays.Visible = False
            Me.Stat = State.Months
        ElseIf Me.Stat = State.Months Then
            Me.PanYears.Visible = True
            Me.PanMonths.Visible = False
            DrawYears(Me.lblHeader.Text)
            Me.Stat = State.Years
        End If
    End Sub

    Private Sub lblHeader_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHeader.MouseHover
        lblHeader.ForeColor = Color.FromArgb(&HFF0EB4B6)
    End Sub

    Private Sub lblHeader_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblHeader.MouseLeave
        lblHeader.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Returns to the day view on the current Persian month from any view.
    ''' </summary>
    Private Sub lblToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblToday.Click
        DrawDate(Pcal.GetYear(Today), Pcal.GetMonth(Today))
        Me.PanMonths.Visible = False
        Me.PanYears.Visible = False
        Me.PanDays.Visible = True
        Me.Stat = State.Days
    End Sub
    ''' <summary>
    ''' Shows the decade containing src in twelve buttons, one extra year on each side. The first
    ''' three digits followed by 9 give the decade's last year, and subtracting 10 gives the year
    ''' before the decade: src 1387 gives 1389, then 1379, the header 1380-1389 and buttons
    ''' 1379..1390. This expects a four-digit year.
    ''' </summary>
    Private Sub DrawYears(ByVal src As Integer)
        src = Microsoft.VisualBasic.Left(CStr(src), 3) & 9
        src = src - 10
        Me.lblHeader.Text = (src + 1) & "-" & (src + 10)
        For I = 1 To 12
            YearBtns(I).Caption = src
            src += 1
        Next
        ' The two outer buttons are grayed as lying outside the decade.
        YearBtns(1).ForeColor = Color.Gray
        YearBtns(12).ForeColor = Color.Gray
    End Sub
    ''' <summary>
    ''' Reads the year from the header, which holds only the year in month view, and returns to the
    ''' day view for the clicked month.
    ''' </summary>
    Public Sub PanMonthsClick(ByVal sender As CButton, ByVal e As System.EventArgs)
        Dim Year As Integer = Me.lblHeader.Text
        Dim MonthNumber As Integer = ShamsiDate.GetShMonthNumber(sender.Caption)
        DrawDate(Year, MonthNumber)
        Me.PanDays.Visible = True
        Me.PanMonths.Visible = False
        Me.lblHeader.Text = sender.Caption & "  " & Year
        Me.Stat = State.Days
    End Sub
    ''' <summary>
    ''' Picking a year puts it in the header and opens month view, where PanMonthsClick reads it
    ''' back.
    ''' </summary>
    Public Sub PanYearsClick(ByVal sender As CButton, ByVal e As System.EventArgs)
        lblHeader.Text = sender.Caption
        Me.PanMonths.Visible = True
        Me.PanYears.Visible = False
        Me.Stat = State.Months
    End Sub
    ''' <summary>
    ''' Copies the on-screen pixels under the day panel's bounds into HBitmap; the window graphics G
    ''' only sets the bitmap's resolution. The day panel's bounds are used in every view, and
    ''' callers read HBitmap rather than the return value.
    ''' </summary>
    Private Function CreateScreenShotFromForm() As Bitmap
        Dim G As Graphics = Me.CreateGraphics
        Try
            Dim PanX, PanY As Integer
            PanX = Me.PointToScreen(Me.PanDays.Location).X
            PanY = Me.PointToScreen(Me.PanDays.Location).Y
            If HBitmap IsNot Nothing Then HBitmap.Dispose()
            HBitmap = New Bitmap(PanDays.Size.Width, PanDays.Size.Height, G)
            Using G2 As Graphics = Graphics.FromImage(HBitmap)
                G2.CopyFromScreen(PanX, PanY, 0, 0, PanDays.Size)
            End Using
            Return HBitmap
        Catch
            If Not G Is Nothing Then
                G.Dispose()
            End If
        Finally
            If Not G Is Nothing Then
                G.Dispose()
            End If

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Clips a new window graphics to the day panel's top-left corner with Pan's size and hides Pan
    ''' so the drawing shows. For RD, X2 starts one panel width to the right and both copies move
    ''' left; for LD, X2 starts one width to the left and both move right. Only the timer for that
    ''' direction is enabled.
    ''' </summary>
    Private Sub StartSlide(ByVal Pan As Panel, ByVal MoveStat As MoveState, ByVal RightTimer As Timer, ByVal LeftTimer As Timer)
        If Gr IsNot Nothing Then Gr.Dispose()
        Gr = Me.CreateGraphics
        Dim Rec As New Rectangle(Me.PanDays.Left, Me.PanDays.Top, Pan.Width, Pan.Height)
        Dim Reg As New Region(Rec)
        Gr.Clip = Reg
        Reg.Dispose()
        Y = Me.PanDays.Top
        Pan.Visible = False
        If MoveStat = MoveState.RD Then
            X1 = Me.PanDays.Left
            X2 = Pan.Width + PanDays.Left
            RightTimer.Enabled = True
        ElseIf MoveStat = MoveState.LD Then
            X1 = PanDays.Left
            X2 = PanDays.Left - Pan.Width
            LeftTimer.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Each tick draws both copies and shifts them 10 pixels left. Once X2 reaches the panel's left
    ''' edge, the timer stops and the real panel reappears. With left 0 and width 200, X2 starts at
    ''' 200 and stops after 20 steps.
    ''' </summary>
    Private Sub tmrRD_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRD.Tick
        If X2 <= Me.PanDays.Left Then
            Me.tmrRD.Enabled = False
            Me.PanDays.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 -= 10
        X2 -= 10
    End Sub
    ''' <summary>
    ''' Mirror of tmrRD_Tick: the copies move right until X1 passes the day panel's right edge.
    ''' </summary>
    Private Sub tmrLD_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLD.Tick
        If X1 >= Me.PanDays.Left + Me.PanDays.Width Then
            Me.tmrLD.Enabled = False
            Me.PanDays.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 += 10
        X2 += 10
    End Sub

    ''' <summary>
    ''' Same leftward slide as tmrRD_Tick, but it shows the month panel at the end.
    ''' </summary>
    Private Sub tmrRM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRM.Tick
        If X2 <= Me.PanDays.Left Then
            Me.tmrRM.Enabled = False
            Me.PanMonths.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 -= 10
        X2 -= 10
    End Sub
    ''' <summary>
    ''' Same rightward slide as tmrLD_Tick, but it shows the month panel at the end.
    ''' </summary>
    Private Sub tmrLM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLM.Tick
        If X1 >= Me.PanDays.Left + Me.PanDays.Width Then
            Me.tmrLM.Enabled = False
            Me.PanMonths.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 += 10
        X2 += 10
    End Sub

    Private Const CS_DROPSHADOW As Integer = &H20000

    ''' <summary>
    ''' Adds the CS_DROPSHADOW class style so the window gets a drop shadow when its handle is
    ''' created.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim params As CreateParams = MyBase.CreateParams
            params.ClassStyle = params.ClassStyle Or CS_DROPSHADOW
            Return params
        End Get
    End Property
    ''' <summary>
    ''' Same leftward slide as tmrRD_Tick, but it shows the year panel at the end.
    ''' </summary>
    Private Sub tmrRY_Tick(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles tmrRY.Tick
        If X2 <= Me.PanDays.Left Then
            Me.tmrRY.Enabled = False
            Me.PanYears.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 -= 10
        X2 -= 10
    End Sub
    ''' <summary>
    ''' Same rightward slide as tmrLD_Tick, but it shows the year panel at the end.
    ''' </summary>
    Private Sub tmrLY_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrLY.Tick
        If X1 >= Me.PanDays.Left + Me.PanDays.Width Then
            Me.tmrLY.Enabled = False
            Me.PanYears.Visible = True
        End If
        Gr.DrawImage(HBitmap, X1, Y)
        Gr.DrawImage(HBitmap, X2, Y)
        X1 += 10
        X2 += 10
    End Sub

    ''' <summary>
    ''' Holds the picked date as year/month/day built in ButtonClick; setting it stores the text but
    ''' does not redraw the grid.
    ''' </summary>
    Public Property DateValue() As String
        Get
            Return Me.SelectedDay
        End Get
        Set(ByVal Value As String)
            Me.SelectedDay = Value
        End Set
    End Property
End Class
