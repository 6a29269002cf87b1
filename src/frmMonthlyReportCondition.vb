' Collects a target month and a set of checked grouping fields, then turns them into a display
' condition for the monthly result form. Button 3 runs is_proper_input, which validates the month
' and fills the column and GROUP BY lists from the checked boxes, then make_sqls, which builds the
' count and main SQL plus the month total and per-day columns, and finally shows
' frmMonthlyReportResult. is_proper_input moves the picker to day 1 of its month, and make_sqls
' takes that value as the start of the range, so the two must run in that order. Buttons 1 and 2
' load and save the Check1 states as a plain text file, and frmMonthlyReportCondition_path
' remembers the last folder used so the next dialog opens there.
Option Explicit On

Imports VBCommon
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Class frmMonthlyReportCondition
        Inherits System.Windows.Forms.Form

        '------------------------------------------------------------------------------
        '	月報集計
        '------------------------------------------------------------------------------

        Private Where_sql As String ''たくさんの検索品目
        Private Group_sql As String ''たくさんの集計項目
        Private Displist_sql As String ''たくさんの表示項目

        Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
            ' The clicked button's position in the Command1 array picks the action: 0 closes the
            ' form, 1 loads settings, 2 saves them, and 3 runs the report.
            Dim Index As Short = Command1.GetIndex(eventSender)

            Select Case Index

                Case 0 ''(条件設定)終了
                    Me.Close()

                Case 1 ''(条件設定)ファイルリード
                    ' This handler covers only the folder check below. If Dir fails on the
                    ' remembered path, FILE_READ_ERR resets the path to APP_PATH and Resume reruns
                    ' the failing Dir call with that folder.
                    On Error GoTo FILE_READ_ERR
                    If frmMonthlyReportCondition_path = "" Then
                        CommonDialog1Open.InitialDirectory = APP_PATH
                        CommonDialog1Save.InitialDirectory = APP_PATH
                    Else
                        ' Dir with the Directory attribute returns a non-empty name only when the
                        ' folder exists, so a remembered folder that has since been removed falls
                        ' back to APP_PATH.
                        If Dir(frmMonthlyReportCondition_path, FileAttribute.Directory) <> "" Then
                            CommonDialog1Open.InitialDirectory = frmMonthlyReportCondition_path
                            CommonDialog1Save.InitialDirectory = frmMonthlyReportCondition_path
                        Else
                            CommonDialog1Open.InitialDirectory = APP_PATH
                            CommonDialog1Save.InitialDirectory = APP_PATH
                        End If
                    End If
                    ' From here any error jumps to CANCEL1, which just leaves the handler, so a
                    ' failure while setting up or showing the dialog ends the click without a
                    ' message. decode reports its own errors.
                    On Error GoTo CANCEL1

                    '/* デフォルトのファイル名をセットする */
                    CommonDialog1Open.FileName = ""
                    CommonDialog1Save.FileName = ""

                    '/* ファイルダイアログボックスに表示するタイトル */
                    CommonDialog1Open.Title = "月報集計設定ファイル : ロード"
                    CommonDialog1Save.Title = "月報集計設定ファイル : ロード"

                    '/* ファイル名の後ろに自動的に付加される拡張子 */
                    CommonDialog1Open.DefaultExt = ".SVGS"
                    CommonDialog1Save.DefaultExt = ".SVGS"

                    '/* 存在しないファイルを指定するとエラーを表示する */
                    CommonDialog1Open.CheckFileExists = True

                    '/* 存在しないパスを指定するとエラーを表示する */
                    CommonDialog1Open.CheckPathExists = True
                    CommonDialog1Save.CheckPathExists = True

                    '/* 読み取り専用チェックボックスをするしない */
                    CommonDialog1Open.ShowReadOnly = False

                    '/* ショートカットの実ファイルを返す */
                    CommonDialog1Open.DereferenceLinks = False
                    CommonDialog1Save.DereferenceLinks = False

                    '/* ファイルの種類を任意で複数設定する */

                    CommonDialog1Open.Filter = "月報集計設定ファイル (*.SVGS)|*.SVGS"
                    CommonDialog1Save.Filter = "月報集計設定ファイル (*.SVGS)|*.SVGS"

                    '/* デフォルトは、一番目に設定された項目 */
                    CommonDialog1Open.FilterIndex = 1
                    CommonDialog1Save.FilterIndex = 1

                    '/* ダイアログボックスを表示する */
                    CommonDialog1Open.ShowDialog()
                    ' The save dialog is kept in step with the chosen name. FileName was cleared
                    ' above, so a cancelled dialog leaves it empty and the check below skips
                    ' reading.
                    CommonDialog1Save.FileName = CommonDialog1Open.FileName

                    If CommonDialog1Open.FileName <> "" Then
                        decode((CommonDialog1Open.FileName))
                        ' The folder of the file just read is stored, so the next load or save
                        ' opens there.
                        frmMonthlyReportCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                    End If
