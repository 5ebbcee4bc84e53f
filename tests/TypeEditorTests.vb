''' <summary>
''' Opens the DateValue drop-down in a PropertyGrid that shows a picker, and picks a day from it.
''' The drop-down blocks in its own message loop, so the click is queued on Application.Idle
''' beforehand. After PerformClick returns, the drop-down must be hidden and the value must be
''' written back to the picker.
''' </summary>
Public Class TypeEditorTests
    <Fact>
    Public Sub DropsACalendarDownFromThePropertyGrid()
        Using f As New Form
            Dim picker As DateTimePicker = ShowOn(f, New DateTimePicker)
            Dim grid As PropertyGrid = ShowOn(f, New PropertyGrid With {.Top = 40, .Height = 300})
            grid.SelectedObject = picker
            ' Climbs from the selected row to the grid's root, then selects the single row
            ' labelled DateValue across all categories.
            grid.SelectedGridItem.Parent.Parent.GridItems.Cast(Of GridItem)() _
                .SelectMany(Function(category) category.GridItems.Cast(Of GridItem)()) _
                .Single(Function(row) row.Label = "DateValue").Select()
            Pump(200)

            ' The drop-down runs its own message loop; the click on a day comes from inside it.
            Dim dropDown As Form = Nothing
            Dim pick As EventHandler = Nothing
            pick = Sub()
                       ' The handler removes itself, so it runs only on the first idle inside the
                       ' drop-down's loop.
                       RemoveHandler Application.Idle, pick
                       dropDown = Application.OpenForms.Cast(Of Form)() _
                           .Single(Function(form) form.Controls.OfType(Of ShMonthCalendar)().Any(Function(c) c.EditorUse))
                       Click(dropDown.Controls.OfType(Of ShMonthCalendar)().Single().DayBtns(10))
                   End Sub
            AddHandler Application.Idle, pick
            ' Takes the first visible button three control levels below the grid, which should be
            ' the drop-down button of the selected row.
            Dim dropDownButton As Button = grid.Controls.OfType(Of Control)() _
                .SelectMany(Function(c) c.Controls.OfType(Of Control)()) _
                .SelectMany(Function(c) c.Controls.OfType(Of Control)()) _
                .SelectMany(Function(c) c.Controls.OfType(Of Button)()) _
                .First(Function(b) b.Visible)
            dropDownButton.PerformClick()

            Assert.False(dropDown.Visible)
            Assert.Equal("1387/7/8", picker.DateValue)
            Assert.Equal(New Module1.ShDate().ShToDay(New Date(2008, 9, 29), Module1.ShDate.DateFormat.LongDate), picker.ComboBox1.Text)
        End Using
    End Sub
End Class
