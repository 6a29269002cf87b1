' Drives the search-condition form: ticking a row's check box enables its inputs and unticking
' clears and disables them, and the count picked in Combo4(0) decides how many Combo3 column
' pickers are shown. The check boxes cascade: Check1 gates Text1, Check2 and Combo1, and Check2
' gates Text2; Check3 gates Combo2, Text3 and Check4, and Check4 gates Text4. The Command1 buttons
' cancel, load or save a condition file, or run a search. A search must first pass
' is_proper_input; make_where_sql then fills the shared Where_sql used by both queries, and the
' built DisplayConditionType is given to frmSearchResult before it is shown modally. The folder of
' the last loaded or saved file is kept in frmEffectSearchCondition_path and offered as the start
' folder next time.
Option Strict Off
Option Explicit On

Imports VBCommon
Partial Friend Class frmEffectSearchCondition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rectangle shapes hosted by ShapeContainer1; no handler for them appears here.
    ''' </summary>
    Private WithEvents _Shape1_0 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape1_1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape1_2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents _Shape1_3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Private WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	
	Private Sub Check1_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.CheckStateChanged
        ' Check1 is a control array, so GetIndex turns the sender into the row number that picks
        ' the matching Text1, Text2, Check2 or Combo1 element.
        Dim Index As Short = Check1.GetIndex(eventSender)
        Dim Check As Short = Check1(Index).CheckState

        'チェックの変化で、各項目にフォーカスを持っていく。
        Select Case Index

            ' These rows take typed values: Text1 holds the match value or lower bound and Text2
            ' the upper bound, which Check2 switches on. Unticking Check2 here raises
            ' Check2_CheckStateChanged as well, which clears and disables Text2 again. On ticking,
            ' Text2 stays disabled until Check2 itself is ticked.
            Case 0, 1, 2, 3, 5, 6, 8, 9
                If Check = System.Windows.Forms.CheckState.Unchecked Then
                    Text1(Index).Text = ""
                    Text2(Index).Text = ""
                    Check2(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
                    Text1(Index).Enabled = False
                    Text2(Index).Enabled = False
                    Check2(Index).Enabled = False
                Else
                    Text1(Index).Enabled = True
                    Check2(Index).Enabled = True
                    Text1(Index).Focus()
                End If
            ' Rows 4 and 7 pick from a list instead of typed text, so unticking drops the
            ' selection to -1, the state is_proper_input rejects when the row is ticked.
            Case 4, 7
                If Check = System.Windows.Forms.CheckState.Unchecked Then
                    Combo1(Index).SelectedIndex = -1
                    Combo1(Index).Enabled = False
                Else
                    Combo1(Index).Enabled = True
                    Combo1(Index).Focus()
                End If
        End Select

    End Sub

    Private Sub Check2_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.CheckStateChanged
        Dim Index As Short = Check2.GetIndex(eventSender)
        Dim Check As Short = Check2(Index).CheckState

        ' Only the typed-value rows have an upper-bound box; other indexes fall through with no
        ' effect.
        Select Case Index

            Case 0, 1, 2, 3, 5, 6, 8, 9
                If Check = System.Windows.Forms.CheckState.Unchecked Then
                    Text2(Index).Text = ""
                    Text2(Index).Enabled = False
                Else
                    Text2(Index).Enabled = True
                    ' Focus moves into the box so the user can type the upper bound at once.
                    Text2(Index).Focus()
                End If
        End Select
    End Sub

    Private Sub Check3_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.CheckStateChanged
        Dim Index As Short = Check3.GetIndex(eventSender)
        Dim Check As Short = Check3(Index).CheckState

        ' Unticking Check4 here raises Check4_CheckStateChanged, which also clears and disables
        ' Text4, so Text4 ends up empty and disabled either way.
        If Check = System.Windows.Forms.CheckState.Unchecked Then
            Text4(Index).Text = ""
            Check4(Index).CheckState = System.Windows.Forms.CheckState.Unchecked
            Text3(Index).Text = ""
            Combo2(Index).SelectedIndex = -1
            Combo2(Index).Enabled = False
            Text3(Index).Enabled = False
            Check4(Index).Enabled = False
        Else
            ' Text4 is not enabled here; it waits for Check4, which is now enabled.
            Combo2(Index).Enabled = True
            Text3(Index).Enabled = True
            Check4(Index).Enabled = True
            Combo2(Index).Focus()
        End If
    End Sub

    Private Sub Check4_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.CheckStateChanged
        Dim Index As Short = Check4.GetIndex(eventSender)
        Dim Check As Short = Check4(Index).CheckState
        If Check = System.Windows.Forms.CheckState.Unchecked Then
            Text4(Index).Text = ""
            Text4(Index).Enabled = False
        Else
            Text4(Index).Enabled = True
            Text4(Index).Focus()
        End If
    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo4.SelectedIndexChanged
        Dim Index As Short = Combo4.GetIndex(eventSender)

        ' Only Combo4(0) sets the column count; other Combo4 elements change nothing here.
        Select Case Index
            Case 0
                Call handler_combo4()
        End Select
    End Sub

    ''' <summary>
    ''' Shows Label4/Combo3 rows 0 to Combo4(0).SelectedIndex and hides the rest. For example,
    ''' SelectedIndex 2 shows rows 0, 1 and 2 and hides 3 up to Combo3.UBound. With SelectedIndex -1
    ''' the first loop runs zero times and every row is hidden. Label4 must have at least as many
    ''' elements as Combo3.
    ''' </summary>
    Private Sub handler_combo4()
        Dim i As Short
        For i = 0 To Combo4(0).SelectedIndex
            Label4(i).Visible = True
            Combo3(i).Visible = True
        Next i
        ' The hide loop ends at Combo3.UBound, so rows beyond it in Label4 are never touched.
        For i = Combo4(0).SelectedIndex + 1 To Combo3.UBound
            Label4(i).Visible = False
            Combo3(i).Visible = False
        Next i
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)

        Select Case Index
            ' Index 0 cancels, 1 loads a condition file, 2 saves one and 3 runs the search.
            Case 0  'Cancel
                Me.Close()
            Case 1  'Open
                ' LABEL_CATCH_1 covers only the start-folder choice: on an error it resets the
                ' stored path to APP_PATH and Resume runs the failing statement again with that
                ' path.
                On Error GoTo LABEL_CATCH_1


                If frmEffectSearchCondition_path = "" Then
                    CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                    CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                Else
                    ' Dir with the Directory attribute returns a non-empty name when the path
                    ' exists, whether it is a file or a folder. The stored path is the folder of
                    ' the last loaded or saved file.
                    If Dir(frmEffectSearchCondition_path, Microsoft.VisualBasic.FileAttribute.Directory) <> "" Then
                        CommonDialog1Open.InitialDirectory = frmEffectSearchCondition_path
                        CommonDialog1Save.InitialDirectory = frmEffectSearchCondition_path
                    Else
                        CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                        CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                    End If
                End If

                ' From here on any error, in the dialog or in decode, jumps to LABEL_CATCH_2 and
                ' ends the click silently with no message.
                On Error GoTo LABEL_CATCH_2

                ' Both dialogs are set up alike even though only the open dialog is shown, and the
                ' chosen name is copied into the save dialog afterwards. Clearing FileName first
                ' means a cancelled dialog leaves it empty, so decode is skipped.
                CommonDialog1Open.FileName = ""
                CommonDialog1Save.FileName = ""
                CommonDialog1Open.Title = "検索条件ファイル : ロード"
                CommonDialog1Save.Title = "検索条件ファイル : ロード"
                CommonDialog1Open.DefaultExt = ".SVMJ"
                CommonDialog1Save.DefaultExt = ".SVMJ"
                CommonDialog1Open.CheckFileExists = True
                CommonDialog1Open.CheckPathExists = True
                CommonDialog1Save.CheckPathExists = True
                CommonDialog1Open.ShowReadOnly = False
                CommonDialog1Open.DereferenceLinks = False
                CommonDialog1Save.DereferenceLinks = False
                CommonDialog1Open.Filter = "検索条件ファイル (*.SVMJ)|*.SVMJ"
                CommonDialog1Save.Filter = "検索条件ファイル (*.SVMJ)|*.SVMJ"
                CommonDialog1Open.FilterIndex = 1
                CommonDialog1Save.FilterIndex = 1
                CommonDialog1Open.ShowDialog()

                ' An empty name means the user cancelled, so nothing is loaded and the remembered
                ' folder is kept.
                CommonDialog1Save.FileName = CommonDialog1Open.FileName
                If CommonDialog1Open.FileName <> "" Then
                    decode(CommonDialog1Open.FileName)
                    ' Only the folder of the chosen file is stored; it becomes InitialDirectory on
                    ' the next load or save.
                    frmEffectSearchCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                End If
                Exit Sub

            LABEL_CATCH_2:
                Exit Sub
            LABEL_CATCH_1:
                frmEffectSearchCondition_path = NormalDefine.APP_PATH
                ' Resume retries the statement that raised the error, not the statement after it.
                Resume

            Case 2  'Save

                ' Same start-folder logic as the load branch, with LABEL_CATCH_3 resetting the
                ' path and retrying.
                On Error GoTo LABEL_CATCH_3

                If frmEffectSearchCondition_path = "" Then
                    CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                    CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                Else
                    If Dir(frmEffectSearchCondition_path, Microsoft.VisualBasic.FileAttribute.Directory) <> "" Then
                        CommonDialog1Open.InitialDirectory = frmEffectSearchCondition_path
                        CommonDialog1Save.InitialDirectory = frmEffectSearchCondition_path
                    Else
                        CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                        CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                    End If
                End If

                On Error GoTo LABEL_CATCH_4

                CommonDialog1Open.FileName = ""
                CommonDialog1Save.FileName = ""
                CommonDialog1Open.Title = "検索条件ファイル : 保存"
                CommonDialog1Save.Title = "検索条件ファイル : 保存"
                CommonDialog1Open.DefaultExt = ".SVMJ"
                CommonDialog1Save.DefaultExt = ".SVMJ"
                CommonDialog1Open.ShowReadOnly = False
                CommonDialog1Open.DereferenceLinks = False
                CommonDialog1Save.DereferenceLinks = False
                ' OverwritePrompt makes the save dialog ask before replacing an existing file.
                CommonDialog1Save.OverwritePrompt = True
                CommonDialog1Open.Filter = "検索条件ファイル (*.SVMJ)|*.SVMJ"
                CommonDialog1Save.Filter = "検索条件ファイル (*.SVMJ)|*.SVMJ"
                CommonDialog1Open.FilterIndex = 1
                CommonDialog1Save.FilterIndex = 1
                CommonDialog1Save.ShowDialog()

                ' The save dialog's name is copied into the open dialog as well, so both dialogs
                ' hold the same name after either action; an empty name again means cancel.
                CommonDialog1Open.FileName = CommonDialog1Save.FileName
                If CommonDialog1Open.FileName <> "" Then
                    encode(CommonDialog1Open.FileName)
                    frmEffectSearchCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                End If
                Exit Sub

            LABEL_CATCH_4:
                Exit Sub
            LABEL_CATCH_3:
                frmEffectSearchCondition_path = NormalDefine.APP_PATH
                Resume

            Case 3  '検索実行

                ' Validation shows its own message and focus, so a failure just ends the click.
                If Not is_proper_input() Then Exit Sub


                Dim DisplayCondition As New DisplayConditionType
                ''↓板厚群なし。
                ''検索実行
                DisplayCondition.IsGrouping = False

                '一応.Count(*)で、全部数を数える
                Call make_where_sql()
                ' make_where_sql must run before this line because both CountSQL and MainSQL read
                ' the shared Where_sql it fills.
                DisplayCondition.CountSQL = "select count(*) from Effect " & Where_sql

                'リストビュー表示用データの取得
                Call make_displist_sql(DisplayCondition)

                '画面表示SQLを生成
                Dim list_temp As List(Of String) = DisplayCondition.DisplayParamList.Select(Function(ins) ins.FieldName).ToList()
                ' Distinct drops repeated field names so a column is selected once when several
                ' display entries share a field; for example Kishu, LotTest, Kishu becomes
                ' "Kishu,LotTest".
                list_temp = list_temp.Distinct.ToList
                Dim field_str As String = String.Join(",", list_temp)

                ' The query keeps the same WHERE as the count query, so the count and the listed
                ' rows agree. The rows are always sorted by Kishu, LotTest and SosiSNo.
                DisplayCondition.MainSQL = "select " & field_str & " from Effect " & Where_sql & " order by Kishu,LotTest,SosiSNo"
                DisplayCondition.form_title = Label1(0).Text

                ' DisplayCondition is set before ShowDialog so the result form has the queries
                ' when it opens; the form stays blocked until the result form closes.
                frmSearchResult.DisplayCondition = DisplayCondition
                frmSearchResult.ShowDialog()
        End Select
    End Sub

    Private Sub frmEffectSearchCondition_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Order matters: inputs are reset first, the lists are built next, and handler_combo4 runs
        ' last so the visible column rows match whatever Combo4(0) holds once the lists exist.
        Call clear_all()
        Call make_combo_list()
        Call handler_combo4()

        ' Focus starts on the first condition check box.
        Me.ActiveControl = _Check1_0
    End Sub

    Private Sub Text1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Click
        Dim Index As Short = Text1.GetIndex(eventSender)
        ' Only row 6, the date row, opens the date dialog on click.
        Select Case Index
            Case 6
                '対象日選択ダイアログへ
                If Trim(Text1(Index).Text) = "" Then
                    ' The date dialog reads its start value from the shared
                    ' frmMeasureDaySelect_date: the current time when the box is empty, otherwise
                    ' the typed text.
                    frmMeasureDaySelect_date = Now
                Else
                    frmMeasureDaySelect_date = Trim(Text1(Index).Text)
                End If
                frmMeasureDaySelect.ShowDialog()
                ' The box is overwritten only when the shared value is non-empty after the dialog
                ' closes.
                If frmMeasureDaySelect_date <> "" Then
                    Text1(Index).Text = frmMeasureDaySelect_date
                End If
        End Select
    End Sub

    Private Sub Text2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Click
        Dim Index As Short = Text2.GetIndex(eventSender)
        Select Case Index
            ' Same date-dialog exchange as Text1_Click, here for the upper bound of row 6.
            Case 6
                '対象日選択ダイアログへ
                If Trim(Text2(Index).Text) = "" Then
                    frmMeasureDaySelect_date = Now
                Else
                    frmMeasureDaySelect_date = Trim(Text2(Index).Text)
                End If
                Call frmMeasureDaySelect.ShowDialog()
                If frmMeasureDaySelect_date <> "" Then
                    Text2(Index).Text = frmMeasureDaySelect_date
                End If
        End Select
    End Sub

    Private Sub Text1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Enter
        Dim Index As Short = Text1.GetIndex(eventSender)

        'TEXTが選択されていることを、全範囲選択で現す。
        Text1(Index).SelectionStart = 0
        ' Selecting the whole text on entry lets typing replace the old value; an empty box gives
        ' length 0.
        Text1(Index).SelectionLength = Len(Text1(Index).Text)
    End Sub

    Private Sub Text2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text2.Enter
        Dim Index As Short = Text2.GetIndex(eventSender)

        'TEXTが選択されていることを、全範囲選択で現す。
        Text2(Index).SelectionStart = 0
        Text2(Index).SelectionLength = Len(Text2(Index).Text)
    End Sub

    Private Sub Text3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text3.Enter
        Dim Index As Short = Text3.GetIndex(eventSender)

        'TEXTが選択されていることを、全範囲選択で現す。
        Text3(Index).SelectionStart = 0
        Text3(Index).SelectionLength = Len(Text3(Index).Text)
    End Sub

    Private Sub Text4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.Enter
        Dim Index As Short = Text4.GetIndex(eventSender)

        'TEXTが選択されていることを、全範囲選択で現す。
        Text4(Index).SelectionStart = 0
        Text4(Index).SelectionLength = Len(Text4(Index).Text)
    End Sub

    Private Function is_proper_input() As Boolean
        ' Stays False unless every check below passes. Each failing check shows a message, moves
        ' focus to the faulty control and leaves at once, so only the first problem is reported.
        is_proper_input = False

        '具体的にデータ不足など。
        Dim chk1 As System.Windows.Forms.CheckBox
        Dim Index As Short
        For Each chk1 In Check1
            Index = Check1.GetIndex(chk1)
            Select Case Index
                Case 0, 1, 2, 3, 5, 6, 8, 9
                    If chk1.CheckState = System.Windows.Forms.CheckState.Checked Then
                        If Trim(Text1(Index).Text) = "" Then
                            MsgBox(chk1.Text & "の条件で、合致条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
                            Text1(Index).Focus()
                            Exit Function
                        End If
                        ' And does not short-circuit in VB, but IsDate is never given an error to
                        ' raise, so evaluating both sides is harmless.
                        If Index = 6 And Not IsDate(Text1(Index).Text) Then
                            MsgBox(chk1.Text & "の条件で、日付が正しくありません。", MsgBoxStyle.Information, "実行前チェック")
                            Text1(Index).Focus()
                            Exit Function
                        End If
                        If Check2(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
                            If Trim(Text2(Index).Text) = "" Then
                                MsgBox(chk1.Text & "の条件で、範囲条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
                                Text2(Index).Focus()
                                Exit Function
                            End If
                            ' Only rows 3, 5, 8 and 9 are compared as numbers. Val reads the
                            ' leading number, so "12" and "9" compare as 12 > 9 and fail as
                            ' reversed, not as text.
                            If Index = 3 Or Index = 5 Or Index = 8 Or Index = 9 Then
                                If Val(Text1(Index).Text) > Val(Text2(Index).Text) Then
                                    MsgBox(chk1.Text & "の条件で、下限と上限が逆転しています。", MsgBoxStyle.Information, "実行前チェック")
                                    Text1(Index).Focus()
                                    Exit Function
                                End If
                            End If
                            If Index = 6 Then
                                ' DateValue raises an error on text it cannot read as a date, so
                                ' Text2 is checked first (Text1 above).
                                If Not IsDate(Text2(Index).Text) Then
                                    MsgBox(chk1.Text & "の条件で、日付が正しくありません。", MsgBoxStyle.Information, "実行前チェック")
                                    Text2(Index).Focus()
                                    Exit Function
                                End If
                                If DateValue(Text1(Index).Text) > DateValue(Text2(Index).Text) Then
                                    MsgBox(chk1.Text & "の条件で、下限と上限が逆転しています。", MsgBoxStyle.Information, "実行前チェック")
                                    Text1(Index).Focus()
                                    Exit Function
                                End If
                            End If
                        End If
                    End If
                Case 4, 7
                    If chk1.CheckState = System.Windows.Forms.CheckState.Checked Then
                        ' A ticked list row needs a picked entry; -1 means nothing was selected.
                        If Combo1(Index).SelectedIndex = -1 Then
                            MsgBox(chk1.Text & "の条件で、候補をリストより選択して下さい。", MsgBoxStyle.Information, "実行前チェック")
                            Combo1(Index).Focus()
                            Exit Function
                        End If
                    End If
            End Select
        Next chk1

        Dim chk3 As System.Windows.Forms.CheckBox
        For Each chk3 In Check3
            Index = Check3.GetIndex(chk3)
            ' Each ticked numeric row needs a picked field in Combo2 and a value in Text3; when
            ' Check4 is ticked it also needs an upper bound in Text4 not below Text3, compared
            ' with Val as above.
            If chk3.CheckState = System.Windows.Forms.CheckState.Checked Then
                If Combo2(Index).SelectedIndex = -1 Then
                    MsgBox(chk3.Text & "の条件で、候補をリストより選択して下さい。", MsgBoxStyle.Information, "実行前チェック")
                    Combo2(Index).Focus()
                    Exit Function
                End If
                If Trim(Text3(Index).Text) = "" Then
                    MsgBox(chk3.Text & "の条件で、合致条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
                    Text3(Index).Focus()
                    Exit Function
                End If
                If Check4(Index).CheckState = System.Windows.Forms.CheckState.Checked Then
                    If Trim(Text4(Index).Text) = "" Then
                        MsgBox(chk3.Text & "の条件で、範囲条件が未入力です。", MsgBoxStyle.Information, "実行前チェック")
                        Text4(Index).Focus()
                        Exit Function
                    End If
                    If Val(Text3(Index).Text) > Val(Text4(Index).Text) Then
                        MsgBox(chk3.Text & "の条件で、下限と上限が逆転しています。", MsgBoxStyle.Information, "実行前チェック")
                        Text3(Index).Focus()
                        Exit Function
                    End If
                End If
            End If
        Next chk3

        '数値チェック。
        '強引なやり方だ、、、
        For Each tb In {Text3, Text4}
            For Each tp As System.Windows.Forms.TextBox In tb
                Dim errmsg As String = Nothing
                If Not Util.InputCheck.CheckDecimal(tp.Text, "dummy", False, errmsg) Then
                    MsgBox("数値条件に数値以外が入力されています。")
                    tp.Focus()
                    is_proper_input = False
                    Exit Function
                End If
            Next
        Next

        ' Combo4(0) gives the number of result columns; rows 0 to its SelectedIndex are the
        ' visible Combo3 pickers and each must have a field chosen.
        If Combo4(0).SelectedIndex = -1 Then
            MsgBox("表示項目の項目数を選んで下さい。これは、結果表の列数となります。", MsgBoxStyle.Information, "実行前チェック")
            Combo4(0).Focus()
            Exit Function
        End If
        For Index = 0 To Combo4(0).SelectedIndex
            If Combo3(Index).SelectedIndex = -1 Then
                MsgBox("表示するデータ項目を選んで下さい。", MsgBoxStyle.Information, "実行前チェック")
                Combo3(Index).Focus()
                Exit Function
            End If
        Next Index

        '一般条件チェック
        Dim returnvalue As Short
        ' Rows 0 to 6 of Check1 are the general conditions. If none of them is ticked and rows 7
        ' to 9 and Check3(0) to Check3(2) are also unticked, there is no condition at all and the
        ' search is refused.
        If (Check1(0).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(1).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(2).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(3).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(4).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(5).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(6).CheckState = System.Windows.Forms.CheckState.Unchecked) Then
            If (Check1(7).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(8).CheckState = System.Windows.Forms.CheckState.Unchecked And Check1(9).CheckState = System.Windows.Forms.CheckState.Unchecked) Then
                If (Check3(0).CheckState = System.Windows.Forms.CheckState.Unchecked And Check3(1).CheckState = System.Windows.Forms.CheckState.Unchecked And Check3(2).CheckState = System.Windows.Forms.CheckState.Unchecked) Then
                    MsgBox("どれかの検索条件を設定して下さい。", MsgBoxStyle.Information, "実行前チェック")
                    Check1(0).Focus()
                    Exit Function
                End If
            End If
            ' With only rows 7 to 9 or numeric conditions set, the user is warned that a broad
            ' search follows and must confirm it.
            returnvalue = MsgBox("検索条件で、一般条件が入力されていません。" & vbCrLf & "そのため、膨大な記録を検索する必要があります。" & vbCrLf & "一般条件を指定する事で、検索速度は速く、結果も整理されます。" & vbCrLf & "判定結果や数値条件による、稀なケースを検索する場合のみ使えます。" & vbCrLf & vbCrLf & "この検索は推奨出来ませんが、強行しますか？", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, "実行前チェック")
            ' Any answer other than Yes, including closing the box, cancels the search.
            If returnvalue <> MsgBoxResult.Yes Then
                Check1(0).Focus()
                Exit Function
            End If
        End If

        'ここまできたらOK
        is_proper_input = True
    End Function

    ''' <summary>
    ''' Resets every input to its empty state. Setting a CheckState or SelectedIndex raises its
    ''' changed event only when the value really changes. Each dependent box (Check4, Check2) is
    ''' unticked before its parent (Check3, Check1), so every handler still finds its own controls
    ''' in place.
    ''' </summary>
    Private Sub clear_all()
        Dim dummy_txt As System.Windows.Forms.TextBox
        Dim dummy_chk As System.Windows.Forms.CheckBox
        Dim dummy_com As System.Windows.Forms.ComboBox

        For Each dummy_txt In Text1
            dummy_txt.Text = ""
        Next
        For Each dummy_txt In Text2
            dummy_txt.Text = ""
        Next
        For Each dummy_txt In Text3
            dummy_txt.Text = ""
        Next
        For Each dummy_txt In Text4
            dummy_txt.Text = ""
        Next

        For Each dummy_chk In Check4
            dummy_chk.CheckState = System.Windows.Forms.CheckState.Unchecked
        Next
        For Each dummy_chk In Check3
            dummy_chk.CheckState = System.Windows.Forms.CheckState.Unchecked
        Next
        For Each dummy_chk In Check2
            dummy_chk.CheckState = System.Windows.Forms.CheckState.Unchecked
        Next
        For Each dummy_chk In Check1
            dummy_chk.CheckState = System.Windows.Forms.CheckState.Unchecked
        Next

        ' Setting Combo4(0) to -1 raises Combo4_SelectedIndexChanged only if it had a selection;
        ' Load calls handler_combo4 itself afterwards, so visibility is right either way.
        For Each dummy_com In Combo1
            dummy_com.SelectedIndex = -1
        Next
        For Each dummy_com In Combo2
            dummy_com.SelectedIndex = -1
        Next
        For Each dummy_com In Combo3
            dummy_com.SelectedIndex = -1
        Next
        For Each dummy_com In Combo4
            dummy_com.SelectedIndex = -1
        Next

    End Sub
End Class
