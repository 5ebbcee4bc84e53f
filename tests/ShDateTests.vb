''' <summary>
''' Checks the Shamsi helper's month names and numbers, its rejection of a Latin month name, the
''' first weekday, month lengths, conversion to Gregorian, and both ShToDay formats.
''' </summary>
Public Class ShDateTests
    <Fact>
    Public Sub ShamsiRules()
        Dim shamsi As New Module1.ShDate()
        Assert.Equal(7, shamsi.GetShMonthNumber("مهر"))
        Assert.Equal("اسفند", shamsi.GetShMonthName(12))
        Assert.Throws(Of ArgumentException)(Function() shamsi.GetShMonthNumber("Mehr"))
        ' 1 Farvardin 1403 was a Wednesday (20 March 2024): column 5 with Saturday as 1.
        Assert.Equal(5, shamsi.ShFirstDayNameOfMonth(1403, 1))
        Assert.Equal(30, shamsi.ShDaysInMonth(1403, 12))
        ' The last month has 30 days in 1403 but 29 in 1402, so its length follows the leap year.
        Assert.Equal(29, shamsi.ShDaysInMonth(1402, 12))
        Assert.Equal(New Date(2024, 3, 20), shamsi.ShamsiToMiladi(1403, 1, 1).Date)
        Assert.Equal("چهار شنبه ,1  فروردین  ,1403", shamsi.ShToDay(New Date(2024, 3, 20), Module1.ShDate.DateFormat.LongDate))
        Assert.Equal("1403/1/1", shamsi.ShToDay(New Date(2024, 3, 20), Module1.ShDate.DateFormat.ShortDate))
    End Sub
End Class
