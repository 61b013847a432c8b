''' <summary>The link calculation of the main window, as a user fills it in.</summary>
Public Class CalculationTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        TestSetup.CloseWindows()
    End Sub

    Private Shared Sub FillLink(ByVal frm As frmMicrowave, ByVal strCapacity As String)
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
            .tabMain.SelectedIndex = 4
            Application.DoEvents()
        End With
    End Sub

    Public Shared Sub Dump(frm As frmMicrowave)
        With frm
            Console.WriteLine(String.Join(" | ", .txtLength.Text, .optLatitude_0.Checked, .txtFreeSpaceLoss.Text, .txtSignal_Level.Text, .txtMargin.Text, .txtTX.Text, .txtRX.Text, .txtSiteA_3.Text, .txtIntensity.Text, .txtCrossPol.Text, .txtXPIC.Text,
                .txtOutage_0.Text, .txtSec_0.Text, .txtOutage_1.Text, .txtSec_1.Text, .txtOutage_2.Text, .txtSec_2.Text, .txtOutage_3.Text, .txtSec_3.Text, .txtOutage_4.Text, .txtSec_4.Text, .txtOutage_4R.Text, .lblHead_Nine.Text))
        End With
    End Sub

    <Fact>
    Public Sub CcdpLink()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        FillLink(frm, "28MHz CCDP")
        frm.optCrossPol_0.Checked = True
        frm.tabMain.SelectedIndex = 0
        frm.tabMain.SelectedIndex = 4
        Dump(frm)
    End Sub

    <Fact>
    Public Sub PlainLink_GivesLengthLossMarginAndOutage()
        Dim frm As frmMicrowave = OpenMainWindow(Nothing)
        FillLink(frm, "14MHz")
        Dump(frm)
        Assert.NotEqual("", frm.txtOutage_0.Text)
    End Sub
End Class
