''' <summary>
''' The fields of a ride log entry. frmEnterRide keeps one; the form itself holds the values.
''' </summary>
Public Class clsLogFields
End Class
