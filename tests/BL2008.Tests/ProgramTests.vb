''' <summary>
''' J1 to J4: first start, options, compacting, About.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub FirstStartOpensSetupAndReadsTheSavedOptionsBack()
        NewDatabase()
        Dim frm As frmStart = StartForm()
        Using d As New DialogDriver
            d.Answer("Set up required", DialogResult.OK)
            d.Answer("Select Bike Log Options", Sub(f)
                                                   Dim o As frmOptions = DirectCast(f, frmOptions)
                                                   o.rbMetric.Checked = True
                                                   o.cbWeather.Checked = True
                                                   o.btnSave.PerformClick()
                                               End Sub)
            frm.Show()
            Assert.Equal(0, d.Pending)
        End Using
        Assert.False(frm.cOptions.Imperial)
        Assert.True(frm.cOptions.Weather)
        Assert.False(frm.cOptions.Notes)
        Assert.True(CBool(Sql("SELECT Initialized FROM tblWhat2Show")))
        frm.Close()
    End Sub

End Class