CANCEL1:
                    ' This Exit Sub also keeps control from falling through into FILE_READ_ERR.
                    Exit Sub
FILE_READ_ERR:
                    frmMonthlyReportCondition_path = APP_PATH
                    ' Resume retries the statement that raised the error, which now sees APP_PATH
                    ' as the remembered folder.
                    Resume

                Case 2 ''(条件設定)ファイルセーブ
                    On Error GoTo FILE_WRITE_ERR
                    If frmMonthlyReportCondition_path = "" Then
                        CommonDialog1Open.InitialDirectory = APP_PATH
                        CommonDialog1Save.InitialDirectory = APP_PATH
                    Else
                        If Dir(frmMonthlyReportCondition_path, FileAttribute.Directory) <> "" Then
                            CommonDialog1Open.InitialDirectory = frmMonthlyReportCondition_path
                            CommonDialog1Save.InitialDirectory = frmMonthlyReportCondition_path
                        Else
                            CommonDialog1Open.InitialDirectory = APP_PATH
                            CommonDialog1Save.InitialDirectory = APP_PATH
                        End If
                    End If
                    On Error GoTo CANCEL2

                    '/* デフォルトのファイル名をセットする */
                    CommonDialog1Open.FileName = ""
                    CommonDialog1Save.FileName = ""

                    '/* ファイルダイアログボックスに表示するタイトル */
                    CommonDialog1Open.Title = "月報集計設定ファイル : 保存"
                    CommonDialog1Save.Title = "月報集計設定ファイル : 保存"

                    '/* ファイル名の後ろに自動的に付加される拡張子 */
                    CommonDialog1Open.DefaultExt = ".SVGS"
                    CommonDialog1Save.DefaultExt = ".SVGS"

                    '/* 読み取り専用チェックボックスをするしない */
                    CommonDialog1Open.ShowReadOnly = False

                    '/* ショートカットの実ファイルを返す */
                    CommonDialog1Open.DereferenceLinks = False
                    CommonDialog1Save.DereferenceLinks = False

                    CommonDialog1Save.OverwritePrompt = True ''存在するファイルの上書き警告

                    '/* ファイルの種類を任意で複数設定する */

                    CommonDialog1Open.Filter = "月報集計設定ファイル (*.SVGS)|*.SVGS"
                    CommonDialog1Save.Filter = "月報集計設定ファイル (*.SVGS)|*.SVGS"

                    '/* デフォルトは、一番目に設定された項目 */
                    CommonDialog1Open.FilterIndex = 1
                    CommonDialog1Save.FilterIndex = 1

                    '/* ダイアログボックスを表示する */
                    CommonDialog1Save.ShowDialog()
                    ' The chosen name is copied into the open dialog because the code below reads
                    ' it from CommonDialog1Open. On cancel both names stay empty and nothing is
                    ' written.
                    CommonDialog1Open.FileName = CommonDialog1Save.FileName
                    If CommonDialog1Open.FileName <> "" Then
                        encode((CommonDialog1Open.FileName))
                        frmMonthlyReportCondition_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                    End If
