''' <summary>
''' First and last days of a date's week (Sunday to Saturday) and of its month.
''' </summary>
Public Class clsDateFunctions

    Public Function BOW(ByVal dIn As Date) As Date
        ' Weekday counts Sunday as 1, so Sunday steps back 0 days and Saturday 6.
        Return DateAdd(DateInterval.Day, 1 - Weekday(dIn, FirstDayOfWeek.Sunday), dIn.Date)
    End Function

    Public Function LDOW(ByVal dIn As Date) As Date
        Return DateAdd(DateInterval.Day, 6, BOW(dIn))
    End Function

    Public Function BOM(ByVal dIn As Date) As Date
        Return DateSerial(dIn.Year, dIn.Month, 1)
    End Function

    Public Function LDOM(ByVal dIn As Date) As Date
        Return DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, BOM(dIn)))
    End Function

End Class
