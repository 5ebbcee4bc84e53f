Imports System.Globalization

Public Class MonthCalendarTests
    ''' <summary>
    ''' Finds the panel's button with this caption. Every child must be a CButton, and a missing
    ''' caption throws.
    ''' </summary>
    Private Shared Function Cell(ByVal panel As Panel, ByVal caption As String) As CButton
        Return panel.Controls.Cast(Of CButton)().First(Function(b) b.Caption = caption)
    End Function

    ' Presses an arrow and waits for the slide to show the panel again.
    Private Shared Sub Press(ByVal arrow As PictureBox, ByVal panel As Panel)
        Raise(arrow, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' The press starts the slide by hiding the panel at once; Pump then waits up to five
        ' seconds for it to come back.
        Assert.False(panel.Visible)
        Pump(5000, Function() panel.Visible)
        Assert.True(panel.Visible)
    End Sub

    <Fact>
    Public Sub PicksADayThroughTheYearsAndMonths()
        Using f As New Form
            Dim cal As ShMonthCalendar = ShowOn(f, New ShMonthCalendar(Nothing))
            Click(cal.lblHeader)
            ' A new calendar opens on 1387. One header click climbs from days to that year's
            ' months, and a second climbs to its decade.
            Assert.Equal("1387", cal.lblHeader.Text)
            Assert.True(cal.PanMonths.Visible)
            Click(cal.lblHeader)
            Assert.Equal("1380-1389", cal.lblHeader.Text)
            Assert.True(cal.PanYears.Visible)
            ' Picking a year goes back to months, and picking a month goes back to days.
            Click(Cell(cal.PanYears, "1385"))
            Assert.Equal("1385", cal.lblHeader.Text)
            Click(Cell(cal.PanMonths, "آذر"))
            Assert.Equal("آذر  1385", cal.lblHeader.Text)
            Assert.True(cal.PanDays.Visible)
            ' 1 Azar 1385 was a Wednesday: cell 5, so day 10 is in cell 14.
            Assert.Equal("1", cal.DayBtns(5).Caption)
            Click(cal.DayBtns(14))
            ' The picked day becomes DateValue as year/month/day without zero padding, and its
            ' cell is marked as selected.
            Assert.Equal("1385/9/10", cal.DateValue)
            Assert.Equal(CButton.IsSHToDay.SelectedDay, cal.DayBtns(14).IsToDay)
            ' Cell 1 comes before day 1 and belongs to the previous month, so clicking it leaves
            ' DateValue unchanged.
            Click(cal.DayBtns(1))
            Assert.Equal("1385/9/10", cal.DateValue)
        End Using
    End Sub

    <Fact>
    Public Sub DrawsTheMonthWithItsNeighboursAndToday()
        Using f As New Form
            Dim cal As ShMonthCalendar = ShowOn(f, New ShMonthCalendar(Nothing))
            ' 1 Farvardin 1403 was a Wednesday; Esfand 1402 had 29 days, Farvardin has 31.
            cal.DrawDate(1403, 1)
            ' Day 1 in cell 5 leaves cells 1 to 4 for the last four days of the previous month, 26
            ' to 29, drawn grey.
            Assert.Equal({"26", "27", "28", "29", "1"}, cal.DayBtns.Skip(1).Take(5).Select(Function(b) b.Caption))
            Assert.Equal(Color.Gray, cal.DayBtns(4).ForeColor)
            Assert.Equal(Color.Black, cal.DayBtns(5).ForeColor)
            Assert.Equal(Color.Red, cal.DayBtns(7).ForeColor)
            ' Thirty-one days from cell 5 end in cell 35, so cell 36 starts the next month, and
            ' the grey tail runs to cell 42.
            Assert.Equal("31", cal.DayBtns(35).Caption)
            Assert.Equal("1", cal.DayBtns(36).Caption)
            Assert.Equal(Color.Gray, cal.DayBtns(42).ForeColor)
            Assert.True(cal.DayBtns.Skip(1).All(Function(b) b.IsToDay = CButton.IsSHToDay.No))

            Click(cal.lblToday)
            Dim pc As New PersianCalendar
            Dim shamsi As New Module1.ShDate
            Assert.Equal(shamsi.GetShMonthName(pc.GetMonth(Today)) & "  " & pc.GetYear(Today), cal.lblHeader.Text)
            ' Index 0 holds no button, hence the Nothing check; exactly one cell must be marked as
            ' today.
            Dim todayCell As CButton = cal.DayBtns.Single(Function(b) b IsNot Nothing AndAlso b.IsToDay = CButton.IsSHToDay.Yes)
            Assert.Equal(CStr(pc.GetDayOfMonth(Today)), todayCell.Caption)
            Assert.NotEqual(Color.Gray, todayCell.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub ArrowsWrapTheYearAndStepByYearAndDecade()
        Using f As New Form
            Dim cal As ShMonthCalendar = ShowOn(f, New ShMonthCalendar(Nothing))
            cal.DrawDate(1402, 12)
            Press(cal.pbxR, cal.PanDays)
            ' The right arrow on the last month wraps to month 1 of the next year, and the left
            ' arrow wraps back.
            Assert.Equal("فروردین  1403", cal.lblHeader.Text)
            Press(cal.pbxL, cal.PanDays)
            Assert.Equal("اسفند  1402", cal.lblHeader.Text)

            Click(cal.lblHeader)
            Press(cal.pbxL, cal.PanMonths)
            Assert.Equal("1401", cal.lblHeader.Text)

            Click(cal.lblHeader)
            Press(cal.pbxR, cal.PanYears)
            ' In the years view each arrow moves a whole decade.
            Assert.Equal("1410-1419", cal.lblHeader.Text)
            Press(cal.pbxL, cal.PanYears)
            Assert.Equal("1400-1409", cal.lblHeader.Text)
            ' CButton55 shows the year just before the decade's first year.
            Assert.Equal("1399", cal.CButton55.Caption)
        End Using
    End Sub
End Class
