''' <summary>
''' Lets the user pick microwave paths from a list and writes them to a comma-separated text file:
''' one quoted header row, then one row per selected path. On load, the list is filled from station
''' names in the project database's T_PATH table, each prefixed with a space. An entry for the path
''' open in the main form is added too, prefixed with "*" and built from its path number and two
''' station names. Export asks for a file name, writes the header once, and calls mstrExport_Set for
''' each selected entry; that function reads the main form's controls for the "*" entry and the
''' database row for any other. ProfrmMainForm must be set before the form loads, because both
''' loading and export read the main form's controls.
''' </summary>
Public Class frmDataExport
    Inherits FormBase

    'Class Name
    Private Shared ReadOnly fstrMyClassName As String = "frmDataExport"

    '2008/11/17 ADD 改行判定用フラグ
    Private IsInitialized As Boolean = False

#Region "プロパティ宣言"
    ''' <summary>
    ''' Gives access to the main form. Its path number label and station text boxes decide the list
    ''' contents, and its other controls supply the current path's values. It must be assigned
    ''' before the form is shown, since the Load handler reads it at once.
    ''' </summary>
    Property ProfrmMainForm() As frmMicrowave
        Get
            Return frmMainForm
        End Get
        Set(ByVal Value As frmMicrowave)
            frmMainForm = Value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for ProfrmMainForm; it stays Nothing until the property is set, and every read
    ''' of a main-form control in this class goes through it.
    ''' </summary>
    Private frmMainForm As frmMicrowave
#End Region


    ''' <summary>
    ''' IsInitialized is set only after InitializeComponent has run. This lets the select-all
    ''' handler ignore any CheckStateChanged event raised while the designer code sets up the check
    ''' box.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        '2008/11/17 ADD Start
        'コンポーネント作成終了時に改行判断用フラグを立てる
        Me.IsInitialized = True
        '2008/11/17 ADD End
    End Sub

    ''' <summary>
    ''' Makes every list entry follow the check box. Checked selects all entries, while Unchecked
    ''' and Indeterminate both deselect all of them, because only Checked gives True. The
    ''' IsInitialized guard skips the work during construction.
    ''' </summary>
    Private Sub chkSelectAll_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSelectAll.CheckStateChanged
        '2008/11/17 ADD Start
        'コンポーネント作成終了時のみ実行
        If Me.IsInitialized Then
            '2008/11/17 ADD End
            Dim i As Integer
            ' Runs from 0 to Count − 1; with an empty list the body never runs and the check box
            ' changes nothing.
            For i = 0 To lstPath.Items.Count - 1

                lstPath.SetSelected(i, IIf(chkSelectAll.CheckState = System.Windows.Forms.CheckState.Checked, True, False))
            Next
            '2008/11/17 ADD Start
        End If
        '2008/11/17 ADD End
    End Sub

    ''' <summary>
    ''' Shared handler for both buttons: index 0 runs the export, index 1 closes the form, and any
    ''' other index does nothing. The export walks lstPath in display order. The first selected
    ''' entry triggers the save dialog, opens the output file and builds the header; each selected
    ''' entry then adds one data row. strMsg_Array holds the chosen file name and also marks that
    ''' the file is already open, so the dialog appears only once per export.
    ''' </summary>
    Private Sub cmdButton_Click(ByVal intIndex As Short)
        ' True only between building the header and writing the first data row, so the header line
        ' is written exactly once per file.
        Dim blnPathExportInif As Boolean '「通番」,「Site A」,「Site B」,「Length(km)」,「Latitude(deg)」テキストファイルの項目行出力フラグ
        ' Filled by mstrExport_Set only for the first selected row. It decides whether the
        ' header's Rx threshold column reads (10-3) or (10-6); it starts as False.
        Dim blnRx_3 As Boolean 'Rx_3(10-3 or 10-6)変換フラグ
        ' File number from FreeFile, shared by FileOpen, PrintLine and FileClose; it is valid only
        ' after the first selected entry has opened the file.
        Dim shtTextFile As Short 'テキストファイル番号
        Dim intCnt As Integer 'カウンタ
        Dim strPathExportTitle As String = String.Empty '出力するテキストファイルの項目行
        Dim strBuff As String 'タイトル、データ文字列バッファ
        ' The separator between columns; the header's quoting step also uses it to find where each
        ' name ends.
        Const Comma As String = ","
        ' A single double-quote character, used to wrap every header name so that names with
        ' spaces, brackets or dashes stay one CSV cell.
        Const MyTitle As String = """"
        Dim strMsg_Array As String

        Try
            'ＣＳＶロード
            Select Case intIndex

                Case 0 'データエクスポート
                    ' Empty means no file has been opened yet; after the dialog it holds the full
                    ' output path.
                    strMsg_Array = ""
                    'エクスポート項目行出力フラグを初期化
                    blnPathExportInif = False
                    ' Entries are visited in list order, so rows appear in the file in the same
                    ' order as on screen; unselected entries produce no output.
                    For intCnt = 0 To lstPath.Items.Count - 1
                        If lstPath.GetSelected(intCnt) Then
                            If strMsg_Array = "" Then
                                'FileOpen
                                Dim strDefault As String
                                Dim strPath As String
                                ' Dialog filter in the usual description|pattern form, listing
                                ' only files that end with the export extension.
                                strDefault = "Zentevia File(*" + ZenteviaCommon.ProstrExportFileExtension + ")|*" + ZenteviaCommon.ProstrExportFileExtension
                                ' Initial folder is the project directory under the application
                                ' path. A separator is inserted only when the application path
                                ' does not already end with one; e.g. "app" plus a separator and
                                ' the project directory, or "app\" plus the project directory
                                ' directly.
                                strPath = IIf(Microsoft.VisualBasic.Right(Microsoft.VisualBasic.Compatibility.VB6.GetPath, 1) = ZenteviaCommon.ProstrPathSign, Microsoft.VisualBasic.Compatibility.VB6.GetPath & ZenteviaCommon.ProstrProjectDir, Microsoft.VisualBasic.Compatibility.VB6.GetPath & ZenteviaCommon.ProstrPathSign & ZenteviaCommon.ProstrProjectDir).ToString
                                ' The dialog starts in the project folder and proposes the main
                                ' form's project name as the file name.
                                Dim objCommonDialog As New BrineDorCommonDialog(False)
                                objCommonDialog.ProstrExtensionFilter = strDefault
                                objCommonDialog.ProstrInitialDirectory = strPath
                                objCommonDialog.ProstrInitialFile = frmMainForm.txtProjectName.Text
                                ' The chosen path is kept in the shared ProstrRet property rather
                                ' than a local, and the checks below read it from there.
                                ZenteviaCommon.ProstrRet = objCommonDialog.FileSaveDlg()

                                'キャンセル/"No"が押されたら終了
                                If Common.IsBlank(ZenteviaCommon.ProstrRet) Then
                                    ' Cancelling leaves ProstrRet blank and ends the whole export
                                    ' before any file is created; no message is shown.
                                    Exit Sub
                                End If

                                ' Appends the export extension when the entered name does not end
                                ' with it. A name such as "result" gets the extension added, while
                                ' a name already ending with it is kept unchanged.
                                If Microsoft.VisualBasic.Right(ZenteviaCommon.ProstrRet, Len(ZenteviaCommon.ProstrExportFileExtension)) <> ZenteviaCommon.ProstrExportFileExtension Then
                                    ZenteviaCommon.ProstrRet = ZenteviaCommon.ProstrRet + ZenteviaCommon.ProstrExportFileExtension
                                End If

                                ' From here on strMsg_Array is non-empty, so later selected
                                ' entries skip this block and go straight to writing their rows.
                                strMsg_Array = ZenteviaCommon.ProstrRet

                                ' FreeFile returns the next unused file number. FileOpen in Output
                                ' mode creates the file or empties an existing one, so a file with
                                ' the same name is overwritten.
                                shtTextFile = FreeFile()
                                FileOpen(shtTextFile, strMsg_Array, OpenMode.Output)

                                ' Switches the mouse cursor for the export; the success path and
                                ' both Catch blocks call ChangeMouseCursor(False) to restore it.
                                ChangeMouseCursor(True)

                                'Add 2011/09/01 START
                                strPathExportTitle = "Project Name" & Comma & _
                                                        "SiteA Name" & Comma & _
                                                        "SiteB Name" & Comma & _
                                                        "Series" & Comma & _
                                                        "RF Frequency(Hz)" & Comma & _
                                                        "Bandwidth" & Comma & _
                                                        "Modulation" & Comma & _
                                                        "Operation Mode" & Comma

                                'SiteA
                                strPathExportTitle = strPathExportTitle & _
                                                        "SiteA Latitude" & Comma & _
                                                        "SiteA Longitude" & Comma & _
                                                        "SiteA Elevation(m)" & Comma & _
                                                        "SiteA Main Antenna Height(m)" & Comma & _
                                                        "SiteA SD Antenna Height(m)" & Comma & _
                                                        "SiteA Main Antenna Diameter(m)" & Comma & _
                                                        "SiteA SD Antenna Diameter(m)" & Comma & _
                                                        "SiteA Main Antenna Gain(dbi)" & Comma & _
                                                        "SiteA SD Antenna Gain(dbi)" & Comma & _
                                                        "Cross Pol Option" & Comma & _
                                                        "Cross Pol" & Comma & _
                                                        "IMF" & Comma

                                'SiteB
                                strPathExportTitle = strPathExportTitle & _
                                                        "SiteB Latitude" & Comma & _
                                                        "SiteB Longitude" & Comma & _
                                                        "SiteB Elevation(m)" & Comma & _
                                                        "SiteB Main Antenna Height(m)" & Comma & _
                                                        "SiteB SD Antenna Height(m)" & Comma & _
                                                        "SiteB Main Antenna Diameter(m)" & Comma & _
                                                        "SiteB SD Antenna Diameter(m)" & Comma & _
                                                        "SiteB Main Antenna Gain(dbi)" & Comma & _
                                                        "SiteB SD Antenna Gain(dbi)" & Comma

                                'Length～AVA
                                strPathExportTitle = strPathExportTitle & _
                                                        "Path Length(km)" & Comma & _
                                                        "Latitude(deg)" & Comma & _
                                                        "Geographical condition" & Comma & _
                                                        "Type of terrain" & Comma & _
                                                        "Longitude area" & Comma & _
                                                        "Values of Climatic Variables(%)" & Comma & _
                                                        "Fraction of Path Profile" & Comma & _
                                                        "Rain zone" & Comma & _
                                                        "Rain intensity(mm/h)" & Comma & _
                                                        "Polarization" & Comma & _
                                                        "Tx Power(dbm)" & Comma & _
                                                        "Rx Threshold (10-3)(dbm)" & Comma & _
                                                        "System Gain(db)" & Comma & _
                                                        "Additonal Loss(db)" & Comma & _
                                                        "Free Space Loss(db)" & Comma & _
                                                        "Receive Signal Level(dbm)" & Comma & _
                                                        "Flat Fade Margin(db)" & Comma & _
                                                        "Multipath- ITU(Outage) Worst Month" & Comma & _
                                                        "Multipath- ITU(Outage) Worst Month(sec/month)" & Comma & _
                                                        "Multipath- ITU(Outage) Annual" & Comma & _
                                                        "Multipath- ITU(Outage) Annual(sec/year)" & Comma & _
                                                        "Rainfall- ITU(Outage) Worst Month" & Comma & _
                                                        "Rainfall- ITU(Outage) Worst Month(sec/month)" & Comma & _
                                                        "Rainfall- ITU(Outage) Annual" & Comma & _
                                                        "Rainfall- ITU(Outage) Annual(sec/year)" & Comma & _
                                                        "Total Annual" & Comma & _
                                                        "Total Annual(sec/year)" & Comma & _
                                                        "Annual Availability(%)"
                                'Add 2011/09/01 END

                                strPathExportTitle = MyTitle & Replace(strPathExportTitle, Comma, MyTitle & Comma & MyTitle) & MyTitle

                                ' The header is now one line in which every name is quoted: each
                                ' comma becomes quote-comma-quote, and a quote is added at both
                                ' ends. For example, Project Name,SiteA Name becomes "Project
                                ' Name","SiteA Name". The columns follow the order in which
                                ' mstrExport_Set appends values, so adding or moving a column
                                ' needs the same change here and in both branches of that
                                ' function.
                                blnPathExportInif = True
                                '保存項目のタイトル作成
                            End If

                            ' Only the first selected entry takes this branch. Its row is built
                            ' before the header is printed, so that entry's Rx unit can adjust the
                            ' header first.
                            If blnPathExportInif Then
                                'データエクスポート:ファイル書込項目名（テキストファイルの項目行）を格納
                                strBuff = mstrExport_Set(Microsoft.VisualBasic.Compatibility.VB6.GetItemString(lstPath, intCnt), blnRx_3)
                                ' When the first row's threshold is not in the 10-3 unit, the
                                ' header column "Rx Threshold (10-3)(dbm)" is renamed to (10-6).
                                ' Later rows do not pass the flag, so the header follows the first
                                ' selected row only.
                                If Not blnRx_3 = True Then
                                    strPathExportTitle = Replace(strPathExportTitle, "(10-3)", "(10-6)")
                                End If
                                'テキストファイルの項目行（「通番」,「Site A」,「Site B」,「Length(km)」,「Latitude(deg)」）出力
                                PrintLine(shtTextFile, strPathExportTitle)
                                'データエクスポート:ファイル書込値（テキストファイルのデータ）を取得
                                PrintLine(shtTextFile, strBuff)
                                'テキストファイルの項目行出力フラグをクリア
                                blnPathExportInif = False
                            Else
                                'データエクスポート:ファイル書込値（テキストファイルのデータ）を直接セット
                                PrintLine(shtTextFile, mstrExport_Set(Microsoft.VisualBasic.Compatibility.VB6.GetItemString(lstPath, intCnt)))
                            End If

                        End If
                    Next

                    ' Non-empty only if at least one entry was selected and the file was opened.
                    ' With nothing selected the export ends with no dialog, no file and no
                    ' message.
                    If strMsg_Array <> "" Then
                        'Close
                        FileClose(shtTextFile)

                        ' Restores the cursor and re-enables the form, then shows the INF001
                        ' completion text from the message table under the completion dialog
                        ' title.
                        ChangeMouseCursor(False)
                        Me.Enabled = True
                        Dim strMsg As String = MessageCommon.GetMessageString("INF001")
                        MsgBox(strMsg, MsgBoxStyle.Information, ZenteviaCommon.ProstrDialogTitleCompletion)
                        Exit Sub
                    End If

                    'Add 2011/05/11 START
                Case 1
                    ' Index 1 closes the dialog without writing anything.
                    Me.Close()
                    'Add 2011/05/11 END
            End Select
        Catch ex As OriginalException
            ' Both Catch blocks do the same: restore the cursor, re-enable the form, show the
            ' message under the system-error title, and log it with this class name and
            ' "cmdButton_Click".
            ChangeMouseCursor(False)
            Me.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_Click", ex.Message, ex)
        Catch ex As Exception
            ChangeMouseCursor(False)
            Me.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "cmdButton_Click", ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards the first button's click as index 0, the export.
    ''' </summary>
    Private Sub cmdButton_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButton_0.Click
        Call cmdButton_Click(0)
    End Sub

    ''' <summary>
    ''' Forwards the second button's click as index 1, closing the form.
    ''' </summary>
    Private Sub cmdButton_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdButton_1.Click
        Call cmdButton_Click(1)
    End Sub

    ''' <summary>
    ''' Builds one CSV data row for a list entry. An entry starting with "*" is the path open in the
    ''' main form, so its values come from that form's text boxes, combo boxes and option buttons.
    ''' Any other entry is looked up in T_PATH by its station name. Both branches append columns in
    ''' the header's order and set blnRx_3 to report the Rx threshold unit. On any error the message
    ''' is shown and logged, and String.Empty is returned, which the caller still writes as a line.
    ''' </summary>
    Private Function mstrExport_Set(ByRef strList As String, Optional ByRef blnRx_3 As Boolean = False) As String
        '********************************************************************************
        '機能：データエクスポート:ファイル書込項目名（テキストファイルの項目行）を取得する
        '
        '引数：strList     : [in] リストボックス選択項目
        '引数：blnRx_3     : [in] 戻り値：10-3単位 True 10-6単位 False
        '
        '戻り値：(正常時) データエクスポート:ファイル書込項目名：
        '　　　　(異常時) zero-length
        '機能説明:
        'モデムの項目名は呼び出し元タイトルと被る場合は記載しない
        '（「Frequency Band」,「Modulation」,「Capacity」,「Tx Power」,「Rx Threshold」,「System Gain」,「Added Lose」,「Fade Margin」,
        ' 「Rain zone K」,「Rain intensity(mm/h)」,「Path Length L(km)」,「Climatic Factor C」,「Fading Occurance Factor P0（×10-6)」,
        ' 「Frequency f(MHz)」,「Year Initial」,「Waterside Size」,「Terrain Type」,「Fraction of path at the median level of refractivity tm Dtm(%)」,
        ' 「Obstacle Clearance Angle θ(mrad)」,「Latitude(deg)」,「Longitude Area」,「Values of Climatic Variables horizontal m(%)」,
        ' 「Values of Climatic Variables diagonal 45 m(%)」,「Values of Climatic Variables vertical 90 m(%)」,「Polarization」,「50km by tandem link of two radios in Rx Level in dBm」）
        '********************************************************************************
        Dim objDB As DAO.Database = Nothing
        ' The DAO variables start as Nothing so that the Catch blocks can pass each one to
        ' ExecuteObjectClosing, whether or not it was created before the error.
        Dim qdfData As DAO.QueryDef = Nothing
        Dim rsData As DAO.Recordset = Nothing

        ' qd and rs serve the series-name lookup, which runs against the shared ProobjDB rather
        ' than the objDB opened here.
        Dim qd As DAO.QueryDef = Nothing
        Dim rs As DAO.Recordset = Nothing
        ' Preset so that a failure in either branch returns an empty row instead of a partial one.
        mstrExport_Set = String.Empty
        Dim strMsg_Array As String
        Dim strSQL As String
        Const MyTitle As String = """"

        Try

            'データエクスポート:ファイル書込値（テキストファイルのデータ）を取得
            strMsg_Array = ""

            'Project Name
            strMsg_Array = strMsg_Array & MyTitle & frmMainForm.txtProjectName.Text & MyTitle & ","

            ' The Load handler adds the "*" prefix only to the entry for the main form's current
            ' path; entries for stored paths start with a space instead.
            If Microsoft.VisualBasic.Left(strList, 1) = "*" Then

                With frmMainForm
                    'Stationのコピー
                    'SiteA
                    strMsg_Array = strMsg_Array & MyTitle & .txtStation_0.Text & MyTitle & ","
                    'SiteB
                    strMsg_Array = strMsg_Array & MyTitle & .txtStation_1.Text & MyTitle & ","

                    'Add 2011/09/01 START
                    'Series
                    If Common.IsBlank(ZenteviaCommon.ProstrSeries_Index) Then
                        ' No series is selected, so an empty quoted cell keeps the column count.
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    Else
                        'Series名
                        Dim ItemCmbSeries As Object = .cmbSeries.Items(ZenteviaCommon.ProstrSeries_Index)
                        Dim strSeries_Index As String = .cmbSeries.Text
                        ' The combo items are DictionaryEntry pairs. The Value of the item at the
                        ' stored series index is written, not the combo's visible text.
                        strMsg_Array = strMsg_Array & MyTitle & CType(ItemCmbSeries, DictionaryEntry).Value.ToString & MyTitle & ","
                    End If
                    'Add 2011/09/01 END

                    'RF Frequency
                    strMsg_Array = strMsg_Array & MyTitle & .cmbRF.Text & MyTitle & ","
                    'Bandwidth
                    strMsg_Array = strMsg_Array & MyTitle & .cmbCapacity.Text & MyTitle & ","
                    'Modulation
                    strMsg_Array = strMsg_Array & MyTitle & .cmbModulation.Text & MyTitle & ","
                    'Operation Mode
                    strMsg_Array = strMsg_Array & MyTitle & .cmbMode.Text & MyTitle & ","

                    'SiteA
                    'Latitude
                    'Add 2011/09/01 START
                    Dim strChange_Latitude As String
                    ' Each coordinate is written as one quoted cell with space-separated parts:
                    ' degrees as typed, minutes padded to two digits, seconds with two digits on
                    ' each side of the point, then the hemisphere from the combo. For example,
                    ' degrees 35, minutes 5, seconds 3.5 and N give "35 05 03.50 N".
                    Dim strChange_Longitude As String
                    'Add 2011/09/01 END
                    If .txtLatitude_0.Text <> "" Then
                        'Modified 2011/09/01 START
                        strChange_Latitude = .txtLatitude_0.Text & Space(1)
                        ' Seconds are looked at only when minutes are filled in. CLng and CDbl
                        ' raise an error for non-numeric text, and that error ends in the Catch
                        ' below with an empty row.
                        If .txtLatitude_1.Text <> "" Then
                            'Modified 2011/09/01 START
                            strChange_Latitude = strChange_Latitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(.txtLatitude_1.Text), "##00") & Space(1)
                            'Modified 2011/09/01 END
                            If .txtLatitude_2.Text <> "" Then
                                'Modified 2011/09/01 START
                                strChange_Latitude = strChange_Latitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(.txtLatitude_2.Text), "##00.00") & Space(1)
                                'Modified 2011/09/01 END
                            End If
                        End If
                        'Modified 2011/09/01 START
                        strMsg_Array = strMsg_Array & MyTitle & strChange_Latitude & .cmbLatitude_0.Text & MyTitle & ","
                        'Modified 2011/09/01 END
                    Else
                        ' Empty degrees give an empty quoted cell, whatever the minutes and
                        ' seconds boxes contain.
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If

                    'Longitude
                    If .txtLongitude_0.Text <> "" Then
                        'Modified 2011/09/01 START
                        strChange_Longitude = .txtLongitude_0.Text & Space(1)
                        ' Same layout as the latitude; e.g. 139, 7, 12 and E give "139 07 12.00
                        ' E".
                        If .txtLongitude_1.Text <> "" Then
                            'Modified 2011/09/01 START
                            strChange_Longitude = strChange_Longitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(.txtLongitude_1.Text), "##00") & Space(1)
                            'Modified 2011/09/01 END
                            If .txtLongitude_2.Text <> "" Then
                                'Modified 2011/09/01 START
                                strChange_Longitude = strChange_Longitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(.txtLongitude_2.Text), "##00.00") & Space(1)
                                'Modified 2011/09/01 END

                            End If
                        End If
                        'Modified 2011/09/01 START
                        strMsg_Array = strMsg_Array & MyTitle & strChange_Longitude & .cmbLongitude_0.Text & MyTitle & ","
                        'Modified 2011/09/01 END
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If

                    'Elevation
                    strMsg_Array = strMsg_Array & .txtSiteA_0.Text & ","

                    'ANT-Height
                    strMsg_Array = strMsg_Array & .txtSiteA_1.Text & ","

                    'SD-H
                    strMsg_Array = strMsg_Array & .txtSiteA_2.Text & ","

                    'Main
                    strMsg_Array = strMsg_Array & .cmbSiteA_0.Text & ","

                    'SD
                    strMsg_Array = strMsg_Array & .cmbSiteA_1.Text & ","

                    'Gain
                    strMsg_Array = strMsg_Array & .txtSiteA_3.Text & ","
                    'SD Gain
                    strMsg_Array = strMsg_Array & .txtSiteA_4.Text & ","

                    'Cross Pol Option
                    'Modified 2011/09/01 START
                    If Not .txtCrossPol.Text = "" Then
                        ' The option cell is filled only when a cross-polarisation value is
                        ' entered. The first button maps to "High", the second to "Normal", and
                        ' neither checked gives an empty cell. The stored-path branch writes the
                        ' same labels from CROSS_POL_OPT.
                        If .optCrossPol_0.Checked Then
                            strMsg_Array = strMsg_Array & MyTitle & "High" & MyTitle & ","
                        ElseIf .optCrossPol_1.Checked Then
                            strMsg_Array = strMsg_Array & MyTitle & "Normal" & MyTitle & ","
                        Else
                            strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                        End If
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If
                    'Modified 2011/09/01 START

                    'Cross Pol
                    strMsg_Array = strMsg_Array & .txtCrossPol.Text & ","
                    'Imf
                    strMsg_Array = strMsg_Array & .txtXPIC.Text & ","

                    'SiteB
                    'Latitude
                    'Add 2011/09/01 START
                    Dim strChanged_Latitude As String
                    ' Site B coordinates use the same layout as site A, read from the _3, _4 and
                    ' _5 boxes and the second hemisphere combo.
                    Dim strChanged_Longitude As String
                    'Add 2011/09/01 END
                    If .txtLatitude_3.Text <> "" Then
                        'Modified 2011/09/01 START
                        strChanged_Latitude = .txtLatitude_3.Text & Space(1)
                        If .txtLatitude_4.Text <> "" Then
                            'Modified 2011/09/01 START
                            strChanged_Latitude = strChanged_Latitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(.txtLatitude_4.Text), "##00") & Space(1)
                            'Modified 2011/09/01 END
                            If .txtLatitude_5.Text <> "" Then
                                'Modified 2011/09/01 START
                                strChanged_Latitude = strChanged_Latitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(.txtLatitude_5.Text), "##00.00") & Space(1)
                                'Modified 2011/09/01 END
                            End If
                        End If
                        'Modified 2011/09/01 START
                        strMsg_Array = strMsg_Array & MyTitle & strChanged_Latitude & .cmbLatitude_1.Text & MyTitle & ","
                        'Modified 2011/09/01 END
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If
                    'Longitude
                    If .txtLongitude_3.Text <> "" Then
                        'Modified 2011/09/01 START
                        strChanged_Longitude = .txtLongitude_3.Text & Space(1)
                        If .txtLongitude_4.Text <> "" Then
                            'Modified 2011/09/01 START
                            strChanged_Longitude = strChanged_Longitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(.txtLongitude_4.Text), "##00") & Space(1)
                            'Modified 2011/09/01 END
                            If .txtLongitude_5.Text <> "" Then
                                'Modified 2011/09/01 START
                                strChanged_Longitude = strChanged_Longitude & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(.txtLongitude_5.Text), "##00.00") & Space(1)
                                'Modified 2011/09/01 END
                            End If
                        End If
                        'Modified 2011/09/01 START
                        strMsg_Array = strMsg_Array & MyTitle & strChanged_Longitude & .cmbLongitude_1.Text & MyTitle & ","
                        'Modified 2011/09/01 END
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If

                    'Ant-H Rx
                    strMsg_Array = strMsg_Array & .txtSiteB_0.Text & ","
                    'Ant-H Tx
                    strMsg_Array = strMsg_Array & .txtSiteB_1.Text & ","
                    'SD-H
                    strMsg_Array = strMsg_Array & .txtSiteB_2.Text & ","
                    'Main
                    strMsg_Array = strMsg_Array & .cmbSiteB_0.Text & ","
                    'SD
                    strMsg_Array = strMsg_Array & .cmbSiteB_1.Text & ","
                    'GAIN
                    strMsg_Array = strMsg_Array & .txtSiteB_3.Text & ","
                    'SD GAIN
                    strMsg_Array = strMsg_Array & .txtSiteB_4.Text & ","

                    'Length
                    If .txtLength.Text <> "" Then
                        ' CDbl and Str normalise the typed length. Str always uses a point as
                        ' decimal separator and puts a leading space before non-negative numbers,
                        ' which Trim removes; e.g. "012.50" becomes "12.5".
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtLength.Text))) & ","
                    Else
                        ' An empty length still adds the separator, so the columns after it stay
                        ' aligned with the header.
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Latitude
                    If .optLatitude_0.Checked = True Then
                        ' Each option group becomes one quoted label cell. The first, second and
                        ' third buttons give the labels that the stored-path branch writes for the
                        ' stored values 0, 1 and 2. No checked button gives an empty cell.
                        strMsg_Array = strMsg_Array & MyTitle & "<= 53" & MyTitle & ","
                    ElseIf .optLatitude_1.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "< 53deg - < 60" & MyTitle & ","
                    ElseIf .optLatitude_2.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & ">= 60" & MyTitle & ","
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If

                    'Size
                    If .optSize_0.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Inland Link" & MyTitle & ","
                    ElseIf .optSize_1.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Medium" & MyTitle & ","
                    ElseIf .optSize_2.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Large" & MyTitle & ","
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If

                    'Type
                    If .optType_0.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Plains" & MyTitle & ","
                    ElseIf .optType_1.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Hills" & MyTitle & ","
                    ElseIf .optType_2.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Mountains" & MyTitle & ","
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If
                    'Aria
                    If .optAria_0.Checked = True Then
                        ' Longitude area labels must stay identical to the stored-path branch's
                        ' mapping of 0, 1 and 2, so that both kinds of rows read alike.
                        strMsg_Array = strMsg_Array & MyTitle & "Europe/Africa" & MyTitle & ","
                    ElseIf .optAria_1.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "America" & MyTitle & ","
                    ElseIf .optAria_2.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Other" & MyTitle & ","
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If
                    'Values
                    strMsg_Array = strMsg_Array & .txtValues.Text & ","
                    'Fraction
                    strMsg_Array = strMsg_Array & .txtFraction.Text & ","
                    'Zone
                    strMsg_Array = strMsg_Array & MyTitle & .cmbZone.Text & MyTitle & ","
                    'Intensity
                    strMsg_Array = strMsg_Array & .txtIntensity.Text & ","
                    'Polarization
                    If .optPolarization_0.Checked = True Then
                        ' Vertical for the first button and Horizontal for the second. The
                        ' stored-path branch maps a Polarization value above 0 to Horizontal and
                        ' anything else to Vertical.
                        strMsg_Array = strMsg_Array & MyTitle & "Vertical" & MyTitle & ","
                    ElseIf .optPolarization_1.Checked = True Then
                        strMsg_Array = strMsg_Array & MyTitle & "Horizontal" & MyTitle & ","
                    Else
                        strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End If
                    'Tx Power
                    strMsg_Array = strMsg_Array & .txtTX.Text & ","
                    'Rx_3
                    blnRx_3 = IIf(.optRX_0.Checked, True, False)
                    ' blnRx_3 goes back to the caller through ByRef: True when the first Rx unit
                    ' button is checked, which keeps the header's (10-3) label. The threshold
                    ' value itself is written unchanged.
                    strMsg_Array = strMsg_Array & .txtRX.Text & ","
                    'System Gain
                    strMsg_Array = strMsg_Array & .txtSystemGain.Text & ","
                    'Add. Loss
                    strMsg_Array = strMsg_Array & .txtSpan_Att.Text & ","
                    'Free Splce
                    strMsg_Array = strMsg_Array & .txtFreeSpaceLoss.Text & ","
                    'Receive
                    strMsg_Array = strMsg_Array & .txtSignal_Level.Text & ","
                    'Flat
                    strMsg_Array = strMsg_Array & .txtMargin.Text & ","

                    '2008-12-17 ADD Start
                    '計算結果の項目追加
                    'Outage
                    If .txtOutage_0.Text <> "" Then
                        ' The value comes from the stored probability in ZenteviaCommon, not from
                        ' the text box. The text box only decides whether the column is filled.
                        ' The format gives 25 decimals, so 0.5 becomes "0.5" followed by 24 zeros.
                        strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjOutage_Probability), "###0.0000000000000000000000000") & ","
                    Else
                        ' Empty outage text leaves the cell empty but still adds the separator.
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Sec
                    If .txtSec_0.Text <> "" Then
                        ' Seconds values are normalised through CDbl, Str and Trim, like the path
                        ' length.
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtSec_0.Text))) & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Outage
                    If .txtOutage_1.Text <> "" Then
                        ' Annual multipath outage comes from the stored annual probability, again
                        ' only when the matching text box is filled.
                        strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjAnnual_Probability), "###0.0000000000000000000000000") & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Sec
                    If .txtSec_1.Text <> "" Then
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtSec_1.Text))) & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Outage
                    If .txtOutage_2.Text <> "" Then
                        ' Rain worst-month outage comes from the stored rain worst-month value,
                        ' formatted to 25 decimals.
                        strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjRain_Worst_Month), "###0.0000000000000000000000000") & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Sec
                    If .txtSec_2.Text <> "" Then
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtSec_2.Text))) & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Outage
                    If .txtOutage_3.Text <> "" Then
                        strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjRain_Annual), "###0.0000000000000000000000000") & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Sec
                    If .txtSec_3.Text <> "" Then
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtSec_3.Text))) & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Outage
                    If .txtOutage_4.Text <> "" Then
                        ' Total annual outage is the annual multipath probability alone when no
                        ' rain annual value is stored, and the sum of both otherwise. For example,
                        ' 0.0001 and 0.0002 give 0.0003 followed by 21 zeros in the 25-decimal
                        ' format.
                        If Common.IsBlank(ZenteviaCommon.ProobjRain_Annual) Then
                            strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjAnnual_Probability), "###0.0000000000000000000000000") & ","
                        Else
                            'Modified 2011/09/01 START
                            strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(ZenteviaCommon.ProobjAnnual_Probability) + CDbl(ZenteviaCommon.ProobjRain_Annual), "###0.0000000000000000000000000") & ","
                            'Modified 2011/09/01 END
                        End If
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'Sec
                    If .txtSec_4.Text <> "" Then
                        strMsg_Array = strMsg_Array & Trim(Str(CDbl(.txtSec_4.Text))) & ","
                    Else
                        strMsg_Array = strMsg_Array & ","
                    End If

                    'EXCEL側で%表示の"%"を除き数値化 = A = 1 - 上記%(3)(4) → %表示ﾌｫｰﾏｯﾄを設定(EXCEL側で表示ﾌｫｰﾏｯﾄ設定のため小数8位まで値を設定)
                    If .txtOutage_4.Text <> "" Then
                        ' Availability in percent is (1 − annual multipath − rain annual) × 100
                        ' with eight decimals; e.g. 0.0001 and 0.0002 give 99.97000000. This is
                        ' the last column, so no comma follows it. When the total outage box is
                        ' empty, nothing is appended here.
                        strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(Common.NullToNumber((1 - CDbl(ZenteviaCommon.ProobjAnnual_Probability) - CDbl(ZenteviaCommon.ProobjRain_Annual)) * 100, 0), "###,###,###0.00000000")
                    End If

                    '2008-12-17 ADD END

                End With
                ' Assigned only after the whole row is built; an error part-way leaves the result
                ' at String.Empty.
                mstrExport_Set = strMsg_Array

            Else

                'DBオープン
                objDB = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)

                ' objDB is the project file opened through the shared workspace; it is closed
                ' again at the end of this branch.
                qdfData = objDB.CreateQueryDef()

                ' The PARAMETERS clause passes the station name as a value, so names containing
                ' quotes need no escaping in the SQL text.
                strSQL = "PARAMETERS prmStationName Text; SELECT * FROM T_PATH WHERE Station_Name = prmStationName"

                qdfData.SQL = strSQL
                ' Drops the first character of the list entry, the space added by the Load
                ' handler; e.g. " North" becomes "North".
                qdfData.Parameters("prmStationName").Value = Microsoft.VisualBasic.Right(strList, Len(strList) - 1)

                'データの取得
                rsData = qdfData.OpenRecordset()

                ' Only the current record after opening is read. ToString turns a DBNull field
                ' into an empty string, so missing values become empty cells.
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("StationA")).Value).ToString & MyTitle & ","

                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("StationB")).Value).ToString & MyTitle & ","

                'Add 2011/09/01 START
                qd = ZenteviaCommon.ProobjDB.CreateQueryDef()
                Dim strSQL2 As String = ""
                'SQL文の作成
                strSQL2 = "SELECT * FROM MST_SERIES WHERE SERIES_CD = " & If(IsDBNull((rsData.Fields("Series")).Value), "Null", ((rsData.Fields("Series")).Value).ToString)
                ' The series code is placed directly in the SQL text. When it is DBNull the text
                ' reads SERIES_CD = Null, which matches no row, and the check below then skips
                ' reading the result.
                qd.SQL = strSQL2
                'データの取得
                rs = qd.OpenRecordset()

                ' The series name is written only when the path has a series code; otherwise an
                ' empty quoted cell keeps the column.
                If Not IsDBNull((rsData.Fields("Series")).Value) Then
                    strMsg_Array = strMsg_Array & MyTitle & ((rs.Fields("SERIES_NAME")).Value).ToString & MyTitle & ","
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Freq
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("Freq_Band")).Value).ToString & MyTitle & ","
                'Cap
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("Capacity")).Value).ToString & MyTitle & ","
                'Mod
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("Modulation")).Value).ToString & MyTitle & ","
                'mode
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("Operation_Mode")).Value).ToString & MyTitle & ","
                'Add 2011/09/01 END

                '2008-12-02 ADD Start
                'SiteA
                Dim strChanged_CoordinateSet As String
                'Latitude
                If Not Common.IsBlank(((rsData.Fields("Latitude_Degree_A")).Value)) Then
                    'Modified 2011/09/01 START
                    strChanged_CoordinateSet = Trim(Str(((rsData.Fields("Latitude_Degree_A")).Value))) & Space(1)
                    ' Stored coordinates use the same layout as the form branch. Minutes use "#00"
                    ' and seconds "#00.00", which give the same text as the form's patterns for
                    ' values below 100; e.g. 35, 5 and 3.5 give "35 05 03.50" before the direction
                    ' field.
                    If Not Common.IsBlank(((rsData.Fields("Latitude_A_M")).Value)) Then
                        'Modified 2011/09/01 START
                        strChanged_CoordinateSet = strChanged_CoordinateSet & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(((rsData.Fields("Latitude_A_M")).Value)), "#00") & Space(1)
                        'Modified 2011/09/01 END
                        If Not Common.IsBlank(((rsData.Fields("Latitude_A_S")).Value)) Then
                            'Modified 2011/09/01 START
                            strChanged_CoordinateSet = strChanged_CoordinateSet & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Latitude_A_S")).Value)), "#00.00") & Space(1)
                            'Modified 2011/09/01 END
                        End If
                    End If
                    'Modified 2011/09/01 START
                    strMsg_Array = strMsg_Array & MyTitle & strChanged_CoordinateSet & ((rsData.Fields("Latitude_Direction_A")).Value).ToString & MyTitle & ","
                    'Modified 2011/09/01 END

                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Longitude
                If Not Common.IsBlank(((rsData.Fields("Longitude_Degree_A")).Value)) Then
                    'Modified 2011/09/01 START
                    strChanged_CoordinateSet = Trim(Str(((rsData.Fields("Longitude_Degree_A")).Value))) & Space(1)
                    If Not Common.IsBlank(((rsData.Fields("Longitude_A_M")).Value)) Then
                        'Modified 2011/09/01 START
                        strChanged_CoordinateSet = strChanged_CoordinateSet & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(((rsData.Fields("Longitude_A_M")).Value)), "#00") & Space(1)
                        'Modified 2011/09/01 END
                        If Not Common.IsBlank(((rsData.Fields("Longitude_A_S")).Value)) Then
                            'Modified 2011/09/01 START
                            strChanged_CoordinateSet = strChanged_CoordinateSet & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Longitude_A_S")).Value)), "#00.00") & Space(1)
                            'Modified 2011/09/01 END
                        End If
                    End If

                    'Modified 2011/09/01 START
                    strMsg_Array = strMsg_Array & MyTitle & strChanged_CoordinateSet & ((rsData.Fields("Longitude_Direction_A")).Value).ToString & MyTitle & ","
                    'Modified 2011/09/01 END
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If
                'Elevation
                strMsg_Array = strMsg_Array & ((rsData.Fields("Elevation_A")).Value).ToString & ","
                'Ant-H Rx
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Height_A")).Value).ToString & ","
                'Ant-H Tx
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Height_A")).Value).ToString & ","
                'Main
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Diameter_A")).Value).ToString & ","
                'SD
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Diameter_A")).Value).ToString & ","
                'Gain
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Gain_A")).Value).ToString & ","
                'SD GAIN
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Gain_A")).Value).ToString & ","

                'Cross pol opt
                'Modified 2011/09/01 START
                If Not Common.IsBlank(((rsData.Fields("CROSS_POL_OPT")).Value)) Then
                    ' CROSS_POL_OPT greater than 0 gives "Normal", and 0 or below gives "High".
                    ' The closing quote and comma sit inside both IIf branches, so the cell is
                    ' closed either way.
                    strMsg_Array = strMsg_Array & MyTitle & IIf(CDbl(((rsData.Fields("CROSS_POL_OPT")).Value)) > 0, "Normal" & MyTitle & ",", "High" & MyTitle & ",").ToString
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If
                'Modified 2011/09/01 END

                'Cross pol
                strMsg_Array = strMsg_Array & ((rsData.Fields("CROSS_POL")).Value).ToString & ","
                'Imf
                strMsg_Array = strMsg_Array & ((rsData.Fields("IMF")).Value).ToString & ","

                'SiteB
                Dim strChanged_CoordinateSet_B As String
                'Latitude
                If Not Common.IsBlank(((rsData.Fields("Latitude_Degree_B")).Value)) Then
                    'Modified 2011/09/01 START
                    strChanged_CoordinateSet_B = Trim(Str(((rsData.Fields("Latitude_Degree_B")).Value))) & Space(1)
                    ' Site B coordinates use the _B fields with the same layout as site A.
                    If Not Common.IsBlank(((rsData.Fields("Latitude_B_M")).Value)) Then
                        'Modified 2011/09/01 START
                        strChanged_CoordinateSet_B = strChanged_CoordinateSet_B & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(((rsData.Fields("Latitude_B_M")).Value)), "#00") & Space(1)
                        'Modified 2011/09/01 END
                        If Not Common.IsBlank(((rsData.Fields("Latitude_B_S")).Value)) Then
                            'Modified 2011/09/01 START
                            strChanged_CoordinateSet_B = strChanged_CoordinateSet_B & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Latitude_B_S")).Value)), "#00.00") & Space(1)
                            'Modified 2011/09/01 END
                        End If
                    End If
                    'Modified 2011/09/01 START
                    strMsg_Array = strMsg_Array & MyTitle & strChanged_CoordinateSet_B & ((rsData.Fields("Latitude_Direction_B")).Value).ToString & MyTitle & ","
                    'Modified 2011/09/01 END
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Longitude
                If Not Common.IsBlank(((rsData.Fields("Longitude_Degree_B")).Value)) Then
                    'Modified 2011/09/01 START
                    strChanged_CoordinateSet_B = Trim(Str(((rsData.Fields("Longitude_Degree_B")).Value))) & Space(1)
                    If Not Common.IsBlank(((rsData.Fields("Longitude_B_M")).Value)) Then
                        'Modified 2011/09/01 START
                        strChanged_CoordinateSet_B = strChanged_CoordinateSet_B & Microsoft.VisualBasic.Compatibility.VB6.Format(CLng(((rsData.Fields("Longitude_B_M")).Value)), "#00") & Space(1)
                        'Modified 2011/09/01 END
                        If Not Common.IsBlank(((rsData.Fields("Longitude_B_S")).Value)) Then
                            'Modified 2011/09/01 START
                            strChanged_CoordinateSet_B = strChanged_CoordinateSet_B & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Longitude_B_S")).Value)), "#00.00") & Space(1)
                            'Modified 2011/09/01 END
                        End If
                    End If
                    'Modified 2011/09/01 START
                    strMsg_Array = strMsg_Array & MyTitle & strChanged_CoordinateSet_B & ((rsData.Fields("Longitude_Direction_B")).Value).ToString & MyTitle & ","
                    'Modified 2011/09/01 END
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If
                'Elevation
                strMsg_Array = strMsg_Array & ((rsData.Fields("Elevation_B")).Value).ToString & ","
                'Ant-H Rx
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Height_B")).Value).ToString & ","
                'Ant-H Tx
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Height_B")).Value).ToString & ","
                'Main
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Diameter_B")).Value).ToString & ","
                'SD
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Diameter_B")).Value).ToString & ","
                'Gain
                strMsg_Array = strMsg_Array & ((rsData.Fields("Main_Gain_B")).Value).ToString & ","
                'SD GAIN
                strMsg_Array = strMsg_Array & ((rsData.Fields("SD_Gain_B")).Value).ToString & ","

                'Path Length
                strMsg_Array = strMsg_Array & ((rsData.Fields("Path_Length")).Value).ToString & ","

                ''Latitude
                If Not Common.IsBlank(((rsData.Fields("Latitude_Aria")).Value)) Then
                    ' The stored values 0, 1 and 2 map to the same labels as the form's three
                    ' latitude option buttons, and any other integer gives an empty cell. Text
                    ' that is not an integer makes Integer.Parse throw, and the row ends in the
                    ' Catch.
                    Select Case Integer.Parse((((rsData.Fields("Latitude_Aria")).Value)).ToString)
                        Case 0
                            strMsg_Array = strMsg_Array & MyTitle & "<= 53" & MyTitle & ","
                        Case 1
                            strMsg_Array = strMsg_Array & MyTitle & "< 53deg - < 60" & MyTitle & ","
                        Case 2
                            strMsg_Array = strMsg_Array & MyTitle & ">= 60" & MyTitle & ","
                        Case Else
                            strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End Select
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Water_Size
                If Not Common.IsBlank(((rsData.Fields("Water_Size")).Value)) Then
                    ' Water size codes 0 to 2 map to Inland Link, Medium and Large, as in the form
                    ' branch.
                    Select Case Integer.Parse((((rsData.Fields("Water_Size")).Value)).ToString)
                        Case 0
                            strMsg_Array = strMsg_Array & MyTitle & "Inland Link" & MyTitle & ","
                        Case 1
                            strMsg_Array = strMsg_Array & MyTitle & "Medium" & MyTitle & ","
                        Case 2
                            strMsg_Array = strMsg_Array & MyTitle & "Large" & MyTitle & ","
                        Case Else
                            strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End Select
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Terrain_Type
                If Not Common.IsBlank(((rsData.Fields("Terrain_Type")).Value)) Then
                    ' Terrain codes 0 to 2 map to Plains, Hills and Mountains, as in the form
                    ' branch.
                    Select Case Integer.Parse((((rsData.Fields("Terrain_Type")).Value)).ToString)
                        Case 0
                            strMsg_Array = strMsg_Array & MyTitle & "Plains" & MyTitle & ","
                        Case 1
                            strMsg_Array = strMsg_Array & MyTitle & "Hills" & MyTitle & ","
                        Case 2
                            strMsg_Array = strMsg_Array & MyTitle & "Mountains" & MyTitle & ","
                        Case Else
                            strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End Select
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Longitude_Aria
                If Not Common.IsBlank(((rsData.Fields("Longitude_Aria")).Value)) Then
                    ' Longitude area codes 0 to 2 map to Europe/Africa, America and Other, as in
                    ' the form branch.
                    Select Case Integer.Parse((((rsData.Fields("Longitude_Aria")).Value)).ToString)
                        Case 0
                            strMsg_Array = strMsg_Array & MyTitle & "Europe/Africa" & MyTitle & ","
                        Case 1
                            strMsg_Array = strMsg_Array & MyTitle & "America" & MyTitle & ","
                        Case 2
                            strMsg_Array = strMsg_Array & MyTitle & "Other" & MyTitle & ","
                        Case Else
                            strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                    End Select
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If

                'Values of Climatic
                strMsg_Array = strMsg_Array & ((rsData.Fields("Climatic_variables")).Value).ToString & ","
                'Fraction of Path
                strMsg_Array = strMsg_Array & ((rsData.Fields("file_Fraction")).Value).ToString & ","
                'Rain zone
                strMsg_Array = strMsg_Array & MyTitle & ((rsData.Fields("Rain_Zone")).Value).ToString & MyTitle & ","
                'Rain intensity
                strMsg_Array = strMsg_Array & (((rsData.Fields("Rain_Intensity")).Value).ToString & ",")
                'Polarization
                'Modified 2011/09/01 START
                If Not Common.IsBlank(((rsData.Fields("Polarization")).Value)) Then
                    ' Polarization greater than 0 is written as Horizontal and anything else as
                    ' Vertical, matching the form's second and first option buttons.
                    strMsg_Array = strMsg_Array & MyTitle & IIf(CDbl(((rsData.Fields("Polarization")).Value)) > 0, "Horizontal" & MyTitle & ",", "Vertical" & MyTitle & ",").ToString
                Else
                    strMsg_Array = strMsg_Array & MyTitle & "" & MyTitle & ","
                End If
                'Modified 2011/09/01 END

                'Tx Power
                strMsg_Array = strMsg_Array & ((rsData.Fields("TX_Power")).Value).ToString & ","
                'RX 10-6
                'Modified START 2011/09/01
                If Not Common.IsBlank(((rsData.Fields("UnitSign_RX")).Value)) Then
                    ' UnitSign_RX greater than 0 sets blnRx_3 True, otherwise False. A blank value
                    ' leaves the caller's variable unchanged, which for the first row is its
                    ' initial False, so the header then shows (10-6).
                    blnRx_3 = IIf(CDbl(((rsData.Fields("UnitSign_RX")).Value)) > 0, True, False)
                End If
                'Modified END 2011/09/01
                'RX 10-3
                strMsg_Array = strMsg_Array & ((rsData.Fields("RX_Threshold")).Value).ToString & ","
                'System gain
                strMsg_Array = strMsg_Array & ((rsData.Fields("Sytem_Gain")).Value).ToString & ","
                'Additional Loss
                strMsg_Array = strMsg_Array & ((rsData.Fields("Addtional_Loss")).Value).ToString & ","
                'Free Space Loss
                strMsg_Array = strMsg_Array & ((rsData.Fields("Free_Space_Loss")).Value).ToString & ","
                'Receive Loss
                strMsg_Array = strMsg_Array & ((rsData.Fields("Receive_Signal_Loss")).Value).ToString & ","
                'Flat Fade Margin
                strMsg_Array = strMsg_Array & ((rsData.Fields("Flat_Fade_Margin")).Value).ToString & ","

                '2008-12-17 ADD Start
                '計算結果の項目追加
                'Outage
                If Common.IsBlank((((rsData.Fields("Mult_ITU_Worst_1")).Value))) Then
                    ' A blank stored outage leaves an empty cell; a value is written with 25
                    ' decimals, as in the form branch.
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Mult_ITU_Worst_1")).Value)), "###0.0000000000000000000000000") & ","
                End If

                'Sec
                If Common.IsBlank((((rsData.Fields("Mult_ITU_Worst_2")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    ' Seconds use Str without Trim, so a non-negative value keeps Str's leading
                    ' space inside the cell; e.g. 12.5 is written as " 12.5".
                    strMsg_Array = strMsg_Array & Str(((rsData.Fields("Mult_ITU_Worst_2")).Value)) & ","
                End If

                'Outage
                If Common.IsBlank((((rsData.Fields("Mult_ITU_Annual_1")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Mult_ITU_Annual_1")).Value)), "###0.0000000000000000000000000") & ","
                End If

                'Sec
                If Common.IsBlank((((rsData.Fields("Mult_ITU_Annual_2")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Str(((rsData.Fields("Mult_ITU_Annual_2")).Value)) & ","
                End If

                'Outage
                If Common.IsBlank((((rsData.Fields("Rain_ITU_Worst_1")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Rain_ITU_Worst_1")).Value)), "###0.0000000000000000000000000") & ","
                End If

                'Sec
                If Common.IsBlank((((rsData.Fields("Rain_ITU_Worst_2")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Str(((rsData.Fields("Rain_ITU_Worst_2")).Value)) & ","
                End If

                'Outage
                If Common.IsBlank((((rsData.Fields("Rain_ITU_Annual_1")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("Rain_ITU_Annual_1")).Value)), "###0.0000000000000000000000000") & ","
                End If

                'Sec
                If Common.IsBlank((((rsData.Fields("Rain_ITU_Annual_2")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Str(((rsData.Fields("Rain_ITU_Annual_2")).Value)) & ","
                End If

                'Outage
                If Common.IsBlank((((rsData.Fields("TOTAL_Annual_1")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    ' The stored total annual outage is written as it is, not recomputed from the
                    ' multipath and rain values as the form branch does.
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(CDbl(((rsData.Fields("TOTAL_Annual_1")).Value)), "###0.0000000000000000000000000") & ","
                End If

                'Sec
                If Common.IsBlank((((rsData.Fields("TOTAL_Annual_2")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    strMsg_Array = strMsg_Array & Str(((rsData.Fields("TOTAL_Annual_2")).Value)) & ","
                End If

                'EXCEL側で%表示の"%"を除き数値化 = A = 1 - 上記%(3)(4) → %表示ﾌｫｰﾏｯﾄを設定(EXCEL側で表示ﾌｫｰﾏｯﾄ設定のため小数8位まで値を設定)
                'Modeifed 2011/09/01 START
                If Common.IsBlank((((rsData.Fields("TOTAL_Annual_1")).Value))) Then
                    strMsg_Array = strMsg_Array & ","
                Else
                    ' Availability is (1 − TOTAL_Annual_1) × 100 with eight decimals; e.g. 0.0003
                    ' gives 99.97000000. A blank total instead adds an empty cell with a comma.
                    strMsg_Array = strMsg_Array & Microsoft.VisualBasic.Compatibility.VB6.Format(Common.NullToNumber(CDbl((1 - CDbl((rsData.Fields("TOTAL_Annual_1").Value))) * 100), 0), "###,###,###0.00000000")

                End If
                'Modified 2011/09/01 END


                rsData.Close()

                ' Closed after its recordset and before the database, in the reverse order of
                ' creation.
                qdfData.Close()


                objDB.Close()

                '変数開放
                'レコードセット
                rsData = Nothing
                'クエリ定義
                qdfData = Nothing
                'データベースのクローズ
                objDB = Nothing

                'オブジェクト開放
                Common.ExecuteObjectClosing(rsData)
                Common.ExecuteObjectClosing(qdfData)
                Common.ExecuteObjectClosing(objDB)

                'Add 14/10/2011 START
                rs.Close()
                ' The series recordset and query definition are closed here; ProobjDB, which they
                ' came from, is not closed by this method.
                qd.Close()

                rs = Nothing
                qd = Nothing

                'オブジェクト開放
                Common.ExecuteObjectClosing(rs)
                Common.ExecuteObjectClosing(qd)
                'Add 14/10/2011 END

                mstrExport_Set = strMsg_Array
            End If
        Catch ex As OriginalException
            'レコードセット
            Common.ExecuteObjectClosing(rsData)
            'クエリ定義
            Common.ExecuteObjectClosing(qdfData)
            'データベースのクローズ
            Common.ExecuteObjectClosing(objDB)

            'Add 14/10/2011 START
            'レコードセット
            Common.ExecuteObjectClosing(rs)
            'クエリ定義
            Common.ExecuteObjectClosing(qd)
            'Add 14/10/2011 END
            ChangeMouseCursor(False)
            ' After closing any DAO object created before the error, the handler restores the
            ' cursor and re-enables the form, then shows and logs the error. The function returns
            ' the String.Empty set at its start.
            Me.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "mstrExport_Set", ex.Message, ex)
        Catch ex As Exception
            'レコードセット
            Common.ExecuteObjectClosing(rsData)
            'クエリ定義
            Common.ExecuteObjectClosing(qdfData)
            'データベースのクローズ
            Common.ExecuteObjectClosing(objDB)

            'Add 14/10/2011 START
            'レコードセット
            Common.ExecuteObjectClosing(rs)
            'クエリ定義
            Common.ExecuteObjectClosing(qd)
            'Add 14/10/2011 END
            ChangeMouseCursor(False)
            ' Same handling for any other exception type, logged under "mstrExport_Set".
            Me.Enabled = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "mstrExport_Set", ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Centers the form and fills lstPath. Stored paths come from T_PATH. When the main form shows
    ''' a numeric path number, that path is left out of the query and added again from the main form
    ''' as the "*" entry, and the whole list is sorted. Without a numeric path number, the stored
    ''' paths keep their query order and the "*" entry comes last.
    ''' </summary>
    Private Sub frmDataExport_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim inti As Integer
        Dim lngCount As Integer
        Dim strQuery As String
        ' Starts as an empty array, so UBound returns -1 and the sort and add loops below do
        ' nothing when no entry was collected.
        Dim SortArray() As Object = {}
        Dim swap As Object
        Dim objDB As DAO.Database
        Dim qd As DAO.QueryDef
        Dim rs As DAO.Recordset

        Try
            ' Centers vertically on the primary screen as (screen height − form height) / 2,
            ' computed in twips and converted back to pixels; e.g. 1080 and 480 pixels give a top
            ' of 300.
            Me.Top = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY((Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(Me.Height)) / 2)) 'Modify 2011/05/25
            ' Same centering horizontally; e.g. a 1920-pixel screen and a 600-pixel form give a
            ' left of 660.
            Me.Left = CInt(Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX((Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsX(Me.Width)) / 2)) 'Modify 2011/05/25

            ' With no project file the database is not touched, and the list holds at most the
            ' current path's entry.
            If ZenteviaCommon.ProstrProjectFile <> "" Then
                '--------------------------------------------------
                'DBオープン
                objDB = ZenteviaCommon.ProobjWS.OpenDatabase(ZenteviaCommon.ProstrProjectFile)

                qd = objDB.CreateQueryDef

                If IsNumeric(frmMainForm.lblPathNo.Text) Then
                    ' The current path's row is left out because its entry is built from the main
                    ' form's controls instead; e.g. path number 5 gives WHERE Path_No <> 5.
                    strQuery = "SELECT Station_Name FROM T_PATH WHERE Path_No <> " & CInt(frmMainForm.lblPathNo.Text)
                Else
                    strQuery = "SELECT Station_Name FROM T_PATH"
                End If

                qd.SQL = strQuery
                ' Marks the query as row-returning before OpenRecordset is called.
                qd.ReturnsRecords = True
                rs = qd.OpenRecordset

                ' Clears any earlier items before refilling, so entries are not listed twice.
                lstPath.Items.Clear()

                If IsNumeric(frmMainForm.lblPathNo.Text) Then
                    Do While Not rs.EOF
                        ' Grows the array by one element per record and keeps the earlier ones.
                        ' Each name gets a leading space, the marker that mstrExport_Set strips
                        ' off.
                        ReDim Preserve SortArray(lngCount)
                        SortArray(lngCount) = Space(1) + (rs.Fields("Station_Name")).Value.ToString()
                        rs.MoveNext()
                        lngCount = lngCount + 1
                    Loop
                Else
                    Do While Not rs.EOF
                        ' Without a numeric path number, the stored paths go straight into the
                        ' list in query order.
                        lstPath.Items.Add(Space(1) + (rs.Fields("Station_Name")).Value.ToString())
                        rs.MoveNext()
                    Loop

                End If


                ' Closes the recordset, the query definition and the database opened above, in
                ' that order.
                rs.Close()
                qd.Close()

                objDB.Close()
            End If


            ' The same numeric check chose the query above, so the current path appears once: left
            ' out of the stored rows and added here as the "*" entry.
            If IsNumeric(frmMainForm.lblPathNo.Text) Then
                ' The "*" entry is added only when both station names are filled in; otherwise
                ' only the stored paths are listed.
                If frmMainForm.txtStation_0.Text <> "" And frmMainForm.txtStation_1.Text <> "" Then

                    ReDim Preserve SortArray(lngCount)

                    ' The "*" entry is the path number right-aligned in four characters, two
                    ' spaces, station A padded or cut to 20 characters, " - ", then station B
                    ' likewise: 50 characters in all. For path 7 with stations East and West it
                    ' starts "*   7  East", followed by padding, " - " and West.
                    SortArray(lngCount) = "" + "*" + Microsoft.VisualBasic.Right(Space(4) + Trim(Str(CInt(frmMainForm.lblPathNo.Text))), 4) + Space(2) + Microsoft.VisualBasic.Left(frmMainForm.txtStation_0.Text + Space(20), 20) + Space(1) + "-" + Space(1) + Microsoft.VisualBasic.Left(frmMainForm.txtStation_1.Text + Space(20), 20)
                End If

                ' Exchange sort in ascending order: each position is compared with every later one
                ' and swapped when its key is larger; e.g. keys 12, 3, 7 end as 3, 7, 12. The key
                ' is characters 2 to 5, trimmed and converted with CShort. For the "*" entry that
                ' is its padded path number; for stored entries it is the first four characters of
                ' Station_Name, which must convert to a number.
                For i As Integer = 0 To UBound(SortArray) - 1
                    For inti = i + 1 To UBound(SortArray)
                        If (CShort(Trim(Mid(SortArray(i).ToString, 2, 4))) > CShort(Trim(Mid(SortArray(inti).ToString, 2, 4)))) Then
                            swap = SortArray(i)
                            SortArray(i) = SortArray(inti)
                            SortArray(inti) = swap
                        End If
                    Next
                Next

                ' lngCount is reused as the index for adding the sorted entries in order.
                For lngCount = 0 To UBound(SortArray)
                    lstPath.Items.Add(SortArray(lngCount))
                Next
            Else
                If Not frmMainForm.txtStation_0.Text = "" And Not frmMainForm.txtStation_1.Text = "" Then
                    ' Same layout as the sorted case, except the label text is used as shown,
                    ' right-aligned in four characters, without numeric conversion; e.g. an empty
                    ' label gives four spaces after the "*".
                    lstPath.Items.Add("" + "*" + Microsoft.VisualBasic.Right(Space(4) + (frmMainForm.lblPathNo.Text), 4) + Space(2) + Microsoft.VisualBasic.Left(frmMainForm.txtStation_0.Text + Space(20), 20) + Space(1) + "-" + Space(1) + Microsoft.VisualBasic.Left(frmMainForm.txtStation_1.Text + Space(20), 20))
                End If
            End If
            ' Restores the normal cursor once the list is filled.
            ChangeMouseCursor(False)
        Catch ex As OriginalException
            ChangeMouseCursor(False)
            ' Both Catch blocks restore the cursor, show the message under the system-error title
            ' and write it to the error log. The list keeps whatever was added before the error.
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "mstrExport_Set", ex.Message, ex)
        Catch ex As Exception
            ChangeMouseCursor(False)
            MsgBox(ex.Message, MsgBoxStyle.Critical, ZenteviaCommon.ProstrDialogTitleSystemError)
            LogCommon.WriteErrLog(fstrMyClassName, "mstrExport_Set", ex.Message, ex)
        End Try
    End Sub

End Class
