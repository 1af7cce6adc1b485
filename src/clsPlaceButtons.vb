''' <summary>
''' Lays the named buttons of a form out in one row at the given top, spread evenly across the
''' form's width in the order they were added.
''' </summary>
Public Class clsPlaceButtons
    Private frmHost As Form
    Private iTop As Integer
    Private colButtons As New List(Of Control)

    Public Sub New(ByVal frm As Form, ByVal iTopPos As Integer)
        frmHost = frm
        iTop = iTopPos
    End Sub

    Public Sub AddButton(ByVal sName As String)
        colButtons.Add(frmHost.Controls(sName))
    End Sub

    Public Sub PlaceButtons()
        Dim iUsed As Integer = 0
        Dim iGap As Integer
        Dim iLeft As Integer
        Dim btn As Control

        For Each btn In colButtons
            iUsed += btn.Width
        Next
        ' The space left over is shared out equally before, between and after the buttons.
        iGap = (frmHost.ClientSize.Width - iUsed) \ (colButtons.Count + 1)
        iLeft = iGap
        For Each btn In colButtons
            btn.Top = iTop
            btn.Left = iLeft
            iLeft += btn.Width + iGap
        Next
    End Sub
End Class
