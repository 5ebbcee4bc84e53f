''' <summary>
''' Drives a shown DateTimePicker through its popup, its DateValue set in code, and its look,
''' counting DateChanged at each step. DropDown presses the box and then pumps messages until the
''' picker's popup form shows. The first test picks a day from that popup and reopens it after
''' moving the picker. The others set properties directly and read back the inner combo box.
''' </summary>
Public Class DateTimePickerTests
    Private Shared ReadOnly Shamsi As New Module1.ShDate

    ' Presses the mouse on the drop-down area, the leftmost 30 pixels of the box.
    Private Shared Sub DropDown(ByVal picker As DateTimePicker)
        ' Puts the real cursor on the same point the mouse event reports, so the two agree
        ' wherever the picker reads the position from.
        Cursor.Position = picker.ComboBox1.PointToScreen(New Point(10, 5))
        Raise(picker.ComboBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
        ' Gives the popup up to two seconds to appear; the asserts after the call catch a timeout.
        Pump(2000, Function() picker.frmDateValu.Visible)
    End Sub

    <Fact>
    Public Sub PicksADateFromThePopup()
        Using f As New Form
            Dim picker As DateTimePicker = ShowOn(f, New DateTimePicker With {.Location = New Point(20, 20)})
            Dim changed As Integer = 0
            AddHandler picker.DateChanged, Sub() changed += 1
            DropDown(picker)
            Dim popup As Form1 = picker.frmDateValu
            Assert.True(popup.Visible)
            ' The popup's top-left corner must sit right under the picker's bottom-left corner, in
            ' screen coordinates.
            Assert.Equal(picker.PointToScreen(New Point(0, picker.Height)), popup.Location)
            Dim calendar As ShMonthCalendar = popup.ShMonthCalendar1
            For Each part As Control In New Control() {calendar.PanDays, calendar.pbxL, calendar.pbxR, calendar.lblToday}
                ' Each calendar part, mapped through the screen into the popup's client
                ' coordinates, must lie wholly inside the popup, so nothing is clipped.
                Assert.True(popup.ClientRectangle.Contains(popup.RectangleToClient(part.RectangleToScreen(part.ClientRectangle))), part.Name)
            Next

            ' The click on the day activates the popup; a click elsewhere deactivates it.
            popup.Activate()
            Pump(2000, Function() Form.ActiveForm Is popup)
            ' The asserts expect cell 10 to hold day 8 of month 7 of 1387, which puts day 1 in
            ' cell 3.
            Click(popup.ShMonthCalendar1.DayBtns(10))
            f.Activate()
            ' Activating the host form deactivates the popup, which must then hide.
            Pump(2000, Function() Not popup.Visible)
            Assert.False(popup.Visible)
            Assert.Equal("1387/7/8", picker.DateValue)
            Assert.Equal(1, changed)
            ' Format was never set, so the expected text is the long form of the Gregorian day
            ' that matches 1387/7/8.
            Assert.Equal(Shamsi.ShToDay(New Date(2008, 9, 29), Module1.ShDate.DateFormat.LongDate), picker.ComboBox1.Text)

            picker.Left += 40
            DropDown(picker)
            ' A second drop-down reuses the same popup form and places it again under the moved
            ' picker.
            Assert.Same(popup, picker.frmDateValu)
            Assert.True(popup.Visible)
            Assert.Equal(picker.PointToScreen(New Point(0, picker.Height)), popup.Location)
            popup.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTheDateSetInCodeInItsFormat()
        Using f As New Form
            Dim picker As DateTimePicker = ShowOn(f, New DateTimePicker)
            Dim changed As Integer = 0
            AddHandler picker.DateChanged, Sub() changed += 1
            picker.DateValue = "1403/1/1"
            Assert.Equal("چهار شنبه ,1  فروردین  ,1403", picker.ComboBox1.Text)
            Assert.Equal(1, changed)
            ' Changing Format only redraws the text; DateChanged stays at one.
            picker.Format = DateTimePicker.ShDateFormat.ShortDate
            Assert.Equal("1403/1/1", picker.ComboBox1.Text)
            picker.DateValue = "1403/12/30"
            Assert.Equal("1403/12/30", picker.ComboBox1.Text)
            Assert.Equal(2, changed)
            ' An empty string blanks the text and turns DateValue into Nothing without raising
            ' DateChanged.
            picker.DateValue = ""
            Assert.Equal("", picker.ComboBox1.Text)
            Assert.Null(picker.DateValue)
            Assert.Equal(2, changed)
        End Using
    End Sub

    <Fact>
    Public Sub ShowsTodayWithoutADateTakesItsColoursAndIgnoresKeys()
        Using f As New Form
            Dim picker As DateTimePicker = ShowOn(f, New DateTimePicker)
            picker.Format = DateTimePicker.ShDateFormat.ShortDate
            ' With no date set, the box shows today in the current format, while DateValue stays
            ' Nothing.
            Assert.Equal(Shamsi.ShToDay(Today, Module1.ShDate.DateFormat.ShortDate), picker.ComboBox1.Text)
            picker.Format = DateTimePicker.ShDateFormat.LongDate
            Assert.Equal(Shamsi.ShToDay(Today, Module1.ShDate.DateFormat.LongDate), picker.ComboBox1.Text)
            Assert.Null(picker.DateValue)

            picker.TextColor = Color.Red
            picker.BackgroundColor = Color.Yellow
            Assert.Equal(Color.Red, picker.ComboBox1.ForeColor)
            Assert.Equal(Color.Yellow, picker.ComboBox1.BackColor)

            Dim key As New KeyEventArgs(Keys.D5)
            Raise(picker.ComboBox1, "OnKeyDown", key)
            ' Typed keys are suppressed, so the text can't be edited by hand.
            Assert.True(key.SuppressKeyPress)
        End Using
    End Sub
End Class
