''' <summary>
''' A small ride calculator window that solves for speed, riding time or distance, using miles or
''' kilometres as the start options dictate. A mode button records the chosen mode, relabels the
''' prompts and shows only the input boxes that mode needs. Compute then branches on that mode,
''' validates the inputs, and writes a sentence to the answer label. The mode field is the only
''' state linking the button handlers to Compute.
''' </summary>
Public Class frmRTD

    ''' <summary>
    ''' Holds "rate", "time" or "distance" once a mode button is clicked; while it is still empty,
    ''' Compute matches no case and does nothing.
    ''' </summary>
    Dim sWhichButton As String = ""
    Dim bImperial As Boolean

    Private Sub frmRTD_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TurnOff()
        ' Read once at load, so the unit words in the labels and answers follow the setting in
        ' force when the form opened.
        bImperial = frmStart.cOptions.Imperial
    End Sub

    ''' <summary>
    ''' Walks only the form's top-level controls, hiding and clearing each TextBox so no value
    ''' carries over from a previous mode.
    ''' </summary>
    Private Sub TurnOff()
        'turn everything off to start
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                c.Visible = False
                c.Text = ""
            End If
        Next
        lblLine1.Visible = False
        lblLine2.Visible = False
        btnCompute.Visible = False
        lblAnswer.Visible = False
    End Sub
    ''' <summary>
    ''' Reads sWhichButton, so callers must set the mode before calling it.
    ''' </summary>
    Private Sub TurnOn()
        lblLine1.Visible = True
        lblLine2.Visible = True
        btnCompute.Visible = True
        txt1.Visible = True
        If sWhichButton = "time" Then 'when calculating time, need rate (dist/hr)
            txt2.Visible = True
        Else 'rate and distance need a time, box for H:MM:SS 
            txtHH.Visible = True
            txtMM.Visible = True
            txtSS.Visible = True
        End If
    End Sub
    Private Sub btnRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRate.Click
        ' Runs TurnOff first, then sets the mode, then the labels, then TurnOn; swapping the last
        ' two steps would show the wrong boxes.
        TurnOff()
        sWhichButton = "rate"
        lblLine1.Text = "How fast must I ride to go X " + IIf(bImperial, "miles", "kilometers")
        lblLine2.Text = "in Y time: (hh:mm:ss)"
        TurnOn()
    End Sub
    Private Sub btnTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTime.Click
        TurnOff()
        sWhichButton = "time"
        lblLine1.Text = "How long does it take to go X " + IIf(bImperial, "miles", "kilometers")
        lblLine2.Text = "at Y " + IIf(bImperial, "miles", "kilometers") + " Per Hour"
        TurnOn()
    End Sub

    Private Sub btnDistance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDistance.Click
        TurnOff()
        sWhichButton = "distance"
        lblLine1.Text = "How far will I go at X " + IIf(bImperial, "Mph", "Kph")
        lblLine2.Text = "in Y time: (hh:mm:ss)"
        TurnOn()
    End Sub
    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Select Case sWhichButton
            Case "rate"
                Dim nrate As Double
                If Not IsNumeric(txt1.Text) Then
                    eMess("Please supply a distance")
                    txt1.Focus()
                    Exit Sub
                End If
                If Not GoodTime() Then
                    eMess("Please supply a time")
                    txtHH.Focus()
                    Exit Sub
                End If
                ' Distance times 3600 over the Time2Sec result gives per hour: 20 miles in 1:00:00
                ' gives 20 * 3600 / 3600 = 20.
                nrate = txt1.Text * 3600 / Time2Sec(CDbl(txtHH.Text), CDbl(txtMM.Text), CDbl(txtSS.Text))
                lblAnswer.Text = "You must ride at " + FormatNumber(nrate, 2) + IIf(bImperial, " miles ", " kilometers ") + "per hour"
                lblAnswer.Visible = True
            Case "time"
                Dim sTime As String
                If Not IsNumeric(txt1.Text) Then
                    eMess("Please supply a distance")
                    txt1.Focus()
                    Exit Sub
                End If
                ' A zero speed is rejected here, so the division below never divides by zero.
                If Not IsNumeric(txt2.Text) OrElse CDbl(txt2.Text) = 0 Then
                    eMess("Please supply a speed")
                    txt2.Focus()
                    Exit Sub
                End If
                ' 30 kilometres at 15 kph gives 30 * 3600 / 15 = 7200, which goes to Sec2Time.
                sTime = Sec2Time(txt1.Text * 3600 / txt2.Text)
                lblAnswer.Text = "You must ride for " & sTime & " (time in hh:mm:ss)"
                lblAnswer.Visible = True
            Case "distance"
                Dim nDist As Double
                If Not IsNumeric(txt1.Text) Then
                    eMess("Please supply a rate")
                    txt1.Focus()
                    Exit Sub
                End If
                If Not GoodTime() Then
                    eMess("Please supply a time")
                    txtHH.Focus()
                    Exit Sub
                End If
                ' The Time2Sec result over 3600 gives hours: 12 mph for 0:30:00 gives 12 * (1800 /
                ' 3600) = 6.
                nDist = txt1.Text * (Time2Sec(txtHH.Text, txtMM.Text, txtSS.Text) / 3600)
                lblAnswer.Text = "You will travel " + FormatNumber(nDist, 2) + IIf(bImperial, " miles.", " kilometers.")
                lblAnswer.Visible = True
        End Select
    End Sub
    Private Function GoodTime() As Boolean
        ' Fails when all three boxes are non-numeric. Blank boxes are then set to 0, so one filled
        ' box, such as minutes only, is enough; a box left holding other text fails too.
        If Not IsNumeric(txtHH.Text) And Not IsNumeric(txtMM.Text) And Not IsNumeric(txtSS.Text) Then Return False
        ' This writes 0 into the visible box, so the user sees the filled-in value after Compute.
        If Len(Trim(txtHH.Text)) = 0 Then txtHH.Text = 0
        If Len(Trim(txtMM.Text)) = 0 Then txtMM.Text = 0
        If Len(Trim(txtSS.Text)) = 0 Then txtSS.Text = 0
        ' Checked again after the blanks are filled, so "abc" in any single box still fails.
        If Not IsNumeric(txtHH.Text) Or Not IsNumeric(txtMM.Text) Or Not IsNumeric(txtSS.Text) Then Return False
        Return True

    End Function

End Class
