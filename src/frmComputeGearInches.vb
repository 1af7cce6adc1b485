Public Class frmComputeGearInches

    Private Sub btnDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDone.Click
        Me.Close()
    End Sub

    Private Sub btnCompute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompute.Click
        Dim iW As Integer
        'We check to see if the user wants to enter this value in inches or mm
        If Not IsNumeric(txtWheel.Text) Then
            eMess("Please provide a wheel size")
            Exit Sub
        End If

        If Not IsNumeric(txtFront.Text) Then
            eMess("Please provide the front chainring size")
            Exit Sub
        End If

        If Not IsNumeric(txtRear.Text) OrElse CDbl(txtRear.Text) = 0 Then
            eMess("Please provide the rear cog size")
            Exit Sub
        End If

        ' The wheel size is held as a whole number, so a typed fraction is rounded off.
        iW = txtWheel.Text
        'WE check reasonability on the wheel size
        If iW > 200 Then iW = MM2Inch(iW)
        'Next, we just do the work
        lblGI.Text = FormatNumber(iW * CInt(txtFront.Text) / CInt(txtRear.Text), 1)
        'Now we display the meters of developement
        If frmStart.cOptions.Imperial Then
            lbl2.Text = "Yards of Developement"
            ' Gear inches times 0.0254 gives metres, times pi the distance per pedal turn;
            ' 1.0936133 turns metres into yards.
            lblMD.Text = FormatNumber(CDbl(lblGI.Text) * 0.0254 * 3.1415 * 1.0936133, 1)
        Else
            lbl2.Text = "Meters of Developement"
            lblMD.Text = FormatNumber(CDbl(lblGI.Text) * 0.0254 * 3.1415, 1)
        End If
        gbox.Visible = True
    End Sub

    Private Sub frmComputeGearInches_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Results stay hidden until Compute fills them.
        gbox.Visible = False
    End Sub


    ''' <summary>
    ''' Converts millimetres at 0.03937 inches each; the Integer result rounds, so 700 mm becomes
    ''' 28.
    ''' </summary>
    Private Function MM2Inch(ByVal iIn As Integer) As Integer
        Return iIn * 0.03937
    End Function

End Class
