''' <summary>
''' Converts between Persian (Shamsi) calendar dates and Gregorian DateTime values using
''' System.Globalization.PersianCalendar, and produces Persian month and weekday names. The nested
''' class keeps no state, and each method creates its own PersianCalendar, so the methods can be
''' called in any order. Month names and numbers are mapped through a private enum whose member
''' names are the Persian month names, using Enum.Parse and the enum's ToString.
''' </summary>
Module Module1

    Public Class ShDate
        Public Enum DateFormat
            LongDate
            ShortDate
        End Enum
        ''' <summary>
        ''' Only the first two values are explicit; the rest count up from 2, so خرداد is 3 and
        ''' اسفند is 12.
        ''' </summary>
        Private Enum MonthNames
            فروردین = 1
            اردیبهشت = 2
            خرداد
            تیر
            مرداد
            شهریور
            مهر
            آبان
            آذر
            دی
            بهمن
            اسفند
        End Enum
        Public Function GetShMonthNumber(ByVal ShMonthName As String) As Integer
            Dim ShValue As MonthNames

            ' Enum.Parse is case-sensitive here and throws ArgumentException for a name that
            ' matches no member. A numeric string such as "5" also parses, and yields that number.
            ShValue = System.Enum.Parse(GetType(MonthNames), ShMonthName)
            Return ShValue
        End Function

        Public Function GetShMonthName(ByVal ShMonthInt As Integer) As String
            ' Any integer is accepted; a value outside 1–12 has no member, so ToString returns its
            ' digits, e.g. 13 gives "13".
            Dim ShMonthName As MonthNames = ShMonthInt
            Return ShMonthName.ToString
        End Function

        Public Function ShFirstDayNameOfMonth(ByVal ShYear As Integer, ByVal ShMonth As Integer) As Integer
            Dim SHDatetoMili As DateTime
            Dim objCalendar As New System.Globalization.PersianCalendar()
            ' The time of day is irrelevant because only DayOfWeek is read. An out-of-range year
            ' or month throws ArgumentOutOfRangeException.
            SHDatetoMili = objCalendar.ToDateTime(ShYear, ShMonth, 1, 1, 1, 1, 1)

            ' Numbers the week from Saturday as 1 to Friday as 7; for example, a month starting on
            ' Tuesday returns 4.
            Select Case SHDatetoMili.DayOfWeek
                Case DayOfWeek.Sunday
                    Return 2
                Case DayOfWeek.Monday
                    Return 3
                Case DayOfWeek.Tuesday
                    Return 4
                Case DayOfWeek.Wednesday
                    Return 5
                Case DayOfWeek.Thursday
                    Return 6
                Case DayOfWeek.Friday
                    Return 7
                Case DayOfWeek.Saturday
                    Return 1

            End Select
        End Function

        Public Function ShDaysInMonth(ByVal ShYear As Integer, ByVal ShMonth As Integer) As Integer
            Dim objCalendar As New System.Globalization.PersianCalendar()
            ' Months 1–6 have 31 days and months 7–11 have 30. Month 12 has 29 days, or 30 in a
            ' leap year.
            Return objCalendar.GetDaysInMonth(ShYear, ShMonth)
        End Function
        Public Function ShamsiToMiladi(ByVal ShYear As Integer, ByVal ShMonth As Integer, ByVal ShDay As Integer) As DateTime
            Dim SHDatetoMili As DateTime
            Dim objCalendar As New System.Globalization.PersianCalendar()
            ' The result carries the time 01:01:01.001, not midnight, so compare with other dates
            ' through its Date part.
            SHDatetoMili = objCalendar.ToDateTime(ShYear, ShMonth, ShDay, 1, 1, 1, 1)
            Return SHDatetoMili

        End Function

        Public Function ShToDay(ByVal MiDate As Date, ByVal DateFormat As DateFormat) As String
            Dim objCalendar As New System.Globalization.PersianCalendar()
            If DateFormat = DateFormat.LongDate Then
                Dim strDayName As String, DayOfWeekNumber As Integer, MonthName As String
                Dim MonthNumber As Integer
                strDayName = Nothing
                MonthName = Nothing
                ' The DayOfWeek value becomes Sunday=0 through Saturday=6, so case 6 below is
                ' Saturday.
                DayOfWeekNumber = objCalendar.GetDayOfWeek(MiDate)
                MonthNumber = objCalendar.GetMonth(MiDate)
                Select Case DayOfWeekNumber
                    Case 6
                        strDayName = "شنبه"
                    Case 0
                        strDayName = "یکشنبه"
                    Case 1
                        strDayName = "دو شنبه"
                    Case 2
                        strDayName = "سه شنبه"
                    Case 3
                        strDayName = "چهار شنبه"
                    Case 4
                        strDayName = "پنج شنبه"
                    Case 5
                        strDayName = "جمعه"
                End Select
                ' These spellings match the MonthNames members, so GetShMonthNumber can parse a
                ' month name taken from this output.
                Select Case MonthNumber
                    Case 1
                        MonthName = "فروردین"
                    Case 2
                        MonthName = "اردیبهشت"
                    Case 3
                        MonthName = "خرداد"
                    Case 4
                        MonthName = "تیر"
                    Case 5
                        MonthName = "مرداد"
                    Case 6
                        MonthName = "شهریور"
                    Case 7
                        MonthName = "مهر"
                    Case 8
                        MonthName = "آبان"
                    Case 9
                        MonthName = "آذر"
                    Case 10
                        MonthName = "دی"
                    Case 11
                        MonthName = "بهمن"
                    Case 12
                        MonthName = "اسفند"
                End Select
                ' For day 5 of month 7 this gives the weekday name, " ,5", two spaces, "مهر", "
                ' ," and then the year.
                Return strDayName & " ," & objCalendar.GetDayOfMonth(MiDate) & "  " & MonthName & "  ," & objCalendar.GetYear(MiDate)
            Else
                ' No zero padding is applied, so day 5 of month 7 comes out as year/7/5.
                Return objCalendar.GetYear(MiDate) & "/" & objCalendar.GetMonth(MiDate) & "/" & objCalendar.GetDayOfMonth(MiDate)
            End If

        End Function

    End Class

End Module
