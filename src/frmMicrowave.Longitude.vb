' Handles the link mode selector, the switch between entering coordinates and typing a path length
' directly, and the longitude fields for sites A and B. Each handler does its work only while
' IsInitialized is True, and sets lblFlag to "T" before calling lblFlag_Change. Any edit in one of
' the six longitude boxes runs txtLongitude_TextChanged, which checks the degree, minute and
' second fields with pintInput_Check and, when they pass, builds ProstrLongitude_A and
' ProstrLongitude_B as combo text followed by D:M:S. Leaving a longitude box, or changing a
' longitude combo, reformats the values and recomputes txtLength with pdblPath_Length once all
' four coordinate strings are set. The optAria buttons follow pintLogitude_Aria applied to
' ProstrLongitude_A.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Public Class frmMicrowave
	Inherits FormBase


	'　=========================================================================================
	'   $01(S) ADD START 2011/08/08
	'　　機能：モードの選択イベント
	'      　    cmbModeコンボボックスの選択イベントフック
	'　　引数：eventSender As System.Object
	'          　eventArgs As System.EventArgs
	'　　戻値：なし
	'  　=========================================================================================
	Private Sub cmbMode_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmbMode.SelectedIndexChanged

		' The handlers in this form do their work only while IsInitialized is True.
		If IsInitialized = True Then

			' lblFlag is set before lblFlag_Change is called so that routine sees "T"; the same
			' pair, in the same order, appears in every handler in this file.
			lblFlag.Text = "T"
			lblFlag_Change()

			' Only the exact text "1+1 HS(SD)" enables the second set of site fields; any other
			' text, including an empty selection, takes the Else branch.
			If cmbMode.Text = "1+1 HS(SD)" Then
				'Added 2004/09/03 使用S/N 入力
				txtSiteA_2.Enabled = True
				txtSiteB_2.Enabled = True
				txtSiteA_4.Enabled = True
				txtSiteB_4.Enabled = True
				' SystemColors.Window marks an enabled field and SystemColors.ActiveBorder a disabled one
				' throughout this form.
				txtSiteA_2.BackColor = System.Drawing.SystemColors.Window
				txtSiteB_2.BackColor = System.Drawing.SystemColors.Window
				txtSiteA_4.BackColor = System.Drawing.SystemColors.Window
				txtSiteB_4.BackColor = System.Drawing.SystemColors.Window
				cmbSiteA_1.BackColor = System.Drawing.SystemColors.Window
				cmbSiteB_1.BackColor = System.Drawing.SystemColors.Window

				cmbSiteA_1.Enabled = True
				cmbSiteB_1.Enabled = True
			Else
				' In every other mode the fields are disabled and emptied and the site combos get
				' SelectedIndex -1, so no value entered under "1+1 HS(SD)" is kept after the mode
				' changes.
				txtSiteA_2.Enabled = False
				txtSiteB_2.Enabled = False
				txtSiteA_4.Enabled = False
				txtSiteB_4.Enabled = False
				txtSiteA_2.Text = ""
				txtSiteB_2.Text = ""
				txtSiteA_4.Text = ""
				txtSiteB_4.Text = ""
				txtSiteA_2.BackColor = System.Drawing.SystemColors.ActiveBorder
				txtSiteB_2.BackColor = System.Drawing.SystemColors.ActiveBorder
				txtSiteA_4.BackColor = System.Drawing.SystemColors.ActiveBorder
				txtSiteB_4.BackColor = System.Drawing.SystemColors.ActiveBorder
				cmbSiteA_1.BackColor = System.Drawing.SystemColors.ActiveBorder
				cmbSiteB_1.BackColor = System.Drawing.SystemColors.ActiveBorder


				cmbSiteA_1.Enabled = False
				cmbSiteB_1.Enabled = False
				cmbSiteA_1.SelectedIndex = -1
				cmbSiteB_1.SelectedIndex = -1

			End If

			' txtSpan_Att is overwritten on every mode change: "0" for "1+1 HS(SD)" or "1+0" and
			' "7" for any other mode, replacing whatever the user typed there.
			If cmbMode.Text = "1+1 HS(SD)" Or cmbMode.Text = "1+0" Then
				txtSpan_Att.Text = "0"
			Else
				txtSpan_Att.Text = "7"
			End If

		End If

	End Sub

	' $01(E) ADD END 2011/08/08

	'***************************************************************************'
	'関 数 名　：Sub optLength_CheckedChanged										'
	'機    能　：距離ラジオボタンに関するコントロールを操作するサブルーチン。				'
	'戻 り 値　：なし																	'
	'作    成　：1997/09/01														'
	'変    更　：2007/03/16
	'***************************************************************************'
	Private Sub optLength_0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLength_0.CheckedChanged

		' Coordinate entry layout: the longitude and latitude text boxes and combos are enabled,
		' the optLatitude buttons are disabled and unchecked, and the length box becomes output
		' only.
		If IsInitialized = True Then

			ProobjLatitude_Value = Nothing
			ProobjLongitude_Value = Nothing


			optLatitude_0.Enabled = False
			optLatitude_0.Checked = False
			optLatitude_1.Enabled = False
			optLatitude_1.Checked = False
			optLatitude_2.Enabled = False
			optLatitude_2.Checked = False

			txtLongitude_0.Enabled = True
			txtLongitude_1.Enabled = True
			txtLongitude_2.Enabled = True
			txtLongitude_3.Enabled = True
			txtLongitude_4.Enabled = True
			txtLongitude_5.Enabled = True
			txtLatitude_0.Enabled = True
			txtLatitude_1.Enabled = True
			txtLatitude_2.Enabled = True
			txtLatitude_3.Enabled = True
			txtLatitude_4.Enabled = True
			txtLatitude_5.Enabled = True
			txtLongitude_0.BackColor = System.Drawing.SystemColors.Window
			txtLongitude_1.BackColor = System.Drawing.SystemColors.Window
			txtLongitude_2.BackColor = System.Drawing.SystemColors.Window
			txtLongitude_3.BackColor = System.Drawing.SystemColors.Window
			txtLongitude_4.BackColor = System.Drawing.SystemColors.Window
			txtLongitude_5.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_0.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_1.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_2.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_3.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_4.BackColor = System.Drawing.SystemColors.Window
			txtLatitude_5.BackColor = System.Drawing.SystemColors.Window

			' txtLength is emptied, made read-only and taken out of the tab order, so in this
			' layout it is written only by the distance computation in the longitude handlers.
			txtLength.Text = ""
			txtLength.ReadOnly = True
			txtLength.TabStop = False

			cmbLongitude_0.Enabled = True
			cmbLongitude_1.Enabled = True
			cmbLatitude_0.Enabled = True
			cmbLatitude_1.Enabled = True
			cmbLongitude_0.BackColor = System.Drawing.SystemColors.Window
			cmbLongitude_1.BackColor = System.Drawing.SystemColors.Window
			cmbLatitude_0.BackColor = System.Drawing.SystemColors.Window
			cmbLatitude_1.BackColor = System.Drawing.SystemColors.Window

			'-------2004/11/24 追加-----
			lblFlag.Text = "T"
			lblFlag_Change()         'ﾌﾗｸﾞチェック
			'------------------------------------

		End If

	End Sub

	Private Sub optLength_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optLength_1.CheckedChanged

		' Direct length layout, the reverse of optLength_0: coordinates are disabled and cleared,
		' and txtLength becomes editable.
		If IsInitialized = True Then
			ProobjLatitude_Value = Nothing
			ProobjLongitude_Value = Nothing

			optAria_0.Checked = False
			optAria_1.Checked = False
			optAria_2.Checked = False
			optAria_0.TabStop = True

			txtLongitude_0.Enabled = False
			txtLongitude_1.Enabled = False
			txtLongitude_2.Enabled = False
			txtLongitude_3.Enabled = False
			txtLongitude_4.Enabled = False
			txtLongitude_5.Enabled = False
			txtLatitude_0.Enabled = False
			txtLatitude_1.Enabled = False
			txtLatitude_2.Enabled = False
			txtLatitude_3.Enabled = False
			txtLatitude_4.Enabled = False
			txtLatitude_5.Enabled = False
			txtLongitude_0.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLongitude_1.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLongitude_2.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLongitude_3.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLongitude_4.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLongitude_5.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_0.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_1.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_2.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_3.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_4.BackColor = System.Drawing.SystemColors.ActiveBorder
			txtLatitude_5.BackColor = System.Drawing.SystemColors.ActiveBorder

			' Each of these assignments raises TextChanged; for the longitude boxes that runs
			' txtLongitude_TextChanged, which empties ProstrLongitude_A and ProstrLongitude_B at
			' its start.
			txtLongitude_0.Text = ""
			txtLongitude_1.Text = ""
			txtLongitude_2.Text = ""
			txtLongitude_3.Text = ""
			txtLongitude_4.Text = ""
			txtLongitude_5.Text = ""
			txtLatitude_0.Text = ""
			txtLatitude_1.Text = ""
			txtLatitude_2.Text = ""
			txtLatitude_3.Text = ""
			txtLatitude_4.Text = ""
			txtLatitude_5.Text = ""

			' The user now types the length directly; txtLength_Leave formats what is typed.
			txtLength.ReadOnly = False
			txtLength.TabStop = True

			' The combos go back to their first item before being disabled. If the index actually
			' changes, the combo handlers run, and they stop early because the stored longitude
			' strings were emptied by the clears above.
			cmbLongitude_0.SelectedIndex = 0
			cmbLongitude_1.SelectedIndex = 0
			cmbLatitude_0.SelectedIndex = 0
			cmbLatitude_1.SelectedIndex = 0
			cmbLongitude_0.Enabled = False
			cmbLongitude_1.Enabled = False
			cmbLatitude_0.Enabled = False
			cmbLatitude_1.Enabled = False
			cmbLongitude_0.BackColor = System.Drawing.SystemColors.ActiveBorder
			cmbLongitude_1.BackColor = System.Drawing.SystemColors.ActiveBorder
			cmbLatitude_0.BackColor = System.Drawing.SystemColors.ActiveBorder
			cmbLatitude_1.BackColor = System.Drawing.SystemColors.ActiveBorder

			' The optLatitude buttons are enabled only in this layout; optLength_0 disables and
			' unchecks them.
			optLatitude_0.Enabled = True
			optLatitude_1.Enabled = True
			optLatitude_2.Enabled = True

			'-------2004/11/24 追加-----
			lblFlag.Text = "T"
			lblFlag_Change()         'ﾌﾗｸﾞチェック
			'------------------------------------
		End If

	End Sub

	''' <summary>
	''' Rebuilds ProstrLongitude_A from the combo text and txtLongitude_0 to txtLongitude_2 when the
	''' A combo changes, then updates optAria and the path length.
	''' </summary>
	Private Sub cmbLongitude_0_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbLongitude_0.SelectedIndexChanged
		Dim dblDistance As Double
		Dim intRet As Short
		Dim strlongitude As String

		If IsInitialized = True Then

			lblFlag.Text = "T"  'ﾌﾗｸﾞﾁｪｯｸ用 2004/11/24 追加
			lblFlag_Change()

			'「経度(A)」が設定されていない場合入力エラーと判定
			If ProstrLongitude_A = "" Then
				Exit Sub
			End If

			' Example: combo text P with fields 139, 45 and 30.00 gives "P139:45:30.00".
			strlongitude = cmbLongitude_0.Text & txtLongitude_0.Text & ":" & txtLongitude_1.Text & ":" & txtLongitude_2.Text
			ProstrLongitude_A = strlongitude
			optAria_0.Checked = False
			optAria_1.Checked = False
			optAria_2.Checked = False
			' All three optAria buttons were unchecked first, so a result other than 0, 1 or 2
			' leaves none of them checked.
			intRet = pintLogitude_Aria(ProstrLongitude_A)
			Select Case intRet
				Case 0
					optAria_0.Checked = True
				Case 1
					optAria_1.Checked = True
				Case 2
					optAria_2.Checked = True
			End Select

			'片側（Ａ局）に値が設定されており、
			'かつ反対側（Ｂ局）も値が設定されている場合
			If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
				' The length is computed only when all four coordinate strings are non-empty; a
				' negative result leaves txtLength as it was.
				dblDistance = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)
				If dblDistance >= 0 Then
					' Format type "0" builds the pattern from GetDelimitationMark and
					' GetDecimalMark with one decimal place; any other type uses "###,###0.00", so
					' 12345.678 becomes "12,345.68".
					If ProstrFormatType = "0" Then
						txtLength.Text = VB6.Format(dblDistance, "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "0")
					Else
						txtLength.Text = VB6.Format(dblDistance, "###,###0.00")
					End If
				End If
			End If
		End If
	End Sub

	''' <summary>
	''' Same rebuild for the B side from txtLongitude_3 to txtLongitude_5. optAria is not touched
	''' here because it follows only the A longitude.
	''' </summary>
	Private Sub cmbLongitude_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbLongitude_1.SelectedIndexChanged
		Dim dblDistance As Double
		Dim strlongitude As String

		If IsInitialized = True Then

			lblFlag.Text = "T"  'ﾌﾗｸﾞﾁｪｯｸ用 2004/11/24 追加
			lblFlag_Change()

			'「経度(B)」が設定されていない場合入力エラーと判定
			If ProstrLongitude_B = "" Then
				Exit Sub
			End If

			strlongitude = cmbLongitude_1.Text & txtLongitude_3.Text & ":" & txtLongitude_4.Text & ":" & txtLongitude_5.Text
			ProstrLongitude_B = strlongitude

			'片側（Ａ局）に値が設定されており、
			'かつ反対側（Ｂ局）も値が設定されている場合
			If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
				dblDistance = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)
				If dblDistance >= 0 Then
					If ProstrFormatType = "0" Then
						txtLength.Text = VB6.Format(dblDistance, "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "0")
					Else
						txtLength.Text = VB6.Format(dblDistance, "###,###0.00")
					End If
				End If
			End If
		End If
	End Sub

	'************************************************************************************
	'関 数 名　：Sub txtLength_Leave()
	'機    能　：距離テキストの値を書式整形する関数
	'　　　　　：txtLengthに値がセットされていない場合は何もしない
	'戻 り 値　：なし
	'作    成　：1997/07/18
	'***************************************************************************'
	Private Sub txtLength_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLength.Leave

		'txtLengthに値がセットされていない場合は何もしない
		If Common.IsBlank(txtLength.Text) = True Then
			' Text that Common.IsBlank reports as blank is replaced by an empty string, so the box
			' never keeps only blanks.
			txtLength.Text = ""
		Else
			If ProstrFormatType = "0" Then    '数値、日付、時刻書式
				' CDbl throws InvalidCastException for text it cannot convert, and this handler
				' does not catch it.
				txtLength.Text = VB6.Format(CDbl(txtLength.Text), "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "0")
			Else
				txtLength.Text = VB6.Format(CDbl(txtLength.Text), "###,###0.00")
			End If
		End If

	End Sub

	'***************************************************************************'
	'関 数 名：Sub txtLongitude_TextChanged()
	'機    能：9.経度入力文字にテキストをセットする。それに伴う変数やラジオボタンの制御。
	'　　　　：テキストをセットすると，変数にテキストに入力された経度がセットされる。
	'戻 り 値：なし
	'作    成：1997/09/01
	'***************************************************************************'
	Private Sub txtLongitude_TextChanged()
		' Runs on every text change in any of the six longitude boxes and checks the fields in a
		' fixed order: A degrees (0 to 180), A minutes (0 to 59), A seconds (0 to 59.99, with 2
		' passed to pintInput_Check), then the same three for B. A string is stored only when all
		' three of its fields pass.
		Dim dblRangeFrom As Double
		Dim dblRangeTo As Double
		Dim intRet As Short
		Dim strLongitude As String

		'Longitudeは（経度）
		'経度の（度）

		'初期設定
		If IsInitialized = True Then
			strLongitude = String.Empty

			' Both strings are cleared first, so a partial or rejected entry leaves them empty,
			' and the combo handlers and txtLongitude_Leave treat empty as not set.
			ProstrLongitude_A = ""
			ProstrLongitude_B = ""

			lblFlag.Text = "T"  'ﾌﾗｸﾞﾁｪｯｸ用 2004/11/24 追加
			lblFlag_Change()

			' An empty A degree box skips every check, including the B side, so both strings stay
			' empty.
			If txtLongitude_0.Text <> "" Then
				'---範囲チェック
				dblRangeFrom = 0
				dblRangeTo = 180
				intRet = pintInput_Check(txtLongitude_0.Text, dblRangeFrom, dblRangeTo)
				Select Case intRet
					Case 1
						strLongitude = MessageCommon.GetMessageString("ERR004")
					Case 2
						strLongitude = MessageCommon.GetMessageString("ERR005")
					Case 3
						strLongitude = MessageCommon.GetMessageString("ERR003", "0", "180")
				End Select

				'エラーあり
				If intRet >= 0 Then
					If intRet <> 0 Then
						'エラー内容のメッセージを表示
						MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
					End If

					'テキストをクリア
					txtLongitude_0.Text = ""
					' Only the degree boxes take the focus back after a rejection; the minute and
					' second boxes are just cleared.
					txtLongitude_0.Focus()

				Else

					' At exactly 180 degrees the minutes and seconds are forced to "00" and
					' "00.00" and made read-only, so 180 cannot be exceeded. Any other value makes
					' them editable again. Setting these texts runs this method again.
					If CShort(txtLongitude_0.Text) = 180 Then
						txtLongitude_1.Text = "00"
						txtLongitude_2.Text = "00.00"
						txtLongitude_1.ReadOnly = True
						txtLongitude_2.ReadOnly = True
					Else
						txtLongitude_1.ReadOnly = False
						txtLongitude_2.ReadOnly = False
					End If

					' An empty minutes box ends the A checks here, so ProstrLongitude_A stays
					' empty until the minutes and seconds are both filled and valid.
					If txtLongitude_1.Text <> "" Then
						'---範囲チェック
						dblRangeFrom = 0
						dblRangeTo = 59
						intRet = pintInput_Check(txtLongitude_1.Text, dblRangeFrom, dblRangeTo)
						Select Case intRet
							Case 1
								strLongitude = MessageCommon.GetMessageString("ERR004")
							Case 2
								strLongitude = MessageCommon.GetMessageString("ERR005")
							Case 3
								strLongitude = MessageCommon.GetMessageString("ERR003", "0", "59")
						End Select

						'エラーあり
						If intRet >= 0 Then
							If intRet <> 0 Then
								'エラー内容のメッセージを表示
								MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
							End If

							'テキストをクリア
							txtLongitude_1.Text = ""

						Else
							If txtLongitude_2.Text <> "" Then
								'---範囲チェック
								dblRangeFrom = 0
								dblRangeTo = 59.99
								' For the seconds fields, code 2 uses ERR006 with "N" and 2
								' instead of ERR005.
								intRet = pintInput_Check(txtLongitude_2.Text, dblRangeFrom, dblRangeTo, 2)
								Select Case intRet
									Case 1
										strLongitude = MessageCommon.GetMessageString("ERR004")
									Case 2
										strLongitude = MessageCommon.GetMessageString("ERR006", "N", 2)
									Case 3
										strLongitude = MessageCommon.GetMessageString("ERR003", "0", "59.99")
								End Select

								'エラーあり
								If intRet >= 0 Then
									If intRet <> 0 Then
										'エラー内容のメッセージを表示
										MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
									End If

									'テキストをクリア
									txtLongitude_2.Text = ""

								Else
									' Stored only after degrees, minutes and seconds all pass, for
									' example "P120:05:07.50".
									strLongitude = cmbLongitude_0.Text & txtLongitude_0.Text & ":" & txtLongitude_1.Text & ":" & txtLongitude_2.Text
									ProstrLongitude_A = strLongitude

									'--------------------------
									'   次ブロックのチェック
									'--------------------------
									'1997/11/06------------------------------------
									If txtLongitude_3.Text <> "" Then
										'---範囲チェック
										dblRangeFrom = 0
										dblRangeTo = 180
										intRet = pintInput_Check(txtLongitude_3.Text, dblRangeFrom, dblRangeTo)
										Select Case intRet
											Case 1
												strLongitude = MessageCommon.GetMessageString("ERR004")
											Case 2
												strLongitude = MessageCommon.GetMessageString("ERR005")
											Case 3
												strLongitude = MessageCommon.GetMessageString("ERR003", "0", "180")
										End Select

										'エラーあり
										If intRet >= 0 Then
											If intRet <> 0 Then
												'エラー内容のメッセージを表示
												MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
											End If
											'テキストをクリア
											txtLongitude_3.Text = ""
											txtLongitude_3.Focus()

										Else

											' Same 180 degree rule as for A, applied to
											' txtLongitude_4 and txtLongitude_5.
											If CShort(txtLongitude_3.Text) = 180 Then
												txtLongitude_4.Text = "00"
												txtLongitude_5.Text = "00.00"
												txtLongitude_4.ReadOnly = True
												txtLongitude_5.ReadOnly = True
											Else
												txtLongitude_4.ReadOnly = False
												txtLongitude_5.ReadOnly = False
											End If

											If txtLongitude_4.Text <> "" Then
												'---範囲チェック
												dblRangeFrom = 0
												dblRangeTo = 59
												intRet = pintInput_Check(txtLongitude_4.Text, dblRangeFrom, dblRangeTo)
												Select Case intRet
													Case 1
														strLongitude = MessageCommon.GetMessageString("ERR004")
													Case 2
														strLongitude = MessageCommon.GetMessageString("ERR005")
													Case 3
														strLongitude = MessageCommon.GetMessageString("ERR003", "0", "59")
												End Select

												'エラーあり
												If intRet >= 0 Then
													If intRet <> 0 Then
														'エラー内容のメッセージを表示
														MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
													End If

													'テキストをクリア
													txtLongitude_4.Text = ""

												Else

													If txtLongitude_5.Text <> "" Then
														'---範囲チェック
														dblRangeFrom = 0
														dblRangeTo = 59.99
														intRet = pintInput_Check(txtLongitude_5.Text, dblRangeFrom, dblRangeTo, 2)
														Select Case intRet
															Case 1
																strLongitude = MessageCommon.GetMessageString("ERR004")
															Case 2
																strLongitude = MessageCommon.GetMessageString("ERR006", "N", 2)
															Case 3
																strLongitude = MessageCommon.GetMessageString("ERR003", "0", "59.99")
														End Select

														'エラーあり
														If intRet >= 0 Then
															If intRet <> 0 Then
																'エラー内容のメッセージを表示
																MsgBox(strLongitude, MsgBoxStyle.Critical, ProstrDialogTitleInputError)
															End If

															'テキストをクリア
															txtLongitude_5.Text = ""

														Else
															'（ｘ座標計算用）
															strLongitude = cmbLongitude_1.Text & txtLongitude_3.Text & ":" & txtLongitude_4.Text & ":" & txtLongitude_5.Text
															' Same D:M:S layout as the A string, using
															' cmbLongitude_1 as the prefix.
															ProstrLongitude_B = strLongitude

														End If
													End If
												End If
											End If
										End If
									End If
								End If
							End If
						End If
					End If
				End If
			End If

			' optAria is reset and chosen again only when an A string was accepted on this pass;
			' otherwise the buttons keep their last state.
			If ProstrLongitude_A <> "" Then
				optAria_0.Checked = False
				optAria_1.Checked = False
				optAria_2.Checked = False
				intRet = pintLogitude_Aria(ProstrLongitude_A)
				Select Case intRet
					Case 0
						optAria_0.Checked = True
					Case 1
						optAria_1.Checked = True
					Case 2
						optAria_2.Checked = True
				End Select
			End If
		End If

	End Sub

	''' <summary>
	''' All six boxes share the one routine, so an edit in any box checks all six fields again and
	''' rebuilds both strings.
	''' </summary>
	Private Sub txtLongitude_0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_0.TextChanged
		txtLongitude_TextChanged()
	End Sub

	Private Sub txtLongitude_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_1.TextChanged
		txtLongitude_TextChanged()
	End Sub

	Private Sub txtLongitude_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_2.TextChanged
		txtLongitude_TextChanged()
	End Sub

	Private Sub txtLongitude_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_3.TextChanged
		txtLongitude_TextChanged()
	End Sub

	Private Sub txtLongitude_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_4.TextChanged
		txtLongitude_TextChanged()
	End Sub

	Private Sub txtLongitude_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_5.TextChanged
		txtLongitude_TextChanged()
	End Sub

	''' <summary>
	''' Runs for whichever longitude box loses focus. It always reformats both seconds boxes, then
	''' clears txtLength and recomputes it.
	''' </summary>
	Private Sub txtLongitude_Leave()

		Dim dblDistance As Double

		'txt.Leaveイベントからの処理
		'経度にテキストがセットされなくなった場合
		If Common.IsBlank(txtLongitude_2.Text) = True Then
			txtLongitude_2.Text = ""
		Else
			'整形フォーマットを"##00.00"とする。　2016/08/02
			If ProstrFormatType = "0" Then    '数値、日付、時刻書式
				' "##00.00" pads to two integer and two decimal digits, for example 5.5 becomes
				' "05.50". Each reformat raises TextChanged, which checks the fields again.
				txtLongitude_2.Text = VB6.Format(CDbl(txtLongitude_2.Text), "##00" & GetDecimalMark() & "00")
			Else
				txtLongitude_2.Text = VB6.Format(CDbl(txtLongitude_2.Text), "##00.00")
			End If
		End If

		If Common.IsBlank(txtLongitude_5.Text) = True Then
			txtLongitude_5.Text = ""
		Else
			'整形フォーマットを"##00.00"とする。　2016/08/02
			If ProstrFormatType = "0" Then    '数値、日付、時刻書式
				txtLongitude_5.Text = VB6.Format(CDbl(txtLongitude_5.Text), "##00" & GetDecimalMark() & "00")
			Else
				txtLongitude_5.Text = VB6.Format(CDbl(txtLongitude_5.Text), "##00.00")
			End If
		End If

		'---2002/12/24　追加
		'---BC側の緯度,経度が変更された場合、距離テキストの値をクリアする
		txtLength.Text = ""

		'片側（Ａ局）に値が設定されており、
		'かつ反対側（Ｂ局）も値が設定されている場合
		If ProstrLongitude_A <> "" And ProstrLongitude_B <> "" And ProstrLatitude_A <> "" And ProstrLatitude_B <> "" Then
			' Same four-string condition and formatting as in the combo handlers.
			dblDistance = pdblPath_Length(ProstrLatitude_A, ProstrLatitude_B, ProstrLongitude_A, ProstrLongitude_B)

			If dblDistance >= 0 Then
				If ProstrFormatType = "0" Then
					txtLength.Text = VB6.Format(dblDistance, "###" & GetDelimitationMark() & "###0" & GetDecimalMark() & "0")
				Else
					txtLength.Text = VB6.Format(dblDistance, "###,###0.00")
				End If
			End If
		End If

	End Sub

	''' <summary>
	''' Each Leave handler delegates to the shared routine, so the result is the same whichever box
	''' lost focus.
	''' </summary>
	Private Sub txtLongitude_0_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_0.Leave
		txtLongitude_Leave()
	End Sub

	Private Sub txtLongitude_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_1.Leave
		txtLongitude_Leave()
	End Sub

	Private Sub txtLongitude_2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_2.Leave
		txtLongitude_Leave()
	End Sub

	Private Sub txtLongitude_3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_3.Leave
		txtLongitude_Leave()
	End Sub

	Private Sub txtLongitude_4_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_4.Leave
		txtLongitude_Leave()
	End Sub

	Private Sub txtLongitude_5_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongitude_5.Leave
		txtLongitude_Leave()
	End Sub
End Class