CANCEL2:
                    Exit Sub
FILE_WRITE_ERR:
                    frmMonthlyReportCondition_path = APP_PATH
                    ' As in the load branch, Resume reruns the folder check that failed, now with
                    ' APP_PATH.
                    Resume

                Case 3 ''(条件設定)集計実行
                    ' A new condition is made on each run because is_proper_input and make_sqls
                    ' only append to its lists. Reusing one would repeat the columns of earlier
                    ' runs.
                    Dim dc As New frmMonthlyReportResult.MonthDisplayConditionType
                    If is_proper_input(dc) Then
                        make_sqls(dc)
                        dc.form_title = Label1(0).Text
                        dc.IsGrouping = True
                        frmMonthlyReportResult.DisplayCondition = dc
                        ' Shown modally, so this handler waits until the result form is closed.
                        frmMonthlyReportResult.ShowDialog()
                    End If

            End Select
        End Sub

        Private Sub frmMonthlyReportCondition_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
            ' Starts on today. Only the year and month matter, because is_proper_input later moves
            ' the value to day 1.
            DateTimePicker1.Value = Now ''デフォルト
        End Sub
        ''' <summary>
        ''' Reads one CheckState per existing Check1 index, in index order, as written by encode.
        ''' Hidden boxes 5, 6 and 10 are set too. If the file runs short or holds a bad value,
        ''' reading stops at that box with a message: earlier boxes keep the file's values and later
        ''' ones keep their current state.
        ''' </summary>
        Private Sub decode(ByRef fn As String) '--ファイル読み込み
            Dim f_num As Short
            Dim value As Short
            Dim IO_Sucsess As Boolean

            ' IO_Sucsess records whether the file is open, so the error handler closes only a file
            ' that was opened.
            IO_Sucsess = False

            On Error GoTo file_in_err

            f_num = FreeFile
            FileOpen((f_num), fn, OpenMode.Input)
            IO_Sucsess = True
            ' Each box is looked up by its designer name "_Check1_i", and Controls.Find searches
            ' nested containers. Indices with no such control are skipped, so the file holds one
            ' value per box that exists.
            For i As Integer = 0 To Check1.UBound()
                Dim ctrl As String = String.Format("_{0}_{1}", "Check1", i)
                Dim fArray As System.Windows.Forms.Control() = Me.Controls.Find(ctrl, True)
                If fArray IsNot Nothing AndAlso fArray.Length > 0 Then
                    Dim WK_Check1 As CheckBox = DirectCast(fArray(0), CheckBox)
                    Input(f_num, value)
                    WK_Check1.CheckState = CType(value, System.Windows.Forms.CheckState)
                End If
            Next i

            ' The flag is cleared before closing, so an error raised by FileClose itself does not
            ' make the handler close the file a second time.
            IO_Sucsess = False
            FileClose(f_num)
            Exit Sub

