''' <summary>The area, length and outage rules that the link calculation rests on.</summary>
Public Class RuleTests
    Implements IDisposable

    ''' <summary>
    ''' Closes the windows the outage tests open.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    <Fact>
    Public Sub LatitudeArea_BandsAndClimaticValue()
        ' Each call also sets PrpobjLatitudeValue, so that value is read straight after the call
        ' it belongs to.
        Assert.Equal(0S, ZenteviaCommon.pintLatitude_Aria("N53:00:00"))
        Assert.Equal(0, CInt(ZenteviaCommon.PrpobjLatitudeValue))
        Assert.Equal(1S, ZenteviaCommon.pintLatitude_Aria("S56:30:00"))
        Assert.Equal(3, CInt(ZenteviaCommon.PrpobjLatitudeValue))
        Assert.Equal(2S, ZenteviaCommon.pintLatitude_Aria("N60:00:00"))
        Assert.Equal(7, CInt(ZenteviaCommon.PrpobjLatitudeValue))
        ' A latitude without minutes and seconds is refused with OriginalException.
        Assert.Throws(Of OriginalException)(Function() ZenteviaCommon.pintLatitude_Aria("N35"))
    End Sub

    <Fact>
    Public Sub LongitudeArea_EastPositiveBands()
        Assert.Equal(0S, ZenteviaCommon.pintLogitude_Aria("E50:59:59"))
        ' Band edges are inclusive: W17:00:00 stays in band 0 and one second further is band 1,
        ' and W173:00:00 and W173:00:01 split bands 1 and 2 the same way.
        Assert.Equal(0S, ZenteviaCommon.pintLogitude_Aria("W17:00:00"))
        Assert.Equal(1S, ZenteviaCommon.pintLogitude_Aria("W17:00:01"))
        Assert.Equal(1S, ZenteviaCommon.pintLogitude_Aria("W173:00:00"))
        Assert.Equal(2S, ZenteviaCommon.pintLogitude_Aria("W173:00:01"))
        Assert.Equal(2S, ZenteviaCommon.pintLogitude_Aria("E139:45:30"))
    End Sub

    <Fact>
    Public Sub PathLength_GreatCircle()
        ' One degree of latitude along one meridian is 111.32 km to two places.
        Assert.Equal(111.32, ZenteviaCommon.pdblPath_Length("N35:00:00", "N36:00:00", "E139:00:00", "E139:00:00"), 2)
        Assert.Equal(0.0, ZenteviaCommon.pdblPath_Length("N35:00:00", "N35:00:00", "E139:00:00", "E139:00:00"), 6)
        ' Opposite points on the equator are half a circle apart, 6378.136 times pi, so the radius
        ' and the result are in kilometres.
        Assert.Equal(6378.136 * 3.141592654, ZenteviaCommon.pdblPath_Length("N0:00:00", "S0:00:00", "E0:00:00", "W180:00:00"), 3)
    End Sub

    ''' <summary>The multipath outage of each operation mode for the same link.</summary>
    <Fact>
    Public Sub OperationModes_GiveTheirOwnOutage()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        CalculationTests.FillLink(frm, "14MHz")
        Dim results As New Dictionary(Of String, Double)
        For Each strMode As String In {"1+0", "1+1 HS(HYB)", "1+1 TwinPath", "1+1 HS(SD)"}
            Pick(frm.cmbMode, strMode)
            ' Space diversity needs a second antenna height and diameter at both sites.
            If strMode = "1+1 HS(SD)" Then
                frm.txtSiteA_2.Text = "15" : frm.txtSiteB_2.Text = "15"
                Pick(frm.cmbSiteA_1, "1.2") : Pick(frm.cmbSiteB_1, "1.2")
            End If
            ' Leaving and re-entering tab 4 makes the form recalculate before the outage is read.
            frm.tabMain.SelectedIndex = 0
            frm.tabMain.SelectedIndex = 4
            results(strMode) = CDbl(ZenteviaCommon.ProobjOutage_Probability)
        Next
        ' 1+0 and HS(HYB) add the flat and selective parts; HYB carries its 7 dB loss.
        Assert.Equal(4.0135E-05, results("1+0"), 9)
        Assert.Equal(4.1187E-05, results("1+1 HS(HYB)"), 9)
        Assert.Equal(1.28608E-06, results("1+1 TwinPath"), 11)
        Assert.Equal(1.28596E-06, results("1+1 HS(SD)"), 11)
        ' Zero spacing between main and SD antenna stops the space-diversity calculation.
        frm.txtSiteA_2.Text = frm.txtSiteA_1.Text
        frm.tabMain.SelectedIndex = 0
        frm.tabMain.SelectedIndex = 4
        ' The outage box is left empty instead of showing a value.
        Assert.Equal("", frm.txtOutage_0.Text)
    End Sub

    <Fact>
    Public Sub AvailabilityNines()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        For Each pair As String() In {New String() {"99.99920889", "5 Nines"}, New String() {"99.5", "2 Nines"}, New String() {"95.1", "1 Nine"}, New String() {"80", ""}}
            frm.txtOutage_4R.Text = pair(0)
            ' CountNine reads the availability text: 99.5 gives 2 Nines, 95.1 gives 1 Nine, and 80
            ' leaves the label empty.
            frm.CountNine()
            Assert.Equal(pair(1), frm.lblHead_Nine.Text)
        Next
    End Sub
End Class
