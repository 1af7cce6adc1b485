''' <summary>
''' The display choices kept in the single row of tblWhat2Show. frmStart reads them at start,
''' frmOptions saves them, and the log and entry forms and the calculators read them.
''' </summary>
Public Class clsOptions
    Public Imperial As Boolean = True
    Public Gender As String = "Male"
    Public Weather As Boolean = False
    Public Personal As Boolean = False
    Public Terrain As Boolean = False
    Public Power As Boolean = False
    Public Cadence As Boolean = False
    Public HeartRate As Boolean = False
    Public Bike As Boolean = False
    Public Calories As Boolean = False
    Public Route As Boolean = False
    Public Notes As Boolean = False
End Class