file_in_err:

            If IO_Sucsess = True Then
                FileClose((f_num))
            End If
            MsgBox("ファイル読込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル読込エラー")

        End Sub
        ''' <summary>
        ''' Writes each existing Check1 box's CheckState as a number, one per line, in index order:
        ''' the layout decode reads back. Errors close the file if it was opened and show a message,
        ''' so a partly written file can remain.
        ''' </summary>
        Private Sub encode(ByRef fn As String) '--ファイル書き込み
            Dim f_num As Short
            Dim value As Short
            Dim IO_Sucsess As Boolean

            IO_Sucsess = False

            On Error GoTo file_in_err

            f_num = FreeFile
            FileOpen((f_num), fn, OpenMode.Output)
            IO_Sucsess = True
            For i As Integer = 0 To Check1.UBound()
                Dim ctrl As String = String.Format("_{0}_{1}", "Check1", i)
                Dim fArray As System.Windows.Forms.Control() = Me.Controls.Find(ctrl, True)
                If fArray IsNot Nothing AndAlso fArray.Length > 0 Then
                    Dim WK_Check1 As CheckBox = DirectCast(fArray(0), CheckBox)
                    ' The enum is stored as its numeric value: 0 for unchecked, 1 for checked, 2
                    ' for indeterminate.
                    value = WK_Check1.CheckState
                    WriteLine(f_num, value)
                End If
            Next i

            IO_Sucsess = False
            FileClose(f_num)
            Exit Sub

file_in_err:

            If IO_Sucsess = True Then
                FileClose((f_num))
            End If
            MsgBox("ファイル書込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル書込エラー")

        End Sub

        Private Function is_proper_input(ByRef condition As DisplayConditionType) As Boolean
            ' Returns False after showing a message and focusing the first box whenever a check
            ' fails. The caller then builds nothing.
            is_proper_input = False

            '| 集計年月情報
            Dim the_month As DateTime = DateTimePicker1.Value
            Dim the_first_last As DateTime = DateSerial(Year(the_month), Month(the_month), 1)
            ' The picker itself is changed, so day 17 of a month becomes day 1 of that month.
            ' make_sqls reads this value as the first day of the range.
            DateTimePicker1.Value = the_first_last '｜擬似的に１日化
            ' Day 1 of the current month is not after Now, so the current month passes this check.
            ' Only later months are rejected.
            If DateTimePicker1.Value > Now Then
                MsgBox("今月以降の集計は出来ません", MsgBoxStyle.OkOnly, "入力確認")
                Check1(0).Focus()
                Exit Function
            End If

            Dim WORK_Check1 As CheckBox

            Dim margin_num As Short = 0
            ' Checked boxes are handled in index order, and that order sets both the column order
            ' and the GROUP BY order. Each box gives one parameter: its caption becomes the title,
            ' and the case below supplies the field name and type.
            For i As Integer = 0 To Check1.UBound()
                Dim ctrl As String = String.Format("_{0}_{1}", "Check1", i)
                Dim fArray As System.Windows.Forms.Control() = Me.Controls.Find(ctrl, True)
                If fArray IsNot Nothing AndAlso fArray.Length > 0 Then
                    WORK_Check1 = DirectCast(fArray(0), CheckBox)
                    If WORK_Check1.CheckState = CheckState.Checked Then
                        Dim display_param As New DisplayConditionType.DISPLAY_PARAM
                        display_param.Title = WORK_Check1.Text
                        With display_param
                            Select Case WORK_Check1.Name
                                Case _Check1_0.Name '機種
                                    .FieldName = "Kishu"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                                Case _Check1_1.Name '機種印字仕様名称
                                    .FieldName = "KishuPrint"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                                Case _Check1_2.Name '製造ロット
                                    .FieldName = "LotMaker"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                                Case _Check1_3.Name '試験ロット
                                    .FieldName = "LotTest"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                                Case _Check1_4.Name '識別
                                    .FieldName = "Sk2Use"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                                Case _Check1_5.Name '素子番号
                                    .FieldName = "SosiSNo"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                                Case _Check1_6.Name '試験日時
                                    .FieldName = "DateStart"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.DATE_TYPE
                                Case _Check1_7.Name '判定内容
                                    .FieldName = "JudgText"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                                Case _Check1_8.Name '級番号
                                    .FieldName = "KyuuNo"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                                Case _Check1_9.Name '梱包先
                                    .FieldName = "DelivNo"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                                Case _Check1_10.Name '判定クラス
                                    .FieldName = "KyuuNo"
                                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                            End Select
                        End With
                        ' The same field name goes into both lists, so each grouping column is
                        ' also a displayed column.
                        condition.DisplayParamList.Add(display_param)
                        condition.GroupByList.Add(display_param.FieldName)
                        margin_num += 1
                    End If
                End If
            Next i
            ' At least one grouping field is required. Otherwise GROUP BY would be empty and the
            ' SQL in make_sqls could not be built.
            If margin_num = 0 Then
                MsgBox("集計分類項目から、最低限１項目を選択して下さい", MsgBoxStyle.OkOnly, "入力確認")
                Check1(0).Focus()
                Exit Function
            End If
            ' cnt holds only the grouping columns here. make_sqls adds one more for the month
            ' total.
            condition.cnt = margin_num
            Return True
        End Function

        Private Sub make_sqls(ByRef condition As frmMonthlyReportResult.MonthDisplayConditionType)
            '| 集計年月情報
            Dim the_month As DateTime = DateTimePicker1.Value
            Dim the_month_first As Double = the_month.ToOADate
            ' DateSerial rolls a month of 13 over into January of the next year, so December still
            ' gets the right end.
            Dim the_first_last As DateTime = DateSerial(Year(the_month), Month(the_month) + 1, 1)
            Dim the_month_last As Double = the_first_last.ToOADate
            Dim the_month_last_true As DateTime = DateTime.FromOADate(the_month_last - 1)

            condition.MonthInfoInYear = the_month.Year
            condition.MonthInfoInMonth = the_month.Month
            ' The day count is the gap between two first-of-month day numbers. If the next month
            ' starts 30 OA days after this one, the month has 30 days and 30 day columns follow.
            condition.MonthInfoInDayCount = CType(the_month_last - the_month_first, Short)

            '| group by
            Dim group_by As String = String.Join(",", condition.GroupByList)
            Dim sql_tail As String = " group by " & group_by
            '条件句
            Dim month_condition_string As String = "(DateStart>=" & VB6.Format(the_month_first, "") & " and DateStart<" & VB6.Format(the_month_last, "") & ")"

            ' 検索数量の設定  外側のselect文　数の取得にたぶん使われている。 Monthly_data_IO.vb内　get_countというprivate関数内の変数コマンドに値が入る
            '| ここkishuのみ限定で検索時間の短縮
            Dim select_part As Short = 0
            ' The inner query gives one row per group, and the outer count(*) counts those groups,
            ' not the records.
            condition.CountSQL = "select count(*) from (select kishu from Effect where " & month_condition_string & sql_tail & " )" ''' maybe fast

            Dim select_string As Object = group_by & ",DateStart"
            ' No GROUP BY here: one row per record, with its grouping fields and DateStart, inside
            ' the month. Any totalling is left to the code that uses MainSQL.
            condition.MainSQL = "select " & select_string & " from Effect " & "where " & month_condition_string
            ' SQL合成

            Dim dp As New DisplayConditionType.DISPLAY_PARAM
            ' The month total column follows the grouping columns and is counted in cnt. The
            ' per-day columns added below are not counted in cnt.
            condition.cnt += 1
            dp.FieldName = "MONTH_SUM"
            dp.Title = "月合計"
            dp.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
            dp.Format = "0"
            condition.DisplayParamList.Add(dp)
            ' One numeric column per day, from 1 to the day count. Each is named with the shared
            ' prefix plus the day number and titled with the day followed by 日.
            For day As Short = 1 To condition.MonthInfoInDayCount.Value
                the_first_last = DateSerial(condition.MonthInfoInYear.Value, condition.MonthInfoInMonth.Value, day)

                Dim the_month_this_day As Double = the_first_last.ToOADate

                dp = New DisplayConditionType.DISPLAY_PARAM
                With dp
                    .FieldName = VBCommon.Util.ConstUtil.MonthInfoDayColumnName & day
                    .Title = day.ToString & "日"
                    .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                    .Format = "0"
                End With
                condition.DisplayParamList.Add(dp)
            Next day
        End Sub


    End Class
