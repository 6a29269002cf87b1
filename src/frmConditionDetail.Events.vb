' Event handlers and display helpers for a form that shows one test-condition record,
' NormalDefine.Edit_jyouken, and switches it between view and edit mode. The shared flag
' frmConditionDetail_edit_mode decides which buttons act, and each mode change sets the flag
' before calling disp_mode_change so the screen follows it. Load fills the combo lists and grids,
' then decode copies the record into the controls. Saving runs encode to copy the controls back
' into the record, stamps it, stores it and logs the outcome through J_PLUS. The ssN_decode
' helpers each write one row of a grid.
Option Strict Off
Option Explicit On

Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmConditionDetail
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
	''' <summary>
	''' Grids written by ss2_decode and ss3_decode, addressed as (column, row).
	''' </summary>
	Public WithEvents vaSpread2 As VBCommon.Control.Grid.CsDataGridView
	Public WithEvents vaSpread3 As VBCommon.Control.Grid.CsDataGridView
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents _Text8_1 As System.Windows.Forms.TextBox
	Public WithEvents _Text8_0 As System.Windows.Forms.TextBox
#End Region

	''' <summary>
	''' Each check box array passes the index of the box that changed to its own control routine,
	''' which GetIndex works out from the sender.
	''' </summary>
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
		Dim index As Short = Check1.GetIndex(eventSender)
		ninni_suusiki_control(index)
	End Sub

	Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
		Dim index As Short = Check2.GetIndex(eventSender)
		sikibetu_control(index)
	End Sub

	Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
		Dim index As Short = Check3.GetIndex(eventSender)
		opt_usemin_control(index)
	End Sub

	Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
		Dim index As Short = Check4.GetIndex(eventSender)
		opt_usemax_control(index)
	End Sub

	''' <summary>
	''' Button index 0 starts editing, 1 saves, 2 reloads and keeps editing, 3 cancels and 4 closes;
	''' each branch checks the edit flag first, so a button pressed in the wrong mode does nothing.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim index As Short = Command1.GetIndex(eventSender)
		Dim y_n As Boolean
		Dim ans As Short

		Select Case index
			Case 0 '編集開始ボタンの場合
				If frmConditionDetail_edit_mode Then Exit Sub
				frmConditionDetail_edit_mode = True 'フラグを再編集(入力)状態にする
				disp_mode_change() '入力状態用の画面に切り替え
			Case 1 '設定完了ボタンの場合
				If Not frmConditionDetail_edit_mode Then Exit Sub
				'入力が正しいかをチェックする
				If Not ac_inpcheck() Then Exit Sub
				'全てのチェックを終え，初めて保存OK

				y_n = True '扱い元が設定変更画面なので更新前後の比較しないで更新
				If Not y_n Then '変更が無ければMoji確認後終了
					ans = CShort(MsgBox("設定は変更されていません。編集を続行しますか？", MsgBoxStyle.YesNo, "変更がありません"))
					If ans = MsgBoxResult.Yes Then Exit Sub
					frmConditionDetail_edit_mode = False '閲覧用にする
					disp_mode_change() '閲覧用画面に切り替え
					Exit Sub
				End If
				' Only a Yes answer goes on; encode runs before the stamps below, so version,
				' program version and date are set on the record after the screen values are
				' copied in.
				ans = CShort(MsgBox("設定を保存します。よろしいですか？", MsgBoxStyle.YesNo, "保存確認"))
				If ans <> MsgBoxResult.Yes Then Exit Sub
				encode(NormalDefine.Edit_jyouken)
				NormalDefine.Edit_jyouken.ProgramVer = NormalDefine.SikenkiSetting.GetProgramVersion
				' The version goes up before the save, so the stored record and the log line both
				' carry the new number; 2 becomes 3 and the log reads Ver.[3.00].
				NormalDefine.Edit_jyouken.UpdateVer = NormalDefine.Edit_jyouken.UpdateVer + 1
				' Stored as an OLE Automation date (a Double count of days); disp_common_header
				' treats 0 as a record that was never saved.
				NormalDefine.Edit_jyouken.DateMade = Now.ToOADate

				Dim JktOpe As String
				Dim KeepMode As Short
				' Both outcomes are logged with their own level constant, but only a successful
				' save updates the lot settings, returns to view mode and sets Edit_Saved.
				If Not (JyoukenAccess.save_jyouken(NormalDefine.Edit_jyouken, NormalDefine.Database, Me.Name)) Then
					JktOpe = "OPE:試験条件更新失敗 名称:[" & NormalDefine.Edit_jyouken.Kishu & "], Ver.[" & VB6.Format(NormalDefine.Edit_jyouken.UpdateVer, "0.00") & "]"
					KeepMode = J_ARM_MID
					Call J_PLUS(JktOpe, KeepMode)
					MsgBox("保存に失敗しました")
				Else
					JktOpe = "OPE:試験条件更新 名称:[" & NormalDefine.Edit_jyouken.Kishu & "], Ver.[" & VB6.Format(NormalDefine.Edit_jyouken.UpdateVer, "0.00") & "]"
					KeepMode = J_LVL_OK
					Call J_PLUS(JktOpe, KeepMode)
					Call Lot_Set_Access.update_same_jk_of_lot_set(NormalDefine.Edit_jyouken)
					frmConditionDetail_edit_mode = False '閲覧用にする
					disp_mode_change() '閲覧用画面に切り替え
					' Load resets this to False, so it tells the caller whether this form instance
					' saved at least once.
					NormalDefine.Edit_Saved = True
				End If
			' Discards the edits by decoding Edit_jyouken again, which holds the record as last
			' loaded or saved; the flag is cleared while the controls are refilled and set again
			' afterwards, so the form stays in edit mode.
			Case 2 '続行するボタンの場合
				If Not frmConditionDetail_edit_mode Then Exit Sub '編集中でなければ即Exit
				ans = CShort(MsgBox("入力開始前の設定に戻します。よろしいですか？", MsgBoxStyle.YesNo, "編集やり直し確認"))
				If ans <> MsgBoxResult.Yes Then Exit Sub 'Yes以外ならExit
				frmConditionDetail_edit_mode = False '閲覧用にする
				Call decode(NormalDefine.Edit_jyouken) 'データファイル読み込み
				SSTab1.SelectedIndex = 0
				frmConditionDetail_edit_mode = True '再編集(入力)状態にする
				disp_mode_change() '入力状態用の画面に切り替え
			' Same reload as case 2, but the form is left in view mode.
			Case 3 'キャンセルボタンの場合
				If Not frmConditionDetail_edit_mode Then Exit Sub '編集中でなければ即Exit
				ans = CShort(MsgBox("入力・変更した設定を破棄します。" & NormalDefine.CRLF & "よろしいですか？", MsgBoxStyle.YesNo, "入力キャンセル"))
				If ans <> MsgBoxResult.Yes Then Exit Sub
				frmConditionDetail_edit_mode = False '閲覧用にする
				Call decode(NormalDefine.Edit_jyouken) 'データファイル読み込み
				SSTab1.SelectedIndex = 0
				disp_mode_change() '閲覧用の画面に切り替え
			Case 4 '閉じるボタンの場合
				' A prompt appears only while editing; in view mode the form closes at once.
				If frmConditionDetail_edit_mode Then
					ans = CShort(MsgBox("入力・変更した設定が破棄されます。" & NormalDefine.CRLF & "よろしいのですか？", MsgBoxStyle.YesNo, "閉じる"))
					If ans <> MsgBoxResult.Yes Then Exit Sub
					System.Windows.Forms.Application.DoEvents() '禁断のトラブルFIX方法。最後に沈黙お祈りを
				End If
				Me.Close()
				Exit Sub
		End Select
	End Sub

	'==========================================
	'フォーム表示
	'==========================================
	Private Sub frmConditionDetail_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim i As Integer, cmbx As ComboBox

		' Both flags are reset so each opening starts in view mode with no save recorded.
		frmConditionDetail_edit_mode = False  '閲覧用にする
		NormalDefine.Edit_Saved = False

		'**********************************
		'コントロールへのデフォルト値設定
		'**********************************
		'Form_Initializeサブルーチン内の「コントロール配列のデフォルト値設定」を参考
		For Each cmbx In Combo1
			' Combo1 and Combo2 get the item list with True, Combo4 with False, and Combo3 gets
			' the fixed list.
			Call set_item_combo(cmbx, True)
		Next cmbx
		For Each cmbx In Combo2
			Call set_item_combo(cmbx, True)
		Next cmbx
		For Each cmbx In Combo3
			Call set_fix_combo(cmbx)
		Next cmbx
		For Each cmbx In Combo4
			Call set_item_combo(cmbx, False)
		Next cmbx

		' Every Frame3 and Frame4 panel starts hidden here.
		For i = 0 To Frame3.Count - 1
			Frame3(i).Visible = False
		Next i
		For i = 0 To Frame4.Count - 1
			Frame4(i).Visible = False
		Next i
		Call set_AcEcOut_combo(_Combo6_0)
		Call set_AcChkCyc_combo(_Combo6_1)
		Call set_AcFreq_combo(_Combo6_2)
		Call set_AcVMcPoint_combo(_Combo6_3)

		' Reads Combo3(0)'s items as they stand after the loops above and pairs each text with its
		' zero-based position, so the third entry becomes ComboItem(2, text).
		seidoDataSource = Combo3(0).Items.Cast(Of String).Select(Function(s, n) New ComboItem(n, s)).ToList()
		InitGrid()

		' The header grid is filled from the record before decode fills the tabs.
		Call disp_common_header(vaSpread1, NormalDefine.Edit_jyouken) '常に更新されている部分

		'***********************************************************
		'表示データセット
		'***********************************************************
		Call decode(NormalDefine.Edit_jyouken) 'データファイル読み込み

		' Mode -1 hides every button except Close (index 4); 0 or 1 opens straight into edit mode;
		' any other value stays in view mode.
		If NormalDefine.Edit_mode = -1 Then '埼玉工場モードの場合修正不可
			Command1(0).Visible = False
			Command1(1).Visible = False
			Command1(2).Visible = False
			Command1(3).Visible = False
		ElseIf (NormalDefine.Edit_mode = 0) Or (NormalDefine.Edit_mode = 1) Then '新規作成モードの場合，入力状態にセット
			frmConditionDetail_edit_mode = True
		End If

		' Runs after the flag is decided so the layout matches it.
		Call disp_mode_change() '閲覧用の画面に切り替え
		SSTab1.SelectedIndex = 0
	End Sub

	''' <summary>
	''' Only in edit mode, copies the first 8 characters of the label, trimmed, to the clipboard for
	''' Text2's double-click paste; "AB12    X" gives "AB12".
	''' </summary>
	Private Sub Label3_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Label3.DoubleClick
		Dim index As Short = Label3.GetIndex(eventSender)

		If Not frmConditionDetail_edit_mode Then Exit Sub

		'クリップボードに画面項目を設定する
		My.Computer.Clipboard.Clear() 'クリップボードを空にする
		' Clearing first leaves only this text on the clipboard.
		My.Computer.Clipboard.SetText(Trim(Strings.Left(Label3(index).Text, 8))) '１行分のデータを格納
	End Sub

	''' <summary>
	''' Selecting the whole text on entry lets typing replace the value; Text2 to Text7 repeat this.
	''' </summary>
	Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
		Dim Index As Short = Text1.GetIndex(eventSender)

		Text1(Index).SelectionStart = 0
		Text1(Index).SelectionLength = Len(Text1(Index).Text)
	End Sub

	''' <summary>
	''' Appends clipboard text to the end of the box, then clears the clipboard so a second
	''' double-click does not paste again.
	''' </summary>
	Private Sub Text2_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.DoubleClick
		Dim index As Short = Text2.GetIndex(eventSender)
		Dim buf As String

		If Not frmConditionDetail_edit_mode Then Exit Sub
		'半角チェック
		If index Mod 4 = 3 Then Exit Sub

		' Boxes whose index Mod 4 is 3 (3, 7, 11, ...) are skipped above; their keys are filtered
		' in Text2_KeyPress instead.
		buf = My.Computer.Clipboard.GetText()
		If buf <> "" Then
			Text2(index).Text = Text2(index).Text & buf
			My.Computer.Clipboard.Clear() 'クリップボードを空にする
		End If
	End Sub

	Private Sub Text2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Text2.KeyPress
		' For boxes whose index Mod 4 is 3, KeyMask_uint may replace the key; 22 is Ctrl+V, for
		' which the selection length is cleared before the paste.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Dim Index As Short = Text2.GetIndex(eventSender)
		'半角チェック
		If Index Mod 4 = 3 Then
			KeyAscii = KeyMask_uint(KeyAscii)
		Else
			If KeyAscii = 22S Then '貼り付け処理の結末でSelectionStarでもコントロールで描画されてしまうのFIX
				Text2(Index).SelectionLength = 0
			End If
		End If

		' The possibly changed key is written back; a result of 0 marks the event handled, so no
		' character is inserted.
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub

	Private Sub Text2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Enter
		Dim Index As Short = Text2.GetIndex(eventSender)
		Text2(Index).SelectionStart = 0
		Text2(Index).SelectionLength = Len(Text2(Index).Text)
	End Sub

	Private Sub Text3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.Enter
		Dim Index As Short = Text3.GetIndex(eventSender)
		Text3(Index).SelectionStart = 0
		Text3(Index).SelectionLength = Len(Text3(Index).Text)
	End Sub

	Private Sub Text4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Enter
		Dim Index As Short = Text4.GetIndex(eventSender)
		Text4(Index).SelectionStart = 0
		Text4(Index).SelectionLength = Len(Text4(Index).Text)
	End Sub

	Private Sub Text5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.Enter
		Dim Index As Short = Text5.GetIndex(eventSender)
		Text5(Index).SelectionStart = 0
		Text5(Index).SelectionLength = Len(Text5(Index).Text)
	End Sub

	Private Sub Text6_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text6.Enter
		Dim Index As Short = Text6.GetIndex(eventSender)
		Text6(Index).SelectionStart = 0
		Text6(Index).SelectionLength = Len(Text6(Index).Text)
	End Sub

	Private Sub Text7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text7.Enter
		Dim Index As Short = Text7.GetIndex(eventSender)
		Text7(Index).SelectionStart = 0
		Text7(Index).SelectionLength = Len(Text7(Index).Text)
	End Sub

	'条件共通テーブル表示
	Private Sub disp_common_header(ByRef ss As DataGridView, ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
		Dim buf As Object
		buf = jk.Kishu : ss(0, 0).Value = buf
		buf = jk.KishuPrint : ss(1, 0).Value = buf
		If jk.DateMade = 0 Then
			buf = "新規作成データ"
		Else
			buf = VB6.Format(jk.DateMade, "yyyy/mm/dd hh:nn")
		End If
		ss(2, 0).Value = buf
		buf = ""
		If jk.OptionHard.Sw(1) = 0 Then
			buf = "計測無し"
		Else
			Select Case jk.OptionHard.Sw(0)
				Case 0 : buf = "5kA "
				Case 1 : buf = "10kA "
				Case Else : buf = "2.5kA "
			End Select
			If jk.OptionHard.Sw(1) = 1 Then
				buf = buf & "x 1回"
			Else
				buf = buf & "x 2回"
			End If
		End If
		ss(3, 0).Value = buf
		' Maps Sw(2) values 0, 1, 2, 3 and 5 to their labels.
		Select Case jk.OptionHard.Sw(2)
			Case 0 : buf = "計測無し"
			Case 1 : buf = "V1mA"
			Case 2 : buf = "V2mA"
			Case 3 : buf = "V3mA"
			Case 5 : buf = "V5mA"
		End Select
		ss(4, 0).Value = buf
		Select Case jk.OptionHard.Sw(3)
			Case 0 : buf = "反転無し"
			Case 1 : buf = "反転有り"
		End Select
		ss(5, 0).Value = buf
	End Sub

	'試験内容設定に関するタブ以下の画面表示
	'アクリル樹脂ストレーナ方式 :ss2
	Private Sub ss2_decode(ByRef iidd As JyoukenAccess.IIDD_TYPE, ByRef rw As Integer)
		Dim buf As Object
		' Column 1 of vaSpread2 must be a combo box column, since its cell is assigned to this
		' variable.
		Dim cmbo As DataGridViewComboBoxCell
		'除外流量制御
		cmbo = vaSpread2(1, rw)
		cmbo.Value = iidd.OpFix
		'データ使用チェック 0/1
		buf = VB6.Format(iidd.Use, "")
		vaSpread2(2, rw).Value = buf
		If iidd.Use = 0 Then
			buf = ""
			vaSpread2(3, rw).Value = buf
			vaSpread2(4, rw).Value = buf
		Else
			buf = VB6.Format(iidd.Param1, "")
			vaSpread2(3, rw).Value = buf
			buf = VB6.Format(iidd.Param2, "")
			vaSpread2(4, rw).Value = buf
		End If
	End Sub

	'Al解かす時のNaOH濃度:ss3
	Private Sub ss3_decode(ByRef dt As Double, ByRef rw As Integer)
		Dim buf As Object
		' Two decimals, so 1.5 shows as "1.50".
		buf = VB6.Format(dt, "0.00")
		vaSpread3(1, rw).Value = buf
	End Sub

	'TOC:ss4
	Private Sub ss4_decode(ByRef idid As JyoukenAccess.IDID_TYPE, ByRef rw As Integer)
		' Precision depends on the row: row 0 one decimal, rows 1 to 3 two, rows 4 and 5 three, so
		' 0.1234 on row 4 shows "0.123". A Use value of 0 blanks its parameter column.
		Dim buf As Object, prc As String
		Select Case rw
			Case 0
				prc = "0.0"
			Case 1, 2, 3
				prc = "0.00"
			Case 4, 5
				prc = "0.000"
		End Select
		buf = VB6.Format(idid.Use1, "")
		vaSpread4(1, rw).Value = buf
		If idid.Use1 = 0 Then
			buf = ""
		Else
			buf = VB6.Format(idid.Param1, prc)
		End If
		vaSpread4(2, rw).Value = buf
		buf = VB6.Format(idid.Use2, "")
		vaSpread4(3, rw).Value = buf
		If idid.Use2 = 0 Then
			buf = ""
		Else
			buf = VB6.Format(idid.Param2, prc)
		End If
		vaSpread4(4, rw).Value = buf
	End Sub

	'スラッジ方式 :ss6
	Private Sub ss6_decode(ByRef idid As JyoukenAccess.IDID_TYPE, ByRef rw As Integer)
		' Same column layout as ss4_decode on vaSpread6, but a format is set only for row 0
		' ("0.00").
		Dim buf As Object, prc As String
		Select Case rw
			Case 0 : prc = "0.00"
		End Select
		buf = VB6.Format(idid.Use1, "")
		vaSpread6(1, rw).Value = buf
		If idid.Use1 = 0 Then
			buf = ""
		Else
			buf = VB6.Format(idid.Param1, prc)
		End If
		vaSpread6(2, rw).Value = buf
		buf = VB6.Format(idid.Use2, "")
		vaSpread6(3, rw).Value = buf
		If idid.Use2 = 0 Then
			buf = ""
		Else
			buf = VB6.Format(idid.Param2, prc)
		End If
		vaSpread6(4, rw).Value = buf
	End Sub

End Class
