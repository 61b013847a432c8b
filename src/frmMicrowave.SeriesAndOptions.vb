' Handles events that keep the microwave form's dependent controls in step. A change of path
' number turns two command buttons on or off, based on a count of lower-numbered paths in T_PATH
' or on whether cmbPath has items. The two cross-polarization options copy a high or normal XPD
' value into txtCrossPol and the shared ProobjCross_Pol, derive ProobjXPDo from it, then set
' lblFlag to "T" and call lblFlag_Change. The month options record the chosen option in
' FrameMonth.Tag. A series change queries the SYSTEM table again for the band, bandwidth and
' modulation lists, rebinds the three combos while keeping earlier choices that still exist,
' reruns four setters and then checks a cross-polarization option, which in turn fires that
' option's handler. Every handler except lblPathNo_Change does its work only while IsInitialized
' is True.
Option Strict Off
Option Explicit On

Partial Public Class frmMicrowave
    Inherits FormBase

#Region "　フィールド　"

    '--- 2004/7/13 追加 ---
    ' 前回選択されたシリーズインデックス

    ' 前回選択されたRFインデックス

    ' 前回選択された容量インデックス

    ' 前回選択された極性モードインデックス

    ' 画面の初期化中かどうかを表すフラグ
    '----------------------

    'クラス名

    '--- フィールド終わり ---

#End Region

