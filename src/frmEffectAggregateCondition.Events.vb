' Lets the user set search conditions, aggregation keys and result columns for a grouped count or
' aggregate over the Effect table, save or load them as .SVMS files, and open the result form.
' Check1/Check2/Check3 enable or clear their matching Text1/Text2/Combo1/Combo2 rows. Combo4 sets
' how many Combo3/Combo5 column rows are visible. The search button runs is_proper_input first,
' then builds the SQL into DisplayCondition and hands it to frmSearchResult. Load must run
' clear_all, then make_combo_list, then handler_combo4, so that the row visibility matches an
' empty column count.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmEffectAggregateCondition
	Inherits System.Windows.Forms.Form
	
	Private WithEvents _Shape1_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Private WithEvents _Shape1_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Private WithEvents _Shape1_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Private WithEvents _Shape1_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
	Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	
	''' <summary>
	''' Rows 4 and 7 use a combo box and every other listed row uses a text pair. Unchecking a row
	''' empties and disables its inputs and unchecks Check2, so no value from a disabled row reaches
	''' validation or the SQL. Checking a row enables only Text1 and Check2. Text2 stays disabled
	''' until Check2 turns it on.
	''' </summary>
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
		Dim Index As Short = Check1.GetIndex(eventSender)
		Dim Check As Short = Check1(Index).CheckState
		Select Case Index
			Case 0, 1, 2, 3, 5, 6, 8, 9
				If Check = System.Windows.Forms.CheckState.Unchecked Then
					Text1(Index).Text = ""
					Text2(Index).Text = ""
					' Unchecking Check2 here also raises Check2_CheckStateChanged, which clears
					' and disables Text2 again. The two handlers therefore stay consistent
					' whichever one fires.
					Check2(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
					Text1(Index).Enabled = False
					Text2(Index).Enabled = False
					Check2(Index).Enabled = False
				Else
					Text1(Index).Enabled = True
					Check2(Index).Enabled = True
					Text1(Index).Focus()
				End If
			Case 4, 7 'コンボボックス
				If Check = System.Windows.Forms.CheckState.Unchecked Then
					' SelectedIndex -1 is the "nothing chosen" state that is_proper_input looks
					' for.
					Combo1(Index).SelectedIndex = -1
					Combo1(Index).Enabled = False
				Else
					Combo1(Index).Enabled = True
					Combo1(Index).Focus()
				End If
		End Select
	End Sub
	
	''' <summary>
	''' Check2 switches the upper-bound box Text2 on or off. is_proper_input treats Text2 as
	''' required only while Check2 is checked.
	''' </summary>
	Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
		Dim Index As Short = Check2.GetIndex(eventSender)
		Dim Check As Short = Check2(Index).CheckState
		Select Case Index
			Case 0, 1, 2, 3, 5, 6, 8, 9
				If Check = System.Windows.Forms.CheckState.Unchecked Then
					Text2(Index).Text = ""
					Text2(Index).Enabled = False
				Else
					Text2(Index).Enabled = True
					Text2(Index).Focus()
				End If
		End Select
	End Sub
	
	''' <summary>
	''' Check3 rows mark aggregation keys. Unchecking resets Combo2 to -1, so that key is no longer
	''' counted as selected during validation.
	''' </summary>
	Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
		Dim Index As Short = Check3.GetIndex(eventSender)
		Dim Check As Short = Check3(Index).CheckState
		If Check = System.Windows.Forms.CheckState.Unchecked Then
			Combo2(Index).Enabled = False
			Combo2(Index).SelectedIndex = -1
		Else
			Combo2(Index).Enabled = True
			Combo2(Index).Focus()
		End If
	End Sub
	
	Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
		Dim Index As Short = Combo4.GetIndex(eventSender)
		Select Case Index
			Case 0
				handler_combo4()
		End Select
	End Sub
	
	''' <summary>
	''' Shows rows 0 through Combo4's SelectedIndex and hides the rest up to Combo3.UBound. For
	''' example, SelectedIndex 2 shows rows 0, 1 and 2. With SelectedIndex -1 the first loop runs
	''' zero times and every row is hidden.
	''' </summary>
	Private Sub handler_combo4()
		Dim i As Short
		For i = 0 To Combo4(0).SelectedIndex
			Label4(i).Visible = True
			Combo3(i).Visible = True
			Combo5(i).Visible = True
		Next 
		For i = Combo4(0).SelectedIndex + 1 To Combo3.UBound
			Label4(i).Visible = False
			Combo3(i).Visible = False
			Combo5(i).Visible = False
		Next 
	End Sub
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim Index As Short = Command1.GetIndex(eventSender)
		Dim s As String
		
		Select Case Index
			Case 0 '[閉じる]ボタン
				Me.Close()
				
			Case 1 '[検索条件ファイル読込]ボタン
				
				' This handler only guards the initial-directory setup. On an error it resets the
				' saved path to APP_PATH and Resume retries the failing statement. On Error GoTo 0
				' then switches it off before the dialog and decode run.
				On Error GoTo ERR_RTN
				If frmEffectAggregateCondition_path = "" Then 
					CommonDialog1Open.InitialDirectory = APP_PATH
					CommonDialog1Save.InitialDirectory = APP_PATH
				Else
					' Dir with FileAttribute.Directory returns a non-empty name only when the
					' remembered folder still exists. Otherwise the dialogs fall back to APP_PATH.
					If Dir(frmEffectAggregateCondition_path, FileAttribute.Directory) <> "" Then 
						CommonDialog1Open.InitialDirectory = frmEffectAggregateCondition_path
						CommonDialog1Save.InitialDirectory = frmEffectAggregateCondition_path
					Else
						CommonDialog1Open.InitialDirectory = APP_PATH
						CommonDialog1Save.InitialDirectory = APP_PATH
					End If
				End If
				On Error GoTo 0
				
				' Both dialogs are cleared and configured the same way, and FileName is copied
				' across after ShowDialog. Whichever dialog runs, both end up holding the same
				' path. If the user cancels, FileName stays empty and nothing is loaded.
				CommonDialog1Open.FileName = ""
				CommonDialog1Save.FileName = ""
				
				CommonDialog1Open.Title = "集計条件ファイル : ロード"
				CommonDialog1Save.Title = "集計条件ファイル : ロード"
				CommonDialog1Open.DefaultExt = ".SVMS"
				CommonDialog1Save.DefaultExt = ".SVMS"
				
				CommonDialog1Open.CheckFileExists = True
				CommonDialog1Open.CheckPathExists = True
				CommonDialog1Save.CheckPathExists = True
				CommonDialog1Open.ShowReadOnly = False
				CommonDialog1Open.DereferenceLinks = False
				CommonDialog1Save.DereferenceLinks = False
				CommonDialog1Open.Filter = "集計条件ファイル (*.SVMS)|*.SVMS"
				CommonDialog1Save.Filter = "集計条件ファイル (*.SVMS)|*.SVMS"
				
				CommonDialog1Open.FilterIndex = 1
				CommonDialog1Save.FilterIndex = 1
				
				CommonDialog1Open.ShowDialog()
				CommonDialog1Save.FileName = CommonDialog1Open.FileName
				
				If CommonDialog1Open.FileName <> "" Then
					' ファイル処理の指定
					s = CommonDialog1Open.FileName
					Call decode(s)
					' The folder of the chosen file is remembered for the next load or save
					' dialog.
					frmEffectAggregateCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
				End If
				Exit Sub
				
ERR_RTN: 
				frmEffectAggregateCondition_path = APP_PATH
				Resume
				
			Case 2 '[検索条件ファイル保存]ボタン
				
				On Error GoTo ERR_RTN2
				If frmEffectAggregateCondition_path = "" Then 
					CommonDialog1Open.InitialDirectory = APP_PATH
					CommonDialog1Save.InitialDirectory = APP_PATH
				Else
					If Dir(frmEffectAggregateCondition_path, FileAttribute.Directory) <> "" Then 
						CommonDialog1Open.InitialDirectory = frmEffectAggregateCondition_path
						CommonDialog1Save.InitialDirectory = frmEffectAggregateCondition_path
					Else
						CommonDialog1Open.InitialDirectory = APP_PATH
						CommonDialog1Save.InitialDirectory = APP_PATH
					End If
				End If
				On Error GoTo 0
				
				CommonDialog1Open.FileName = ""
				CommonDialog1Save.FileName = ""
				
				CommonDialog1Open.Title = "集計条件ファイル : 保存"
				CommonDialog1Save.Title = "集計条件ファイル : 保存"
				CommonDialog1Open.DefaultExt = ".SVMS"
				CommonDialog1Save.DefaultExt = ".SVMS"
				
				CommonDialog1Open.ShowReadOnly = False
				CommonDialog1Open.DereferenceLinks = False
				CommonDialog1Save.DereferenceLinks = False
				' Only the save dialog runs here, so OverwritePrompt decides whether an existing
				' .SVMS file is replaced without asking.
				CommonDialog1Save.OverwritePrompt = True
				
				CommonDialog1Open.Filter = "集計条件ファイル (*.SVMS)|*.SVMS"
				CommonDialog1Save.Filter = "集計条件ファイル (*.SVMS)|*.SVMS"
				CommonDialog1Open.FilterIndex = 1
				CommonDialog1Save.FilterIndex = 1
				
				CommonDialog1Save.ShowDialog()
				CommonDialog1Open.FileName = CommonDialog1Save.FileName
				
				If CommonDialog1Open.FileName <> "" Then
					' ファイル処理の指定
					s = CommonDialog1Open.FileName
					Call encode(s)
					frmEffectAggregateCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
				End If
				Exit Sub
				
ERR_RTN2: 
				frmEffectAggregateCondition_path = APP_PATH
				Resume
				
			Case 3 '[検索開始]ボタン
				' Nothing is built unless every check passes. DisplayCondition is cleared so that
				' no earlier search leaks into this one.
				If is_proper_input() = False Then Exit Sub
				
				DisplayCondition.Clear()
				DisplayCondition.IsGrouping = True
				
				' GroupSql comes back as Object and is joined into CountSQL by string
				' concatenation.
				Dim GroupSql As Object = make_group_sql(DisplayCondition)
				
				make_where_sql()
				make_displist_sql(DisplayCondition)
				
				' Distinct drops repeated field names while keeping first-seen order. For example,
				' A, B, A becomes "select A,B from Effect" followed by Where_sql.
				Dim tmp_list As List(Of String) = DisplayCondition.DisplayParamList.Select(Function(ins) ins.FieldName).ToList
				tmp_list = tmp_list.Distinct.ToList
				Dim CommaList As String = String.Join(",", tmp_list)
				
				DisplayCondition.MainSQL = "select " & CommaList & " from Effect " & Where_sql
				
				' Wrapping the grouped query in count(*) counts result groups, not raw rows. Only
				' the first field is selected, because the count alone is needed. tmp_list must
				' not be empty, or First throws.
				DisplayCondition.CountSQL = "select count(*) from ( select " & tmp_list.First & " from Effect " & Where_sql & GroupSql & ")"
				
				DisplayCondition.form_title = Label1(0).Text
				
				frmSearchResult.DisplayCondition = DisplayCondition
				frmSearchResult.ShowDialog()
				
		End Select
	End Sub
	
	''' <summary>
	''' The order matters. clear_all sets Combo4 to -1, make_combo_list fills the lists, and
	''' handler_combo4 then hides every column row to match.
	''' </summary>
	Private Sub frmEffectAggregateCondition_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		clear_all()
		make_combo_list()
		handler_combo4()
	End Sub
	
	Private Sub Text1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Click
		Dim Index As Short = Text1.GetIndex(eventSender)
		Select Case Index
			' Row 6 holds dates. An empty box seeds the picker with Now, otherwise with the typed
			' text. The text is overwritten only if the shared date value is non-empty after the
			' dialog closes.
			Case 6 '日付　カレンダー
				If Trim(Text1(Index).Text) = "" Then
					frmMeasureDaySelect_date = Now
				Else
					frmMeasureDaySelect_date = Trim(Text1(Index).Text)
				End If
				frmMeasureDaySelect.ShowDialog()
				If frmMeasureDaySelect_date <> "" Then
					Text1(Index).Text = frmMeasureDaySelect_date
				End If
		End Select
	End Sub
	
	Private Sub Text2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Click
		Dim Index As Short = Text2.GetIndex(eventSender)
		Select Case Index
			Case 6 '日付　カレンダー
				If Trim(Text2(Index).Text) = "" Then
					frmMeasureDaySelect_date = Now
				Else
					frmMeasureDaySelect_date = Trim(Text2(Index).Text)
				End If
				frmMeasureDaySelect.ShowDialog()
				If frmMeasureDaySelect_date <> "" Then
					Text2(Index).Text = frmMeasureDaySelect_date
				End If
		End Select
	End Sub
	
	''' <summary>
	''' Entering a box selects all of its text, so typing replaces the old value.
	''' </summary>
	Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
		Dim Index As Short = Text1.GetIndex(eventSender)
		Text1(Index).SelectionStart = 0
		Text1(Index).SelectionLength = Len(Text1(Index).Text)
	End Sub
	
	Private Sub Text2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Enter
		Dim Index As Short = Text2.GetIndex(eventSender)
		Text2(Index).SelectionStart = 0
		Text2(Index).SelectionLength = Len(Text2(Index).Text)
	End Sub
	
	''' <summary>
	''' Runs the checks in a fixed order. The first failure shows a message, moves focus to the
	''' offending control and returns False, and the later checks are skipped. It returns True only
	''' after all checks pass and, where asked, the user confirms.
	''' </summary>
	Private Function is_proper_input() As Boolean
		is_proper_input = False
		
		Dim chk As System.Windows.Forms.CheckBox
		For Each chk In Check1
			Dim Index As Short
			Index = Check1.GetIndex(chk)
			Select Case Index
				Case 0, 1, 2, 3, 5, 6, 8, 9
					If chk.CheckState = CheckState.Checked Then
						If Trim(Text1(Index).Text) = "" Then
							MsgBox(chk.Text & "の条件で、合致条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
							Text1(Index).Focus()
							Exit Function
						End If
						' Row 6 must parse as a date. Its range check below relies on both boxes
						' having already passed IsDate.
						If Index = 6 And Not IsDate(Text1(Index).Text) Then
							MsgBox(chk.Text & "の条件で、日付が正しくありません。", MsgBoxStyle.Information, "実行前チェック")
							Text1(Index).Focus()
							Exit Function
						End If
						If Check2(Index).CheckState = CheckState.Checked Then
							If Trim(Text2(Index).Text) = "" Then
								MsgBox(chk.Text & "の条件で、範囲条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
								Text2(Index).Focus()
								Exit Function
							End If
							
							' Rows 3, 5, 8 and 9 compare their bounds numerically with Val. Val
							' reads leading digits and gives 0 for non-numeric text, so lower "10"
							' and upper "5" are rejected as reversed. Rows 0, 1 and 2 get no order
							' check.
							If Index = 3 Or Index = 5 Or Index = 8 Or Index = 9 Then
								If Val(Text1(Index).Text) > Val(Text2(Index).Text) Then
									MsgBox(chk.Text & "の条件で、下限と上限が逆転しています。", MsgBoxStyle.Information, "実行前チェック")
									Text1(Index).Focus()
									Exit Function
								End If
							ElseIf Index = 6 Then 
								' DateValue needs date text in both boxes; it raises an error
								' instead of returning False, so Text2 is checked first (Text1 above).
								If Not IsDate(Text2(Index).Text) Then
									MsgBox(chk.Text & "の条件で、日付が正しくありません。", MsgBoxStyle.Information, "実行前チェック")
									Text2(Index).Focus()
									Exit Function
								End If
								If DateValue(Text1(Index).Text) > DateValue(Text2(Index).Text) Then
									MsgBox(chk.Text & "の条件で、下限と上限が逆転しています。", MsgBoxStyle.Information, "実行前チェック")
									Text1(Index).Focus()
									Exit Function
								End If
							End If
						End If
					End If
				Case 4, 7 'コンボボックス
					If chk.CheckState = CheckState.Checked Then
						If Combo1(Index).SelectedIndex = -1 Then
							MsgBox(chk.Text & "の条件で、候補をリストより選択して下さい。", MsgBoxStyle.Information, "実行前チェック")
							Combo1(Index).Focus()
							Exit Function
						End If
					End If
			End Select
		Next chk
		
		'集計基準
		Dim cnt3 As Short = 0
		' At least one aggregation key must be checked, and each checked key must have a Combo2
		' choice.
		For Each chk In Check3
			Dim Index As Short
			Index = Check3.GetIndex(chk)
			If chk.CheckState = CheckState.Checked Then
				If Combo2(Index).SelectedIndex = -1 Then
					MsgBox(chk.Text & "の設定で、候補をリストより選択して下さい。", MsgBoxStyle.Information, "実行前チェック")
					Combo2(Index).Focus()
					Exit Function
				End If
				cnt3 = cnt3 + 1
			End If
		Next chk
		If cnt3 = 0 Then
			MsgBox("集計基準を、どれか１つは選択して下さい。", MsgBoxStyle.Information, "実行前チェック")
			Check3(0).Focus()
			Exit Function
		End If
		
		'項目数
		If Combo4(0).SelectedIndex = -1 Then
			MsgBox("表示項目の項目数を選んで下さい。これは、結果表の列数となります。", MsgBoxStyle.Information, "実行前チェック")
			Combo4(0).Focus()
			Exit Function
		End If
		
		Dim i As Short
		Dim Check As Short
		' Only the visible rows 0 through Combo4's SelectedIndex are checked. Combo4's items are
		' "1" to "n", so SelectedIndex k means k+1 columns.
		For i = 0 To Combo4(0).SelectedIndex
			If Combo3(i).SelectedIndex = -1 Then
				MsgBox("表示するデータ項目を選んで下さい。", MsgBoxStyle.Information, "実行前チェック")
				Combo3(i).Focus()
				Exit Function
			End If
			If Combo5(i).SelectedIndex = -1 Then
				MsgBox("データ項目に対する集計方法を選んで下さい。", MsgBoxStyle.Information, "実行前チェック")
				Combo5(i).Focus()
				Exit Function
			End If
			
			'文字列に不可能な集計関数が選択されていないかのチェック
			If CShort(Val(ComboList.disp_item(Combo3(i).SelectedIndex, 2))) <> 1 Then
				Dim syukei_param As DisplayConditionType.SYUKEI_PARAM
				syukei_param = ComboList.shuukei_func(Combo5(i).SelectedIndex, 0)
				
				If syukei_param.IsStringSyukeiOk = False Then
					MsgBox("文字列データでは演算出来ない集計方法です。文字列では 個数、最大、最小のみ可能です。", MsgBoxStyle.Information, "実行前チェック")
					Combo5(i).Focus()
					Exit Function
				End If
			End If
		Next 
		
		
		' If rows 0 to 6 and rows 7 to 9 are all unchecked, the search is refused. If only rows 0
		' to 6 are unchecked while some of rows 7 to 9 are set, the user must answer Yes to a
		' warning to go on.
		If Check1(0).CheckState = CheckState.Unchecked And Check1(1).CheckState = CheckState.Unchecked And Check1(2).CheckState = CheckState.Unchecked And Check1(3).CheckState = CheckState.Unchecked And Check1(4).CheckState = CheckState.Unchecked And Check1(5).CheckState = CheckState.Unchecked And Check1(6).CheckState = CheckState.Unchecked Then
			If Check1(7).CheckState = CheckState.Unchecked And Check1(8).CheckState = CheckState.Unchecked And Check1(9).CheckState = CheckState.Unchecked Then
				MsgBox("どれかの検索条件を設定して下さい。", MsgBoxStyle.Information, "実行前チェック")
				Check1(0).Focus()
				Exit Function
			End If
			Check = MsgBox("検索条件で、一般条件が入力されていません。" & vbCrLf & "そのため、膨大な記録を検索する必要があります。" & vbCrLf & "一般条件を指定する事で、検索速度は速く、結果も整理されます。" & vbCrLf & "稀なケースを検索する場合のみ強行出来ます。" & vbCrLf & vbCrLf & "この集計は推奨出来ませんが、強行しますか？", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "実行前チェック")
			
			If Check <> vbYes Then
				Check1(0).Focus()
				Exit Function
			End If
		End If
		
		is_proper_input = True
	End Function
	
	''' <summary>
	''' Resets every input to blank, unchecked or -1. Unchecking Check1 can also raise its handler,
	''' which disables the matching inputs.
	''' </summary>
	Private Sub clear_all()
		Dim txt As System.Windows.Forms.TextBox
		For Each txt In Text1
			txt.Text = ""
		Next txt
		For Each txt In Text2
			txt.Text = ""
		Next txt
		
		Dim chk As System.Windows.Forms.CheckBox
		For Each chk In Check3
			chk.CheckState = CheckState.Unchecked
		Next chk
		For Each chk In Check2
			chk.CheckState = CheckState.Unchecked
		Next chk
		For Each chk In Check1
			chk.CheckState = CheckState.Unchecked
		Next chk
		
		Dim cmb As System.Windows.Forms.ComboBox
		For Each cmb In Combo1
			cmb.SelectedIndex = -1
		Next cmb
		For Each cmb In Combo2
			cmb.SelectedIndex = -1
		Next cmb
		For Each cmb In Combo3
			cmb.SelectedIndex = -1
		Next cmb
		For Each cmb In Combo4
			cmb.SelectedIndex = -1
		Next cmb
		For Each cmb In Combo5
			cmb.SelectedIndex = -1
		Next cmb
	End Sub
	
	Private Sub make_combo_list()
		Dim cmb As System.Windows.Forms.ComboBox
		
		
		Combo1(4).Items.Clear()
		Combo1(4).Items.Add("識別無し")
		Combo1(4).Items.Add("通常品")
		Combo1(4).Items.Add("ＳＰ品")
		Combo1(4).Items.Add("ＥＣ品")
		Combo1(7).Items.Clear()
		Dim i As Short
		Dim str As String
		' The list is read from index 0 and stops at the first empty entry, so at most 101 items
		' are added.
		For i = 0 To 100
			str = ComboList.hantei_naiyou(i, 0)
			If str = "" Then
				Exit For
			Else
				Combo1(7).Items.Add(str)
			End If
		Next i
		
		For Each cmb In Combo2
			cmb.Items.Clear()
			For i = 0 To 100
				str = ComboList.disp_item(i, 0)
				If str = "" Then
					Exit For
				Else
					cmb.Items.Add(str)
				End If
			Next i
		Next cmb
		
		'表示項目の項目数
		Combo4(0).Items.Clear()
		' Combo4 offers one count per Combo3 row, shown 1-based.
		For i = Combo3.LBound To Combo3.UBound
			Combo4(0).Items.Add(VB6.Format(i + 1))
		Next i
		
		'各項目の表示すべきデータ
		For Each cmb In Combo3
			Dim Index As Object
			Index = Combo3.GetIndex(cmb)
			' Each column label is numbered 1-based from its control-array index.
			Label4(Index).Text = "項目 " & VB6.Format(Index + 1)
			cmb.Items.Clear()
			For i = 0 To 100
				str = ComboList.disp_item(i, 0)
				If str = "" Then
					Exit For
				Else
					cmb.Items.Add(str)
				End If
			Next i
		Next cmb
		
		'集計方法
		For Each cmb In Combo5
			' DataSource is cleared before rebinding, and SelectedIndex is reset afterward.
			' Binding a list selects its first item, and validation needs -1 to mean "not chosen".
			cmb.DataSource = Nothing
			cmb.DataSource = DisplayConditionType.SYUKEI_PARAM.GetList()
			cmb.DisplayMember = "DisplayName"
			cmb.ValueMember = "SyukeiMethod"
			cmb.SelectedIndex = -1
		Next cmb
		
	End Sub
End Class
