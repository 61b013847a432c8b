' Keeps the RF band, bandwidth and modulation drop-downs of the microwave form consistent with
' each other by querying the SYSTEM table through DAO whenever one of them changes. Choosing a
' band rebuilds both the bandwidth and the modulation lists for the current series. Choosing a
' bandwidth rebuilds only the modulation list for that band and bandwidth. Choosing a modulation
' rebuilds nothing. Each handler stores the new index in a form field, reruns the TX power, RX
' threshold and XPIC setters, writes "T" to lblFlag and calls lblFlag_Change, and nothing happens
' until IsInitialized is True.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class frmMicrowave
    Inherits FormBase

    ''' <summary>
    ''' Both list-rebuilding handlers and the modulation handler write "T" here and then call
    ''' lblFlag_Change, always in that order.
    ''' </summary>
    Public WithEvents lblFlag As System.Windows.Forms.Label
    Public WithEvents cmbRF As System.Windows.Forms.ComboBox
    Public WithEvents cmbCapacity As System.Windows.Forms.ComboBox
    Public WithEvents cmbModulation As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Read by the band handler as the path length for the free space loss. It must parse as a
    ''' Double, and only values above zero trigger the calculation.
    ''' </summary>
    Public WithEvents txtLength As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows whichever XPD value the checked cross-polarisation option selects. Only the bandwidth
    ''' handler refills it.
    ''' </summary>
    Public WithEvents txtCrossPol As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Rebuilds the modulation list for the chosen band and bandwidth under the current series and
    ''' reselects the previous modulation by text. It then reruns the dependent setters and derives
    ''' the cross-polarisation values.
    ''' </summary>
    Private Sub cmbCapacity_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbCapacity.SelectedIndexChanged
        ' All work happens only while IsInitialized is True. Otherwise the selection change is
        ' ignored.
        If IsInitialized Then

            Dim IntI As Short
            Dim objItem As System.Collections.IList

            Dim strsysText As String

            ' The DAO objects start as Nothing so the catch blocks can hand them to
            ' ExecuteObjectClosing even when the failure came before they were opened.
            Dim objPreMod As DAO.Recordset = Nothing
            Dim strPreModSQL As String
            Dim objPreModQD As DAO.QueryDef = Nothing
            Dim blnFound As Boolean
            Dim strModItem As String

            blnFound = False

            Try

                ' The stored capacity index follows the RF combo. With no band selected it is
                ' forced to -1 and nothing is requeried, even if a bandwidth is showing.
                If cmbRF.SelectedIndex = -1 Then
                    fintCmbCapacity = -1
                    Exit Sub
                Else
                    fintCmbCapacity = cmbCapacity.SelectedIndex
                End If

                ' Both texts are spliced into the WHERE clause, so an empty one ends the handler.
                ' By then fintCmbCapacity has already been updated.
                If cmbRF.Text = "" Then
                    Exit Sub
                End If

                If cmbCapacity.Text = "" Then
                    Exit Sub
                End If

                objPreModQD = ProobjDB.CreateQueryDef("")

                strPreModSQL = "SELECT Modulation FROM SYSTEM"
                ' Each series key maps to the literal Series value stored in SYSTEM. The appended
                ' clause ends with AND so the band filter below can follow it.
                If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA+' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA Mx' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO HP' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'eZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA SX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA EX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA AX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA iX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA VR' AND "
                Else
                    cmbSeries.SelectedIndex = 0
                End If
                ' Single quotes in the combo text are doubled so the value stays inside the SQL
                ' string literal. For example, O'x becomes 'O''x'.
                strPreModSQL = strPreModSQL & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "' AND "
                strPreModSQL = strPreModSQL & "BandWidth = '" & Replace(cmbCapacity.Text, "'", "''") & "'"
                ' Rows come back highest Modulation_Sort first, and inserting each at index 0
                ' below reverses them. So keys read as 9, 5, 2 end up listed as 2, 5, 9, ascending
                ' by sort key.
                strPreModSQL = strPreModSQL & " ORDER BY Modulation_Sort desc"

                objPreModQD.SQL = strPreModSQL
                objPreModQD.ReturnsRecords = True
                objPreMod = objPreModQD.OpenRecordset

                ' The current modulation text is captured before the list is unbound, because
                ' unbinding drops the selection. It is used to reselect the same entry in the new
                ' list.
                strModItem = cmbModulation.Text
                cmbModulation.SelectedIndex = -1
                cmbModulation.DataSource = Nothing
                objItem = New System.Collections.ArrayList
                objItem.Clear()

                While Not objPreMod.EOF
                    objItem.Insert(0, objPreMod.Fields("Modulation").Value)
                    objPreMod.MoveNext()
                End While
                cmbModulation.DataSource = objItem

                blnFound = False
                With cmbModulation
                    ' Linear search by displayed text that selects the first exact match. If the
                    ' old modulation is not offered for the new bandwidth, the combo is left with
                    ' no selection.
                    For IntI = 0 To CShort(.Items.Count - 1)
                        strsysText = .Items.Item(IntI).ToString
                        If strModItem = strsysText Then
                            .SelectedIndex = IntI
                            blnFound = True
                            Exit For
                        End If
                    Next IntI
                    If blnFound = False Then
                        .SelectedIndex = -1
                        strModItem = ""
                    End If
                End With

                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)

                ' The setters are called only after the new list is bound and the old modulation
                ' is reselected or cleared.
                blnTX_Power_Set()
                blnRX_Threshold_Set()
                blnXPIC_factor_Set()

                lblFlag.Text = "T"
                lblFlag_Change()

                ' Only four series keys change the cross-polarisation options. Two always disable
                ' the first option and check the second. The other two enable and check the first
                ' option only when the bandwidth text is one of the five CCDP entries. Any other
                ' series leaves the options untouched.
                If cmbSeries.SelectedIndex <> -1 Then
                    If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                        optCrossPol_0.Enabled = False
                        optCrossPol_1.Checked = True
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                        If cmbCapacity.Text = "7MHz CCDP" Or cmbCapacity.Text = "14MHz CCDP" Or cmbCapacity.Text = "28MHz CCDP" Or cmbCapacity.Text = "40MHz CCDP" Or cmbCapacity.Text = "56MHz CCDP" Then
                            optCrossPol_0.Enabled = True
                            optCrossPol_0.Checked = True
                        Else
                            optCrossPol_0.Enabled = False
                            optCrossPol_1.Checked = True
                        End If
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                        If cmbCapacity.Text = "7MHz CCDP" Or cmbCapacity.Text = "14MHz CCDP" Or cmbCapacity.Text = "28MHz CCDP" Or cmbCapacity.Text = "40MHz CCDP" Or cmbCapacity.Text = "56MHz CCDP" Then
                            optCrossPol_0.Enabled = True
                            optCrossPol_0.Checked = True
                        Else
                            optCrossPol_0.Enabled = False
                            optCrossPol_1.Checked = True
                        End If
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                        optCrossPol_0.Enabled = False
                        optCrossPol_1.Checked = True
                    End If
                    ' The checked option decides which XPD value fills txtCrossPol and
                    ' ProobjCross_Pol. A normal XPD equal to Nothing yields an empty text and an
                    ' empty ProobjCross_Pol.
                    If optCrossPol_0.Checked = True Then
                        txtCrossPol.Text = ProobjHigh_XPD.ToString
                        ProobjCross_Pol = ProobjHigh_XPD
                    Else
                        If ProobjNomal_XPD = Nothing Then
                            txtCrossPol.Text = ""
                            ProobjCross_Pol = ""
                        Else
                            txtCrossPol.Text = ProobjNomal_XPD.ToString
                            ProobjCross_Pol = ProobjNomal_XPD
                        End If
                    End If
                    ' ProobjXPDo is derived only when a cross-pol value exists. Values above 35
                    ' give 40 and others get 5 added, so 30 gives 35 and 38 gives 40, and the
                    ' result never exceeds 40.
                    If IsBlank(ProobjCross_Pol) = False Then
                        If ProobjCross_Pol > 35 Then
                            ProobjXPDo = 40
                        ElseIf ProobjCross_Pol <= 35 Then
                            ProobjXPDo = ProobjCross_Pol + 5
                        End If
                    End If
                End If

            Catch ex As OriginalException
                ' Both catch branches do the same cleanup and log under this handler's name.
                ' Nothing is rethrown, so the form keeps whatever list state was reached before
                ' the error.
                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)
                WriteErrLog(fstrMyClassName, "cmbCapacity_SelectedIndexChanged", ex.Message, ex)
            Catch ex As Exception
                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)
                WriteErrLog(fstrMyClassName, "cmbCapacity_SelectedIndexChanged", ex.Message, ex)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Records the new modulation index and reruns the dependent setters. Unlike the other two
    ''' handlers, it queries nothing and leaves the cross-polarisation options alone.
    ''' </summary>
    Private Sub cmbModulation_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbModulation.SelectedIndexChanged
        If IsInitialized Then

            ' When the combo has no selection, -1 is stored as is.
            fintCmbModulation = cmbModulation.SelectedIndex

            blnTX_Power_Set()
            blnRX_Threshold_Set()
            blnXPIC_factor_Set()

            lblFlag.Text = "T"
            lblFlag_Change()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds both dependent lists for the chosen band and current series, then restores the
    ''' prior bandwidth and modulation by text. It then recomputes the free space loss and resets
    ''' the cross-polarisation options.
    ''' </summary>
    Private Sub cmbRF_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbRF.SelectedIndexChanged
        If IsInitialized Then
            Dim IntJ As Short
            Dim objClmn As System.Collections.IList
            Dim objItem As System.Collections.IList

            ' Holds the previous selections: index 0 is the bandwidth and index 1 is the
            ' modulation.
            Dim strSystem(1) As String
            Dim strsysText As String

            ' Declared as Nothing so every catch path can pass all four DAO objects to
            ' ExecuteObjectClosing, whichever step failed.
            Dim objPreBW As DAO.Recordset = Nothing
            Dim objPreMod As DAO.Recordset = Nothing
            Dim strPreBwSQL As String
            Dim strPreModSQL As String
            Dim objPreBwQD As DAO.QueryDef = Nothing
            Dim objPreModQD As DAO.QueryDef = Nothing
            Dim blnFound As Boolean

            blnFound = False

            Try
                ' With no band selected, the stored band index becomes -1 and both dependent lists
                ' are left as they are.
                If cmbRF.SelectedIndex = -1 Then
                    fintCmbRF = -1
                    Exit Sub
                Else
                    fintCmbRF = cmbRF.SelectedIndex
                End If

                If cmbRF.Text = "" Then
                    Exit Sub
                End If

                objPreBwQD = ProobjDB.CreateQueryDef("")
                objPreModQD = ProobjDB.CreateQueryDef("")

                strPreBwSQL = ""
                strPreModSQL = ""

                ' Each query groups SYSTEM rows by value inside derived table A and keeps the
                ' smallest sort key per value as key1. A bandwidth or modulation found in several
                ' rows therefore appears once and sorts by its lowest key.
                strPreBwSQL = strPreBwSQL & "SELECT BandWidth" & " FROM ( "
                strPreModSQL = strPreModSQL & "SELECT Modulation" & " FROM ( "

                strPreBwSQL = strPreBwSQL & "SELECT BandWidth ,min(BandWidth_Sort)" & " AS key1" & " FROM SYSTEM"
                strPreModSQL = strPreModSQL & "SELECT Modulation ,min(Modulation_Sort)" & " AS key1" & " FROM SYSTEM"


                If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA+' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA+' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA Mx' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA Mx' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA NEO' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA NEO HP' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO HP' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'eZENTEVIA' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'eZENTEVIA' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA SX' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA SX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA EX' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA EX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA AX' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA AX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA iX' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA iX' AND "
                ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
                    strPreBwSQL = strPreBwSQL & " WHERE Series = 'iZENTEVIA VR' AND "
                    strPreModSQL = strPreModSQL & " WHERE Series = 'iZENTEVIA VR' AND "
                Else
                    cmbSeries.SelectedIndex = 0
                End If

                ' The band filter closes the WHERE clause. Bandwidth is not filtered here because
                ' it is one of the lists being rebuilt.
                strPreBwSQL = strPreBwSQL & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "'"
                strPreModSQL = strPreModSQL & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "'"

                strPreBwSQL = strPreBwSQL & " GROUP BY BandWidth ) A "
                strPreModSQL = strPreModSQL & " GROUP BY Modulation ) A "

                ' Both results are read in descending key1 and inserted at the front below, which
                ' leaves each list ascending. Keys 4, 3, 1 become 1, 3, 4.
                strPreBwSQL = strPreBwSQL & " ORDER BY key1 desc"
                strPreModSQL = strPreModSQL & " ORDER BY key1 desc"

                objPreBwQD.SQL = strPreBwSQL
                objPreBwQD.ReturnsRecords = True
                objPreBW = objPreBwQD.OpenRecordset

                objPreModQD.SQL = strPreModSQL
                objPreModQD.ReturnsRecords = True
                objPreMod = objPreModQD.OpenRecordset

                ' Both previous selections are read before their combos are unbound, since
                ' unbinding drops them.
                strSystem(0) = CType(cmbCapacity.SelectedItem, String)
                cmbCapacity.SelectedIndex = -1
                cmbCapacity.DataSource = Nothing
                objClmn = New System.Collections.ArrayList
                objClmn.Clear()


                strSystem(1) = CType(cmbModulation.SelectedItem, String)
                cmbModulation.SelectedIndex = -1
                cmbModulation.DataSource = Nothing
                objItem = New System.Collections.ArrayList
                objItem.Clear()

                While Not objPreBW.EOF
                    objClmn.Insert(0, objPreBW.Fields("BandWidth").Value)
                    objPreBW.MoveNext()
                End While
                While Not objPreMod.EOF
                    objItem.Insert(0, objPreMod.Fields("Modulation").Value)
                    objPreMod.MoveNext()
                End While

                ' Modulation is rebound before bandwidth, and then each list is searched for its
                ' old text in that same order.
                cmbModulation.DataSource = objItem
                cmbCapacity.DataSource = objClmn

                blnFound = False
                With cmbCapacity
                    ' An old bandwidth missing for the new band leaves cmbCapacity unselected and
                    ' clears strSystem(0).
                    For IntJ = 0 To CShort(.Items.Count - 1)
                        strsysText = .Items.Item(IntJ).ToString
                        If strSystem(0) = strsysText Then
                            .SelectedIndex = IntJ
                            blnFound = True
                            Exit For
                        End If
                    Next IntJ
                    If blnFound = False Then
                        .SelectedIndex = -1
                        strSystem(0) = ""
                    End If
                End With
                blnFound = False

                With cmbModulation
                    For IntJ = 0 To CShort(.Items.Count - 1)
                        strsysText = .Items.Item(IntJ).ToString
                        If strSystem(1) = strsysText Then
                            .SelectedIndex = IntJ
                            blnFound = True
                            Exit For
                        End If
                    Next IntJ
                    If blnFound = False Then
                        .SelectedIndex = -1
                        strSystem(1) = ""
                    End If
                End With
                blnFound = False

                ' All four DAO objects are passed to ExecuteObjectClosing once both lists are
                ' filled, before the setters run.
                ExecuteObjectClosing(objPreBW)
                ExecuteObjectClosing(objPreBwQD)
                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)

                ' blnDiameter_Set is called only from this handler among the three, so a band
                ' change is the only selection change here that reruns it.
                blnDiameter_Set()
                blnTX_Power_Set()
                blnRX_Threshold_Set()
                blnXPIC_factor_Set()

                lblFlag.Text = "T"
                lblFlag_Change()
                ' The free space loss is cleared first and refilled only when a positive length is
                ' entered. A non-numeric length makes CDbl throw, which lands in the catch below
                ' after the lists are already rebuilt.
                txtFreeSpaceLoss.Text = ""
                ProdblSpace_Loss = 0
                If txtLength.Text <> "" And cmbRF.Text <> "" Then
                    If CDbl(txtLength.Text) > 0 Then
                        Dim strtmpRF As String = cmbRF.Text
                        Dim dlbtmpLength As Double = CDbl(txtLength.Text)
                        txtFreeSpaceLoss.Text = dblFreeSpaceLoss_Get(strtmpRF, dlbtmpLength).ToString
                    End If
                End If

                ' Applies the same cross-polarisation rules as the bandwidth handler to the
                ' restored bandwidth. Here, though, txtCrossPol, ProobjCross_Pol and ProobjXPDo
                ' are not recomputed.
                If cmbSeries.SelectedIndex <> -1 Then
                    If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                        optCrossPol_0.Enabled = False
                        optCrossPol_1.Checked = True
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                        If cmbCapacity.Text = "7MHz CCDP" Or cmbCapacity.Text = "14MHz CCDP" Or cmbCapacity.Text = "28MHz CCDP" Or cmbCapacity.Text = "40MHz CCDP" Or cmbCapacity.Text = "56MHz CCDP" Then
                            optCrossPol_0.Enabled = True
                            optCrossPol_0.Checked = True
                        Else
                            optCrossPol_0.Enabled = False
                            optCrossPol_1.Checked = True
                        End If
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                        If cmbCapacity.Text = "7MHz CCDP" Or cmbCapacity.Text = "14MHz CCDP" Or cmbCapacity.Text = "28MHz CCDP" Or cmbCapacity.Text = "40MHz CCDP" Or cmbCapacity.Text = "56MHz CCDP" Then
                            optCrossPol_0.Enabled = True
                            optCrossPol_0.Checked = True
                        Else
                            optCrossPol_0.Enabled = False
                            optCrossPol_1.Checked = True
                        End If
                    ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                        optCrossPol_0.Enabled = False
                        optCrossPol_1.Checked = True
                    End If
                End If

            Catch ex As OriginalException
                ' Both catch branches do the same cleanup of all four DAO objects and log under
                ' this handler's name, without rethrowing.
                ExecuteObjectClosing(objPreBW)
                ExecuteObjectClosing(objPreBwQD)
                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)
                WriteErrLog(fstrMyClassName, "cmbRF_SelectedIndexChanged", ex.Message, ex)
            Catch ex As Exception
                ExecuteObjectClosing(objPreBW)
                ExecuteObjectClosing(objPreBwQD)
                ExecuteObjectClosing(objPreMod)
                ExecuteObjectClosing(objPreModQD)
                WriteErrLog(fstrMyClassName, "cmbRF_SelectedIndexChanged", ex.Message, ex)
            End Try
        End If

    End Sub


End Class
