''' <summary>
''' Shared helpers for ride times, speeds and database values. Time strings in "h:mm:ss" form are
''' split by GetHr, GetMin and GetSec, and Time2Hrs combines the parts into hours for GetAvgSpeed.
''' Time2Sec, Time2Min and Sec2Time convert between separate parts, seconds and a zero-padded
''' string, with StrZero padding each part. NoNullString, NoNullNumber and Zero turn database nulls,
''' empty values or zero denominators into "" or 0.
''' </summary>
Module modBLProcs

    Public Function GetHr(ByVal sIn As String) As Int32
        Dim iPos As Int32
        iPos = InStr(sIn, ":")
        If String.IsNullOrEmpty(sIn) Then
            Return 0
        Else
            ' The hour part is everything before the first colon, e.g. "1:05:30" gives 1.
            Return Convert.ToInt32(Left(sIn, iPos - 1))
        End If
    End Function

    Public Function GetMin(ByVal sIn As String) As Int32
        Dim iPos As Int32
        iPos = InStr(sIn, ":")
        If String.IsNullOrEmpty(sIn) Then
            Return 0
        Else
            ' The minute part is the two characters after the first colon, e.g. "1:05:30" gives 5.
            Return Convert.ToInt32(Mid(sIn, iPos + 1, 2))
        End If
    End Function

    Public Function GetSec(ByVal sIn As String) As Int32
        If String.IsNullOrEmpty(sIn) Then
            Return 0
        Else
            ' The seconds are the last two characters, e.g. "1:05:30" gives 30.
            Return Convert.ToInt32(Right(sIn, 2))
        End If
    End Function

    Public Function Time2Hrs(ByVal sIn As String) As Double
        ' convers a time string back to a time value (hrs)
        Return GetHr(sIn) + (GetMin(sIn) / 60.0) + (GetSec(sIn) / 3600.0)
    End Function

    Public Function GetAvgSpeed(ByVal sTime As String, ByVal dDist As Double) As Double
        ' The distance is divided by elapsed hours, e.g. 20 over "1:05:30" (1.0917 h) gives about
        ' 18.3.
        Return (dDist / Time2Hrs(sTime))
    End Function

    Public Function GetAvgSpeed(ByVal iHH As Integer, ByVal iMM As Integer, ByVal iSS As Integer, ByVal dDist As Double) As Double
        Return (dDist / (iHH + (iMM / 60) + (iSS / 3600)))
    End Function
    Public Sub eMess(ByVal s As String)
        MessageBox.Show(s, "Problem", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Function NoNullString(ByVal vIn As Object) As String
        ' #### to return a empty string if the input object is a nothing
        ' as it can normally be in a database returned string
        If IsDBNull(vIn) Then
            Return ""
        Else
            Return CType(vIn, String)
        End If
    End Function

    Public Function NoNullNumber(ByVal vIn As Object) As Double
        ' #### to return a 0 if the input object is a nothing or a database null
        If IsDBNull(vIn) OrElse String.IsNullOrEmpty(CStr(vIn)) Then
            Return 0
        Else
            Return Convert.ToDouble(vIn)
        End If
    End Function
    Public Function Time2Min(ByVal iHrs As Integer, ByVal iMin As Integer, ByVal iSec As Integer) As Double
        If IsDBNull(iHrs) Then iHrs = 0
        If IsDBNull(iMin) Then iMin = 0
        If IsDBNull(iSec) Then iSec = 0
        Dim lx As Long
        lx = Time2Sec(iHrs, iMin, iSec)
        ' The total in seconds is divided by 60, so 1 h 2 min 30 s gives 3750 / 60 = 62.5.
        Return (lx / 60)
    End Function
    Public Function Time2Sec(ByVal iHrs As Integer, ByVal iMin As Integer, ByVal iSec As Integer) As Double
        If Not IsNumeric(iHrs) Then iHrs = 0
        If Not IsNumeric(iMin) Then iMin = 0
        If Not IsNumeric(iSec) Then iSec = 0
        Dim iTemp As Integer
        iTemp = (iHrs * 3600) + (iMin * 60) + iSec
        Return iTemp
    End Function

    Public Function Sec2Time(ByVal inSec As Long) As String

        Dim lHr As Long
        Dim lMin As Long
        Dim lSec As Long
        Dim sTime As String
        ' Whole hours are split off first, so 3750 gives 1 h with 150 s left, then 2 min and 30 s,
        ' written as "01:02:30".
        lHr = Int(inSec / 3600)
        inSec = inSec - (lHr * 3600)
        lMin = Int(inSec / 60)
        lSec = inSec - (lMin * 60)

        sTime = StrZero(CStr(lHr), 2) + ":" + StrZero(CStr(lMin), 2) + ":" + StrZero(CStr(lSec), 2)
        Return sTime

    End Function

    Public Function StrZero(ByVal sIn As String, ByVal iLen As Integer) As String
        Dim sTemp As String
        sTemp = sIn
        ' Pads on the left with zeros up to iLen, and a longer input comes back unchanged.
        If Len(sTemp) < iLen Then sTemp = StrDup(iLen - Len(sTemp), "0") + sTemp
        Return sTemp
    End Function

    Public Function TimeTxt2String(ByVal h As String, ByVal m As String, ByVal s As String) As String
        If String.IsNullOrEmpty(h) Then h = ""
        If String.IsNullOrEmpty(m) Then m = ""
        If String.IsNullOrEmpty(s) Then s = ""
        ' Empty parts pad to "00", so blank boxes still give a full "hh:mm:ss".
        Return StrZero(h, 2) + ":" + StrZero(m, 2) + ":" + StrZero(s, 2)
    End Function

    Public Function Mph2Kph(ByVal dIn As Double) As Double
        Dim dOut As Double
        ' The factor is the number of kilometres in one mile.
        dOut = dIn * 1.609344
        Return dOut
    End Function

    Public Function Kph2Mph(ByVal dIn As Double) As Double
        Dim dOut As Double
        dOut = dIn / 1.609344
        Return dOut
    End Function

    Public Function Zero(ByVal nNum, ByVal nDen)
        If Not (IsNumeric(nNum)) Then nNum = 0
        If Not (IsNumeric(nDen)) Then nDen = 0
        ' A zero or non-numeric denominator gives 0 instead of a division result.
        If nDen = 0 Then
            Return 0
        End If
        Return nNum / nDen
    End Function


End Module
