' Looks up per-configuration radio values in the SYSTEM table of the DAO database ProobjDB, keyed
' on the selected series, frequency band, bandwidth and modulation. Transmit power levels go into
' W_valTX_Power and receive thresholds into W_valRX_Threshold. The XPIC factor goes into
' ProobjXPIC and txtXPIC. Each lookup skips the query when the RF, capacity or modulation combo is
' blank, builds its SQL from a series-specific WHERE prefix plus three escaped column conditions,
' reads every matching row, and closes the recordset and query def on every path. Typed XPIC input
' is range-checked and, once IsInitialized is set, copied to ProobjXPIC and signalled through
' lblFlag_Change.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMicrowave
	Inherits BrineDor.FormBase
	
	'TX電力最大小値(共通)

	'RX閾値(共通)
    'ロード処理中フラグ(True:処理中 False:処理終了)

    ''クラス名

    Private Function blnTX_Power_Set() As Boolean

        Dim Sql As String
        ' Both DAO objects start as Nothing so the Catch blocks can pass them to
        ' ExecuteObjectClosing even when the failure happens before they are created.
        Dim objRs As DAO.Recordset = Nothing
        Dim objQy As DAO.QueryDef = Nothing

        Try

            ' The outputs are reset before the blank-combo guard, so an incomplete selection
            ' leaves an empty text box, no option checked and all three power slots Nothing.
            txtTX.Text = ""
            optTX_0.Checked = False
            optTX_1.Checked = False
            optTX_2.Checked = False
            ' With every TX option unchecked, this keeps the last option as a tab stop so keyboard
            ' users can still reach the group.
            optTX_2.TabStop = True

            W_valTX_Power(0) = Nothing
            W_valTX_Power(1) = Nothing
            W_valTX_Power(2) = Nothing

            ' If any of the three combos is empty, the function returns here with no query run and
            ' the cleared state above left in place.
            If cmbRF.Text = "" Or cmbCapacity.Text = "" Or cmbModulation.Text = "" Then Exit Function

            ' An empty name gives a temporary query def that is not saved into the database; it is
            ' closed again below.
            objQy = ProobjDB.CreateQueryDef("")

            Sql = "SELECT" & _
                  " TX_Std,TX_High,TX_High2" & _
                  " FROM SYSTEM"

            ' Each branch opens the WHERE clause with the Series string for one E_SERIES value and
            ' ends with " AND ", so the three column conditions appended next continue the same
            ' clause. The clause is opened only inside these branches.
            If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA+' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA Mx' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                Sql = Sql & " WHERE Series = 'eZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA SX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA EX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA AX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA iX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA VR' AND "
            End If

            ' Single quotes in combo text are doubled so the value stays one SQL string literal;
            ' for example, a band typed as 7'G is sent as '7''G'.
            Sql = Sql & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Bandwidth = '" & Replace(cmbCapacity.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Modulation = '" & Replace(cmbModulation.Text, "'", "''") & "'"

            objQy.SQL = Sql

            ' ReturnsRecords must be True for OpenRecordset to hand back the SELECT rows.
            objQy.ReturnsRecords = True

            objRs = objQy.OpenRecordset

            ' Every matching row overwrites all three slots, so the last row read wins. With no
            ' match, the slots keep the Nothing set above.
            Do While Not objRs.EOF

                W_valTX_Power(0) = objRs.Fields("TX_Std").Value
                W_valTX_Power(1) = objRs.Fields("TX_High").Value
                W_valTX_Power(2) = objRs.Fields("TX_High2").Value
                objRs.MoveNext()
            Loop

            ' The same two close calls repeat in both Catch blocks, so both objects are released
            ' whether the read succeeds or fails.
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)

        Catch ex As OriginalException
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            ' An OriginalException is passed on as is; any other exception is wrapped at the next
            ' Throw with its message and the original as inner exception, so callers only need to
            ' catch OriginalException.
            Throw ex
        Catch ex As Exception
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            Throw New OriginalException(ex.Message, ex)
        End Try

    End Function
    Private Function blnRX_Threshold_Set() As Boolean

        Dim Sql As String
        Dim objRs As DAO.Recordset = Nothing
        Dim objQy As DAO.QueryDef = Nothing

        Try

            ' Mirrors the TX lookup: both RX options are cleared, the last one stays a tab stop,
            ' and all four threshold slots are reset before the guard.
            optRX_0.Checked = False
            txtRX.Text = ""
            optRX_1.Checked = False
            optRX_1.TabStop = True
            W_valRX_Threshold(0) = Nothing
            W_valRX_Threshold(1) = Nothing
            W_valRX_Threshold(2) = Nothing
            W_valRX_Threshold(3) = Nothing

            If cmbRF.Text = "" Or cmbCapacity.Text = "" Or cmbModulation.Text = "" Then Exit Function

            objQy = ProobjDB.CreateQueryDef("")

            Sql = "SELECT" & _
                  " RT_10_3,RT_10_6,RT_10_3_HIGH,RT_10_6_HIGH" & _
                  " FROM SYSTEM"

            ' Same series-to-WHERE mapping as the TX lookup. A new series must be added to all
            ' three lookups in this file to be matched.
            If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA+' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA Mx' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                Sql = Sql & " WHERE Series = 'eZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA SX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA EX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA AX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA iX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA VR' AND "
            End If

            Sql = Sql & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Bandwidth = '" & Replace(cmbCapacity.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Modulation = '" & Replace(cmbModulation.Text, "'", "''") & "'"

            objQy.SQL = Sql

            objQy.ReturnsRecords = True

            objRs = objQy.OpenRecordset

            Do While Not objRs.EOF

                ' Slots 0 and 1 take RT_10_3 and RT_10_6, and slots 2 and 3 take their _HIGH
                ' counterparts. As with TX, the last matching row wins.
                W_valRX_Threshold(0) = objRs.Fields("RT_10_3").Value
                W_valRX_Threshold(1) = objRs.Fields("RT_10_6").Value
                W_valRX_Threshold(2) = objRs.Fields("RT_10_3_HIGH").Value
                W_valRX_Threshold(3) = objRs.Fields("RT_10_6_HIGH").Value

                objRs.MoveNext()

            Loop

            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)

        Catch ex As OriginalException
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            Throw ex

        Catch ex As Exception
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            ' Failures propagate to the caller in the same way as in the TX lookup.
            Throw New OriginalException(ex.Message, ex)

        End Try

    End Function
    ' ''' <summary>
    '''  XPIC Factor項目テキストボックスのテキスト変更処理
    ''' </summary>
    ''' <param name="eventSender"></param>
    ''' <param name="eventArgs"></param>
    ''' <remarks></remarks>
    Private Sub txtXPIC_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtXPIC.TextChanged
        '2015/12/03 XPIC項目に入力した値のチェック追加 start ----------------------------------------->>>>
        If IsInitialized Then
            ' Validation and the hand-off to ProobjXPIC run only while IsInitialized is True. Any
            ' other text change, including one made by blnXPIC_factor_Set, is ignored here.
            Dim W_intXPICResult As Short
            Dim W_strXPICCheck As String = String.Empty
            ' pintInput_Check is given the bounds 1 and 99. A result of 0 passes, and 1, 2 or 3
            ' select the length, numeric and range messages below.
            W_intXPICResult = Common.pintInput_Check(txtXPIC.Text, 1, 99, 0)
            Select Case W_intXPICResult
                Case 1
                    W_strXPICCheck = MessageCommon.GetMessageString("ERR004")   '文字数エラー
                Case 2
                    W_strXPICCheck = MessageCommon.GetMessageString("ERR005")   '数値チェック
                Case 3
                    ' ERR003 is filled with "1" and "99" so the range message shows the same
                    ' bounds passed to the check.
                    W_strXPICCheck = MessageCommon.GetMessageString("ERR003", "1", "99")    '範囲エラー
            End Select
            If W_intXPICResult > 0 Then
                MsgBox(W_strXPICCheck, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
                ' Clearing the box raises this handler again with an empty string before Focus
                ' runs. The rejected value is never copied to ProobjXPIC.
                txtXPIC.Text = ""
                txtXPIC.Focus()
                Exit Sub
            End If

            ' Only input that passed the check reaches ProobjXPIC, and it is stored as the raw
            ' text.
            ProobjXPIC = txtXPIC.Text
            '2016/09/06 通過帯域（別紙）不具合対応 start ---------------------------------------->>>>>
            lblFlag.Text = "T"
            ' lblFlag is set to "T" and its change routine is then called directly, so that
            ' routine runs once for each accepted XPIC value.
            Call lblFlag_Change()
            '2016/09/06 通過帯域（別紙）不具合対応 end <<<<<<<----------------------------------------

        End If

        '------------------------------------------------------------------------------------------<<<<
    End Sub

#Region "XPIC Factorの計算"
    ''' <summary>
    ''' XPIC Factorの計算（共通)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function blnXPIC_factor_Set() As Boolean

        Dim Sql As String
        Dim objRs As DAO.Recordset = Nothing
        Dim objQy As DAO.QueryDef = Nothing

        Try

            ' On a blank combo, both the box and ProobjXPIC are emptied. The Text assignment
            ' raises txtXPIC_TextChanged, which runs its own check only while IsInitialized is
            ' True.
            If cmbRF.Text = "" Or cmbCapacity.Text = "" Or cmbModulation.Text = "" Then
                txtXPIC.Text = ""
                ProobjXPIC = txtXPIC.Text

                Exit Function
            End If

            ' Unlike the TX and RX lookups, this one does not clear txtXPIC before querying; the
            ' box is overwritten once the rows have been read.
            objQy = ProobjDB.CreateQueryDef("")

            Sql = "SELECT" & _
                  " XPIC_factor" & _
                  " FROM SYSTEM"

            ' Same series-to-WHERE mapping as the other two lookups.
            If CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_PLUS Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA+' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_Mx Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA Mx' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO Compact' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                Sql = Sql & " WHERE Series = 'ZENTEVIA NEO HP AMR' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_eZENTEVIA Then
                Sql = Sql & " WHERE Series = 'eZENTEVIA' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_SX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA SX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_EX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA EX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_AX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA AX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_iX Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA iX' AND "
            ElseIf CInt(cmbSeries.SelectedItem.Key) = E_SERIES.E_iZENTEVIA_VR Then
                Sql = Sql & " WHERE Series = 'iZENTEVIA VR' AND "
            End If

            ' Quote doubling as in the TX lookup.
            Sql = Sql & "Freq_Band = '" & Replace(cmbRF.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Bandwidth = '" & Replace(cmbCapacity.Text, "'", "''") & "'" & " AND "
            Sql = Sql & "Modulation = '" & Replace(cmbModulation.Text, "'", "''") & "'"

            objQy.SQL = Sql

            objQy.ReturnsRecords = True

            objRs = objQy.OpenRecordset

            ' If several rows match, the last one wins. If none match, ProobjXPIC stays empty.
            ProobjXPIC = ""
            Do While Not objRs.EOF
                'ココで代入
                ProobjXPIC = objRs.Fields("XPIC_factor").Value
                objRs.MoveNext()

            Loop
            ' Writing Text raises txtXPIC_TextChanged. While IsInitialized is True, that handler
            ' re-validates the looked-up value and assigns ProobjXPIC again.
            txtXPIC.Text = Common.NullChange(ProobjXPIC)
            ' On success the objects are closed after the text box is updated, so a failure in
            ' that assignment is still handled by the Catch blocks, which close them too.
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)


        Catch ex As OriginalException
            ' Errors stop here rather than reaching the caller: the message goes to a system-error
            ' box and is written to the error log under fstrMyClassName, and the function then
            ' returns normally.
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            MsgBox(ex.Message, MsgBoxStyle.Critical, ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "blnRain_Zone_Set", ex.Message, ex)
        Catch ex As Exception
            ' Non-OriginalException failures get the same close, message box and log treatment,
            ' without wrapping.
            Common.ExecuteObjectClosing(objRs)
            Common.ExecuteObjectClosing(objQy)
            MsgBox(ex.Message, MsgBoxStyle.Critical, ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "blnRain_Zone_Set", ex.Message, ex)
        End Try

    End Function

#End Region

End Class
