''' <summary>The link calculation of the main window, as a user fills it in.</summary>
Public Class CalculationTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after every test, so the windows a test opened are closed before
    ''' the next test starts and forms from one test never answer another.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    ''' <summary>
    ''' Enters one complete link the way a user would, varying only the capacity, so every test
    ''' starts from the same inputs; ExportReportTests reuses it to build a path.
    ''' </summary>
    Public Shared Sub FillLink(ByVal frm As frmMicrowave, ByVal strCapacity As String)
        With frm
            .txtStation_0.Text = "ALPHA"
            .txtStation_1.Text = "BRAVO"
            Pick(.cmbSeries, "iZENTEVIA")
            Pick(.cmbRF, "7GHz")
            Pick(.cmbCapacity, strCapacity)
            Pick(.cmbModulation, "QPSK")
            Pick(.cmbMode, "1+0")
            Pick(.cmbLongitude_0, "E") : .txtLongitude_0.Text = "139" : .txtLongitude_1.Text = "45" : .txtLongitude_2.Text = "0"
            Pick(.cmbLongitude_1, "E") : .txtLongitude_3.Text = "139" : .txtLongitude_4.Text = "55" : .txtLongitude_5.Text = "0"
            Pick(.cmbLatitude_0, "N") : .txtLatitude_0.Text = "35" : .txtLatitude_1.Text = "40" : .txtLatitude_2.Text = "0"
            Pick(.cmbLatitude_1, "N") : .txtLatitude_3.Text = "35" : .txtLatitude_4.Text = "45" : .txtLatitude_5.Text = "0"
            ' Setting Text in code moves no focus, so the coordinate boxes' private Leave handlers
            ' are invoked directly; without this, whatever those handlers do after a user leaves a
            ' box would not run before the asserts.
            CallPrivate(frm, "txtLongitude_Leave")
            CallPrivate(frm, "txtLatitude_Leave")
            .optType_1.Checked = True
            .optSize_0.Checked = True
            .optAria_2.Checked = True
            .txtValues.Text = "30"
            .optRainZone_0.Checked = True
            Pick(.cmbZone, "K")
            .optPolarization_0.Checked = True
            .txtSiteA_0.Text = "100" : .txtSiteA_1.Text = "30"
            .txtSiteB_0.Text = "50" : .txtSiteB_1.Text = "30"
            Pick(.cmbSiteA_0, "1.2")
            Pick(.cmbSiteB_0, "1.2")
            .txtSpan_Att.Text = "3"
            .optTX_0.Checked = True
            .optRX_0.Checked = True
            ' Index 4 is the fifth tab, and DoEvents processes the queued messages before any
            ' assert reads the result boxes.
            .tabMain.SelectedIndex = 4
            Application.DoEvents()
        End With
    End Sub

    <Fact>
    Public Sub CcdpLink_AddsCrossPolarOutage()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        FillLink(frm, "28MHz CCDP")
        frm.optCrossPol_0.Checked = True
        ' Leaving tab 4 and selecting it again repeats that tab change after the cross-polar
        ' option is set, so the asserts read the fields after that change.
        frm.tabMain.SelectedIndex = 0
        frm.tabMain.SelectedIndex = 4
        ' The expected values hold only for FillLink's inputs with "28MHz CCDP"; changing FillLink
        ' changes them.
        Assert.Equal("20", frm.txtXPIC.Text)
        Assert.Equal("35", frm.txtCrossPol.Text)
        Assert.Equal("0.00016053", frm.txtOutage_0.Text)
        Assert.Equal("0.00001009", frm.txtOutage_2.Text)
        Assert.Equal("4 Nines", frm.lblHead_Nine.Text)
    End Sub

    <Fact>
    Public Sub PlainLink_GivesLengthLossMarginAndOutage()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        FillLink(frm, "14MHz")
        ' These expected figures are tied to FillLink with "14MHz", and the 104 in txtSec_0
        ' reappears in the report test.
        Assert.Equal("17.69", frm.txtLength.Text)
        Assert.True(frm.optLatitude_0.Checked)
        Assert.Equal("135", frm.txtFreeSpaceLoss.Text)
        Assert.Equal("36.9", frm.txtSiteA_3.Text)
        Assert.Equal("-38.7", frm.txtSignal_Level.Text)
        Assert.Equal("42.3", frm.txtMargin.Text)
        Assert.Equal("0.00004013", frm.txtOutage_0.Text)
        Assert.Equal("104", frm.txtSec_0.Text)
        Assert.Equal("0.00000791", frm.txtOutage_1.Text)
        Assert.Equal("99.99920889", frm.txtOutage_4R.Text)
        Assert.Equal("5 Nines", frm.lblHead_Nine.Text)
    End Sub
    <Fact>
    Public Sub LoneMinusSignInTX_OtherFieldsStillTakeInput()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        FillLink(frm, "14MHz")
        ' With TX holding only "-", which is not a number, the test still types into RX and span
        ' attenuation and expects both result boxes to stay empty.
        frm.txtTX.Text = "-"
        frm.txtRX.Text = "-80"
        frm.txtSpan_Att.Text = "4"
        Assert.Equal("", frm.txtSystemGain.Text)
        Assert.Equal("", frm.txtSignal_Level.Text)
    End Sub

    <Fact>
    Public Sub BandChange_OffersTheModulationsOfTheBandwidthKept()
        TestSetup.Start()
        Dim strMaster As String = IO.Path.Combine(Common.GetAppPath(), ZenteviaCommon.ProstrMasterDatabaseFile)
        ' 18GHz offers 64QAM in 28MHz only.
        ExecuteSql(strMaster, "INSERT INTO SYSTEM (Series, Freq_Band, BandWidth, Modulation, BandWidth_Sort, Modulation_Sort) VALUES ('iZENTEVIA', '18GHz', '28MHz', '64QAM', 3, 4)")
        Try
            Dim frm As frmMicrowave = OpenMainWindow(Nothing)
            FillLink(frm, "14MHz")
            Pick(frm.cmbRF, "18GHz")
            ' With 14MHz kept after the band change, the list must not include 64QAM, which the
            ' added row ties to 28MHz.
            Assert.Equal("14MHz", frm.cmbCapacity.Text)
            Assert.Equal({"QPSK", "16QAM", "32QAM"}, frm.cmbModulation.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        Finally
            ' This deletes every 64QAM row, not only the one inserted above.
            ExecuteSql(strMaster, "DELETE FROM SYSTEM WHERE Modulation = '64QAM'")
        End Try
    End Sub

    <Fact>
    Public Sub OpenNewPathAfterCalculation_AsksToSave_NoClearsTheForm()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        frm.txtProjectName.Text = "Coast"
        FillLink(frm, "14MHz")
        ' The single queued answer is No; one prompt mentioning a new path is expected, and
        ' declining it empties the form and shows NEW.
        Using answers As New MessageBoxAnswers(DialogResult.No)
            frm.cmdButton_1.PerformClick()
            Assert.Single(answers.Texts)
            Assert.Contains("new path", answers.Texts(0))
        End Using
        Assert.Equal("NEW", frm.lblPathNo.Text)
        Assert.Equal("", frm.txtTX.Text)
        Assert.Equal("", frm.txtOutage_0.Text)
    End Sub
End Class