#Region "　メソッド　"

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub lblPathNo_Change()

        ' For Zentevia2003
        If IsNumeric(lblPathNo.Text) Then

            ' A numeric path number enables cmdButton_6 at once. Whether cmdButton_4 is enabled
            ' then depends on whether any saved path has a smaller number.
            cmdButton_6.Enabled = True

            Dim strSQL As String
            Dim db As DAO.Database
            Dim query As DAO.QueryDef
            Dim rs As DAO.Recordset

            ' A Database is opened from ProstrProjectFile for this count alone and closed at the
            ' end of the branch. It is separate from the shared ProobjDB that the series handler
            ' uses.
            db = ProobjWS.OpenDatabase(ProstrProjectFile)
            query = db.CreateQueryDef("")

            ' Counts the rows whose Path_No is below the shown number, which goes into the SQL as
            ' an integer through CInt. For example, with saved paths 1, 3 and 5 and a label of 5,
            ' the count is 2 and cmdButton_4 is enabled. A label of 1 gives 0 and disables it.
            strSQL = "SELECT COUNT(Path_No) FROM T_PATH " & _
                     "WHERE Path_No < " & CInt(lblPathNo.Text)
            query.SQL = strSQL

            rs = query.OpenRecordset()

            If CInt(rs.Fields(0).Value) > 0 Then
                cmdButton_4.Enabled = True
            Else
                cmdButton_4.Enabled = False
            End If

            ' The recordset, query and database are closed in the reverse order of opening.
            rs.Close()
            query.Close()
            db.Close()

        Else

            ' Without a numeric path number, cmdButton_6 is disabled. cmdButton_4 then follows
            ' only whether cmbPath has any items, and no database is touched.
            cmdButton_6.Enabled = False

            If cmbPath.Items.Count > 0 Then
                cmdButton_4.Enabled = True
            Else
                cmdButton_4.Enabled = False
            End If

        End If

    End Sub

    '---[for PsolinkV6]---

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub optCrossPol_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCrossPol_0.CheckedChanged

        ' These handlers act only while IsInitialized is True. When it is False, a change of
        ' option is ignored here.
        If IsInitialized = True Then

            ' The high XPD value is shown in txtCrossPol and also becomes the shared
            ' ProobjCross_Pol that the steps below read.
            Me.txtCrossPol.Text = ProobjHigh_XPD

            ProobjCross_Pol = ProobjHigh_XPD

            ' When ProobjCross_Pol is not blank, ProobjXPDo is derived from it. Values above 35
            ' give 40, and any other value adds 5, so 30 gives 35, 35 gives 40 and 38 gives 40;
            ' the result never goes above 40. When it is blank, ProobjXPDo keeps its earlier
            ' value.
            If Common.IsBlank(ProobjCross_Pol) = False Then

                If ProobjCross_Pol > 35 Then
                    ProobjXPDo = 40
                ElseIf ProobjCross_Pol <= 35 Then
                    ProobjXPDo = ProobjCross_Pol + 5
                End If

            End If

            ' lblFlag is set before lblFlag_Change is called directly, so that handler sees "T".
            ' The call happens even when ProobjCross_Pol was blank.
            Me.lblFlag.Text = "T"
            Me.lblFlag_Change()

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub optCrossPol_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optCrossPol_1.CheckedChanged

        If IsInitialized = True Then

            ' Mirrors the high-XPD handler but takes ProobjNomal_XPD. The series handler checks
            ' this option whenever it forces the normal value.
            Me.txtCrossPol.Text = ProobjNomal_XPD

            ProobjCross_Pol = ProobjNomal_XPD

            If Common.IsBlank(ProobjCross_Pol) = False Then

                ' Same cap as the high-XPD handler: 20 gives 25, and 36 gives 40.
                If ProobjCross_Pol > 35 Then
                    ProobjXPDo = 40
                ElseIf ProobjCross_Pol <= 35 Then
                    ProobjXPDo = ProobjCross_Pol + 5
                End If

            End If

            Me.lblFlag.Text = "T"
            Me.lblFlag_Change()

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub OptionMonth_0_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionMonth_0.CheckedChanged

        ' FrameMonth.Tag holds the number of the chosen month option, from 0 to 3. It is updated
        ' only while IsInitialized is True.
        If IsInitialized = True Then

            Me.FrameMonth.Tag = 0

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub OptionMonth_1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionMonth_1.CheckedChanged

        If IsInitialized = True Then

            Me.FrameMonth.Tag = 1

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub OptionMonth_2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionMonth_2.CheckedChanged

        If IsInitialized = True Then

            Me.FrameMonth.Tag = 2

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    Private Sub OptionMonth_3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionMonth_3.CheckedChanged

        If IsInitialized = True Then

            Me.FrameMonth.Tag = 3

        End If

    End Sub

    '==========================================================================
    '   機能    : イベントプロシージャ
    '==========================================================================

    '--- 2004/7/13 修正 ---
    Private Sub cmbSeries_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbSeries.SelectedIndexChanged

        ' The whole rebuild runs only after initialization. Filling the combos during setup
        ' therefore neither queries the database again nor moves the cross-polarization options.
        If IsInitialized = True Then

            '選択されたシリーズのインデックス
            Dim intCurrentCmbSeriesIndex As Integer = Me.cmbSeries.SelectedIndex
            Dim IntState As Short
            Dim intKey As Integer

            'パス(スポット)のレコードセット
            Dim rstPath As DAO.Recordset = Nothing
            ' All six DAO objects start as Nothing, so each has a defined value whichever step
            ' fails before the catch blocks pass them on.
            Dim rst2 As DAO.Recordset = Nothing
            Dim rst3 As DAO.Recordset = Nothing
            Dim qry As DAO.QueryDef = Nothing
            Dim qry2 As DAO.QueryDef = Nothing
            Dim qry3 As DAO.QueryDef = Nothing
            ' strData holds the text of the previous RF, modulation and capacity choices, in that
            ' order, so they can be looked up again after the lists are rebound.
            Dim strData(2) As String
            Dim blnHit As Boolean
            Dim strCmbRF As String, strCmbCapacity As String, strCmbModulation As String

            Try
                ' 選択されたシリーズが[空白]選択なら、全ての値をクリア。
                '  支線情報
                If intCurrentCmbSeriesIndex = -1 Then
                    ' With no series chosen, the handler clears all three dependent combos and
                    ' sets the four remembered indices to -1. No query runs, and Exit Sub also
                    ' skips the setters, lblFlag and the cross-polarization options.
                    Me.cmbRF.SelectedIndex = -1
                    Me.cmbRF.DataSource = Nothing

                    Me.cmbModulation.SelectedIndex = -1
                    Me.cmbModulation.DataSource = Nothing

                    Me.cmbCapacity.SelectedIndex = -1
                    Me.cmbCapacity.DataSource = Nothing

                    fintCmbSeriesIndex = -1
                    fintCmbRF = -1
                    fintCmbCapacity = -1
                    fintCmbModulation = -1
                    Exit Sub
                End If
                ' The item's Key() value, not its position in the list, chooses the series filter
                ' below.
                intKey = Me.cmbSeries.SelectedItem.Key()

                '　シリーズが存在すれば値を設定する。
                fintCmbSeriesIndex = Me.cmbSeries.SelectedIndex
                ' These three indices are read before the lists are rebuilt, so they hold the RF,
                ' capacity and modulation positions from the previous series. The series index, by
                ' contrast, is the new one.
                fintCmbRF = Me.cmbRF.SelectedIndex
                fintCmbCapacity = Me.cmbCapacity.SelectedIndex
                fintCmbModulation = Me.cmbModulation.SelectedIndex

                'グローバル変数にシリーズインデックスを保存
                ProstrSeries_Index = CStr(intCurrentCmbSeriesIndex)
                ' All three queries run on the shared ProobjDB connection, which this handler does
                ' not close.
                qry = ProobjDB.CreateQueryDef("")
                qry2 = ProobjDB.CreateQueryDef("")
                qry3 = ProobjDB.CreateQueryDef("")

                '---[for ZenteviaV6]x003 s --- 2006/06/30 ---
                Dim strSQLx003 As String
                Dim strSQLx004 As String
                Dim strSQLx005 As String

                strSQLx003 = ""
                strSQLx004 = ""
                strSQLx005 = ""
                ' Each query groups its column so every value appears once and keeps the smallest
                ' sort key or keys of its rows. The outer select then orders by those keys,
                ' descending; for bands, key2 breaks ties in key1.
                strSQLx003 = strSQLx003 & "SELECT Freq_Band FROM ( "
                strSQLx004 = strSQLx004 & "SELECT BandWidth FROM ( "
                strSQLx005 = strSQLx005 & "SELECT Modulation FROM ( "
                strSQLx003 = strSQLx003 & "SELECT Freq_Band, min(Freq_Sort1) as key1,min(Freq_Sort2) as key2 FROM SYSTEM"
                strSQLx004 = strSQLx004 & "SELECT BandWidth,min(BandWidth_Sort) as key1 FROM SYSTEM"
                strSQLx005 = strSQLx005 & "SELECT Modulation,min(Modulation_Sort) as key1 FROM SYSTEM"

                ' The series key picks the WHERE value. A key that matches none of the branches
                ' adds no filter, so the lists then draw on every row of SYSTEM.
                If intKey = E_SERIES.E_ZENTEVIA Then
                    '   「ZENTEVIA」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_PLUS Then
                    '   「ZENTEVIA+」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA+'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA+'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA+'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_Mx Then
                    '   「ZENTEVIA Mx」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA Mx'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA Mx'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA Mx'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_NEO Then
                    '   「ZENTEVIA NEO」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA NEO'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA NEO'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA NEO'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_NEO_COMPACT Then
                    '   「ZENTEVIA NEO Compact」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA NEO Compact'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA NEO Compact'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA NEO Compact'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_NEO_HP Then
                    '   「ZENTEVIA NEO HP」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA NEO HP'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA NEO HP'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA NEO HP'"
                ElseIf intKey = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                    '   「ZENTEVIA NEO HP AMR」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'ZENTEVIA NEO HP AMR'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'ZENTEVIA NEO HP AMR'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'ZENTEVIA NEO HP AMR'"
                ElseIf intKey = E_SERIES.E_iZENTEVIA Then
                    '   「iZENTEVIA」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA'"
                ElseIf intKey = E_SERIES.E_eZENTEVIA Then
                    '   「eZENTEVIA」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'eZENTEVIA'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'eZENTEVIA'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'eZENTEVIA'"
                ElseIf intKey = E_SERIES.E_iZENTEVIA_SX Then
                    '   「iZENTEVIA SX」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA SX'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA SX'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA SX'"
                ElseIf intKey = E_SERIES.E_iZENTEVIA_EX Then
                    '   「iZENTEVIA EX」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA EX'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA EX'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA EX'"
                ElseIf intKey = E_SERIES.E_iZENTEVIA_AX Then
                    '   「iZENTEVIA AX」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA AX'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA AX'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA AX'"

                ElseIf intKey = E_SERIES.E_iZENTEVIA_iX Then
                    '   「iZENTEVIA iX」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA iX'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA iX'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA iX'"
                ElseIf intKey = E_SERIES.E_iZENTEVIA_VR Then
                    '   「iZENTEVIA VR」の時
                    strSQLx003 = strSQLx003 & " WHERE Series = 'iZENTEVIA VR'"
                    strSQLx004 = strSQLx004 & " WHERE Series = 'iZENTEVIA VR'"
                    strSQLx005 = strSQLx005 & " WHERE Series = 'iZENTEVIA VR'"
                End If

                strSQLx003 = strSQLx003 & " GROUP BY Freq_Band ) A "
                strSQLx004 = strSQLx004 & " GROUP BY BandWidth ) A "
                strSQLx005 = strSQLx005 & " GROUP BY Modulation ) A "

                strSQLx003 = strSQLx003 & " ORDER BY key1 desc,key2 desc"
                strSQLx004 = strSQLx004 & " ORDER BY key1 desc"
                strSQLx005 = strSQLx005 & " ORDER BY key1 desc"

                qry.SQL = strSQLx003
                qry2.SQL = strSQLx004
                qry3.SQL = strSQLx005
                '---[for ZenteviaV6]x003 e --- 2006/06/30 ---

                rstPath = qry.OpenRecordset()
                ' All three recordsets are opened before any combo is changed, so a query failure
                ' leaves the old lists bound.
                rst2 = qry2.OpenRecordset()
                rst3 = qry3.OpenRecordset()

                ' 現在のRFインデックス、容量インデックス、偏波モードインデックスを振っておき
                ' cmbSeries変更後の適当な内容のコンボボックスから、
                ' 現在選択されているRF、容量、偏波モードを探し出す

                strData(0) = CStr(Me.cmbRF.SelectedItem)
                ' With its text already saved in strData(0), cmbRF is deselected and unbound so
                ' that a fresh list can be bound below.
                Me.cmbRF.SelectedIndex = -1
                Me.cmbRF.DataSource = Nothing
                Dim alCombo1 As Collections.IList

                alCombo1 = New ArrayList()
                alCombo1.Clear()

                strData(1) = CStr(Me.cmbModulation.SelectedItem)
                Me.cmbModulation.SelectedIndex = -1
                Me.cmbModulation.DataSource = Nothing
                Dim alCombo3 As Collections.IList

                alCombo3 = New ArrayList()
                alCombo3.Clear()

                '各々を解析して配列に記録

                '--- RFコンボ取得 ---
                While Not rstPath.EOF
                    ' Inserting each row at index 0 reverses the descending query order, so the
                    ' combo lists values by ascending sort key. For example, bands read with keys
                    ' 3, 2, 1 end up as 1, 2, 3.
                    alCombo1.Insert(0, rstPath.Fields("Freq_Band").Value)
                    rstPath.MoveNext()
                End While

                '--- 極性モードコンボ取得 ---
                While Not rst3.EOF
                    ' The same reversal puts the modulation values in ascending sort-key order.
                    alCombo3.Insert(0, rst3.Fields("Modulation").Value)
                    rst3.MoveNext()
                End While

                '---コンボセット----
                Me.cmbRF.DataSource = alCombo1
                ' RF and modulation are rebound before the bandwidth rows are read for the
                ' capacity combo.
                Me.cmbModulation.DataSource = alCombo3

                '--- 容量コンボ取得 ---
                strData(2) = CStr(Me.cmbCapacity.SelectedItem)
                ' The capacity text is saved only now, after RF and modulation have been rebound.
                ' The combo is then cleared and refilled the same way from the bandwidth rows.
                Me.cmbCapacity.SelectedIndex = -1
                Me.cmbCapacity.DataSource = Nothing
                Dim alCombo2 As Collections.IList

                alCombo2 = New ArrayList()
                alCombo2.Clear()

                While Not rst2.EOF
                    ' Bandwidth values also end up in ascending sort-key order.
                    alCombo2.Insert(0, rst2.Fields("BandWidth").Value)
                    rst2.MoveNext()
                End While

                Me.cmbCapacity.DataSource = alCombo2

                'データソースに記録されている文字列を検索し
                'あればそれを、なければ空白文字を設定する
                blnHit = False
                ' Each saved text is compared with the new items through ToString(), and the first
                ' equal item is selected. If the previous band now sits at position 2,
                ' SelectedIndex becomes 2.
                For IntState = 0 To Me.cmbRF.Items.Count - 1
                    strCmbRF = Me.cmbRF.Items.Item(IntState).ToString()
                    If strData(0) = strCmbRF Then
                        Me.cmbRF.SelectedIndex = IntState
                        blnHit = True
                        Exit For
                    End If
                Next
                ' When no item matches, the combo stays unselected and the saved text is blanked.
                ' The modulation and capacity loops below follow the same rule.
                If (blnHit = False) Then
                    Me.cmbRF.SelectedIndex = -1
                    strData(0) = ""
                End If
                blnHit = False

                '極性モード
                For IntState = 0 To Me.cmbModulation.Items.Count - 1
                    strCmbModulation = Me.cmbModulation.Items.Item(IntState).ToString()
                    If strData(1) = strCmbModulation Then
                        Me.cmbModulation.SelectedIndex = IntState
                        blnHit = True
                        Exit For
                    End If
                Next
                If (blnHit = False) Then
                    Me.cmbModulation.SelectedIndex = -1
                    strData(1) = ""
                End If
                blnHit = False

                '公称容量
                For IntState = 0 To Me.cmbCapacity.Items.Count - 1
                    strCmbCapacity = Me.cmbCapacity.Items.Item(IntState).ToString()
                    If strData(2) = strCmbCapacity Then
                        Me.cmbCapacity.SelectedIndex = IntState
                        blnHit = True
                        Exit For
                    End If
                Next
                ' If the previous capacity is not in the new series' list, cmbCapacity stays
                ' empty. The CCDP test below then fails, so the series that apply that test fall
                ' back to option 1.
                If (blnHit = False) Then
                    Me.cmbCapacity.SelectedIndex = -1
                    strData(2) = ""
                End If
                blnHit = False

                ' The recordsets and queries are released before the setters run; ProobjDB itself
                ' stays open.
                Common.ExecuteObjectClosing(rstPath)
                Common.ExecuteObjectClosing(qry)
                Common.ExecuteObjectClosing(rst2)
                Common.ExecuteObjectClosing(qry2)
                Common.ExecuteObjectClosing(rst3)
                Common.ExecuteObjectClosing(qry3)

                ' The four setters are called only after all three combos hold their final
                ' choices, whether restored or cleared.
                blnDiameter_Set()
                blnTX_Power_Set()
                blnRX_Threshold_Set()
                blnXPIC_factor_Set()

                ' lblFlag is set and lblFlag_Change is called once for the whole rebuild. A
                ' cross-polarization handler fired below may call it again.
                Me.lblFlag.Text = "T"
                Me.lblFlag_Change()

                '---[for ZenteviaV6]---

                '--- Use CrossPolarization ---
                If Me.cmbSeries.SelectedIndex <> -1 Then

                    ' For this key, and likewise for the last key tested, option 0 is disabled and
                    ' option 1 checked. Checking raises optCrossPol_1_CheckedChanged only if
                    ' option 1 was not already checked; that handler then loads the normal XPD.
                    If CInt(Me.cmbSeries.SelectedItem.Key()) = E_SERIES.E_ZENTEVIA Then
                        ' ／ZENTEVIA

                        Me.optCrossPol_0.Enabled = False
                        Me.optCrossPol_1.Checked = True

                    ElseIf CInt(Me.cmbSeries.SelectedItem.Key()) = E_SERIES.E_ZENTEVIA_NEO_HP_AMR Then
                        ' ／ZENTEVIA NEO HP AMR

                        If Me.cmbCapacity.Text = "7MHz CCDP" Or Me.cmbCapacity.Text = "14MHz CCDP" Or Me.cmbCapacity.Text = "28MHz CCDP" Or _
                           Me.cmbCapacity.Text = "40MHz CCDP" Or Me.cmbCapacity.Text = "56MHz CCDP" Then

                            ' A capacity text that is one of the five CCDP bandwidths (7, 14, 28,
                            ' 40 or 56 MHz) enables and checks option 0, which loads the high XPD.
                            ' Any other capacity, including an empty one, disables option 0 and
                            ' checks option 1.
                            Me.optCrossPol_0.Enabled = True
                            Me.optCrossPol_0.Checked = True

                        Else

                            Me.optCrossPol_0.Enabled = False
                            Me.optCrossPol_1.Checked = True

                        End If

                    ElseIf CInt(Me.cmbSeries.SelectedItem.Key()) = E_SERIES.E_iZENTEVIA Then
                        ' ／iZENTEVIA

                        If Me.cmbCapacity.Text = "7MHz CCDP" Or Me.cmbCapacity.Text = "14MHz CCDP" Or Me.cmbCapacity.Text = "28MHz CCDP" Or _
                           Me.cmbCapacity.Text = "40MHz CCDP" Or Me.cmbCapacity.Text = "56MHz CCDP" Then

                            ' Same CCDP rule as the branch above, applied to this series key.
                            Me.optCrossPol_0.Enabled = True
                            Me.optCrossPol_0.Checked = True

                        Else

                            Me.optCrossPol_0.Enabled = False
                            Me.optCrossPol_1.Checked = True

                        End If

                    ElseIf CInt(Me.cmbSeries.SelectedItem.Key()) = E_SERIES.E_eZENTEVIA Then
                        ' ／eZENTEVIA Ver1.1

                        Me.optCrossPol_0.Enabled = False
                        Me.optCrossPol_1.Checked = True

                    End If
                End If

            Catch ex As OriginalException

                ' Both catch blocks close the same six objects and log through
                ' LogCommon.WriteErrLog under the handler's name. The exception is not rethrown,
                ' so the combos keep whatever state they had reached.
                Common.ExecuteObjectClosing(rstPath)
                Common.ExecuteObjectClosing(qry)
                Common.ExecuteObjectClosing(rst2)
                Common.ExecuteObjectClosing(qry2)
                Common.ExecuteObjectClosing(rst3)
                Common.ExecuteObjectClosing(qry3)

                Call LogCommon.WriteErrLog(fstrMyClassName, "cmbSeries_SelectedIndexChanged", ex.Message, ex)

            Catch ex As Exception

                ' Any other exception is handled the same way.
                Common.ExecuteObjectClosing(rstPath)
                Common.ExecuteObjectClosing(qry)
                Common.ExecuteObjectClosing(rst2)
                Common.ExecuteObjectClosing(qry2)
                Common.ExecuteObjectClosing(rst3)
                Common.ExecuteObjectClosing(qry3)

                Call LogCommon.WriteErrLog(fstrMyClassName, "cmbSeries_SelectedIndexChanged", ex.Message, ex)

            End Try
        End If

    End Sub
    '--- End ---

    '--- フォーム終わり ---

#End Region

End Class
