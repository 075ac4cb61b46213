' Stand-in for the Persia library (Persian calendar), which no package registry serves.
' Only the members the site calls; the conversion is real, through System.Globalization.PersianCalendar.
Imports System.Globalization

Namespace Persia

    Public Class SunDate
        Private Shared ReadOnly WeekdayNames() As String = {"یکشنبه", "دوشنبه", "سه شنبه", "چهارشنبه", "پنجشنبه", "جمعه", "شنبه"}
        Public Year As Integer
        Public Month As Integer
        Public Day As Integer
        Public DayOfWeek As DayOfWeek

        ''' <summary>The Persian name of the day of the week.</summary>
        Public ReadOnly Property Weekday() As String
            Get
                Return WeekdayNames(CInt(DayOfWeek))
            End Get
        End Property

        ''' <summary>The date as year/month/day.</summary>
        Public ReadOnly Property Simple() As String
            Get
                Return Year.ToString("0000") & "/" & Month.ToString("00") & "/" & Day.ToString("00")
            End Get
        End Property
    End Class

    Public NotInheritable Class Calendar
        Private Shared ReadOnly Persian As New PersianCalendar()

        Public Shared Function ConvertToPersian(ByVal d As DateTime) As SunDate
            Return New SunDate With {.Year = Persian.GetYear(d), .Month = Persian.GetMonth(d), .Day = Persian.GetDayOfMonth(d), .DayOfWeek = Persian.GetDayOfWeek(d)}
        End Function
    End Class

End Namespace
