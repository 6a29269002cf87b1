' Runs one search as soon as the form is shown, then lists the results in a grid that can be saved
' or appended to a CSV file. The shared DisplayCondition must be set before the form loads,
' because it supplies the title, the count SQL, the main SQL, the column definitions and the
' grouping keys. A search first counts matching records and may ask the user to confirm a large
' count. It then loads entities, groups them, and writes one grid row per group, aggregating
' values where a column asks for it. Now_on_search and StopFlag are shared between the button
' handlers and the row-filling loop, so the stop button can interrupt the loop while other buttons
' wait. Header clicks rebuild a three-level sort.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports VBCommon.Control.Grid.CsDataGridView
Imports VBCommon.Logic
Imports VBCommon.Util
Imports VBCommon.Dao
Imports VBCommon.Logic.Entity

Friend Class frmSearchResult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds 0 when idle (assigned as False), 1 from Shown until the search starts, and 2 while
    ''' rows are written. Save, append and close act only at 0, and stop acts only at 2.
    ''' </summary>
    Dim Now_on_search As Short
    ''' <summary>
    ''' Set by the stop button, read by get_effect_datas after each row, and cleared once the start
    ''' branch finishes.
    ''' </summary>
    Dim StopFlag As Boolean

    ''' <summary>
    ''' Column indexes for sorting, most recent click first; a zero entry counts as an empty slot.
    ''' </summary>
    Private Sort_Order(3) As Integer

    ''' <summary>
    ''' Shared, so the caller fills it before the form is created; Load, set_spread_format and the
    ''' queries all read it.
    ''' </summary>
    Public Shared DisplayCondition As DisplayConditionType

    ''' <summary>
    ''' Command1 is a control array; the index selects start (0), stop (1), CSV save (2), append (3)
    ''' or close (4).
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        Dim recnum As Integer
        Dim fill_result As Integer
        Dim returnvalue As Short
        Dim retList As List(Of IGrouping(Of String, EffectEntity))

        Select Case Index
            Case 0
                ' 検索開始
                retList = Nothing
                ' A negative count is treated as a query failure, and search state is reset before
                ' returning.
                recnum = Me.get_recnum(NormalDefine.Database)
                If recnum < 0 Then
                    Now_on_search = False
                    MsgBox("該当レコードの件数取得に失敗しました。", MsgBoxStyle.OkOnly, "レコード件数取得")
                    Exit Sub
                End If
                Label2(2).Text = VB6.Format(recnum)

                If recnum = 0 Then
                    Now_on_search = False
                    MsgBox("該当レコードは存在しませんでした。", MsgBoxStyle.OkOnly, "レコード件数取得")
                    Exit Sub
                End If

                ' Value 2 marks the fill phase, the only state in which the stop button takes
                ' effect.
                Now_on_search = 2

                ' For example, with search_caution at 1000 and recnum at 1500, the user must
                ' answer Yes or the search ends here.
                If (recnum > ConnectPreset.search_caution) Then
                    ' 検索結果が警告レコード数より多い場合
                    returnvalue = MsgBox("結果レコードが大きくなりました。 [" & VB6.Format(recnum) & "]件" & vbNewLine &
                                         "表示に時間がかかる事が予想されます。" & vbNewLine & vbNewLine &
                                         "このまま表示を続行しますか？", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "レコード件数超過")
                    If returnvalue <> MsgBoxResult.Yes Then
                        Label2(0).Text = "結果レコード件数判断で中止"
                        Now_on_search = False
                        Exit Sub
                    End If
                End If
                retList = Me.getDisplayData(NormalDefine.Database)
                ' The grid only grows. With the 500 rows added in Load and recnum at 800, the
                ' columns are rebuilt and RowCount becomes 820.
                If vaSpread1.RowCount < recnum Then
                    set_spread_format()
                    vaSpread1.RowCount = recnum + 20
                End If
                ' Returns -1 when the user stopped the fill and 0 otherwise; the value is not used
                ' further here.
                fill_result = get_effect_datas(NormalDefine.Database, retList)

                ' Returning to idle lets save, append and close act again, and clearing StopFlag
                ' keeps a late stop from affecting the next search.
                Now_on_search = False
                StopFlag = False
            Case 1  '  停止  '
                ' 中止
                If Not Now_on_search = 2 Then Exit Sub
                ' レコード表示中にユーザーが中止させた
                StopFlag = True

            Case 2  '  CSV 保存  '

                ' 保存
                If Now_on_search <> False Then Exit Sub

                ' While the saved folder is checked, an error resets it to APP_PATH and Resume
                ' retries the failing statement.
                On Error GoTo ERROR_RTN2

                If frmSearchResult_path = "" Then
                    CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                    CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                Else
                    If Dir(frmSearchResult_path, FileAttribute.Directory) <> "" Then
                        CommonDialog1Open.InitialDirectory = frmSearchResult_path
                        CommonDialog1Save.InitialDirectory = frmSearchResult_path
                    Else
                        CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                        CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                    End If
                End If

                ' From here on, any error ends the handler without a message.
                On Error GoTo ERROR_RTN

                ' Both dialogs get the same settings, but only the save dialog is shown; its file
                ' name is copied to the open dialog, which supplies the path.
                CommonDialog1Open.FileName = ""
                CommonDialog1Save.FileName = "" ' ダイアログボックスのファイル名初期化
                CommonDialog1Open.Title = Label1(0).Text & "結果ファイル : 保存" ' ダイアログボックスのタイトル
                CommonDialog1Save.Title = Label1(0).Text & "結果ファイル : 保存" ' ダイアログボックスのタイトル
                CommonDialog1Open.DefaultExt = ".CSV" ' デフォルトの拡張子
                CommonDialog1Save.DefaultExt = ".CSV" ' デフォルトの拡張子
                CommonDialog1Open.ShowReadOnly = False ' 読込み専用ﾁｪｯｸﾎﾞｯｸｽを非表示
                CommonDialog1Open.DereferenceLinks = False ' ショートカットの選択

                CommonDialog1Save.DereferenceLinks = False ' ショートカットの選択

                CommonDialog1Save.OverwritePrompt = True ' 上書き確認メッセージ

                CommonDialog1Open.Filter = "結果ファイル (*.CSV)|*.CSV" ' フィルタの設定
                CommonDialog1Save.Filter = "結果ファイル (*.CSV)|*.CSV" ' フィルタの設定
                CommonDialog1Open.FilterIndex = 1
                CommonDialog1Save.FilterIndex = 1
                ' A cancelled dialog leaves FileName empty, so nothing is written.
                CommonDialog1Save.ShowDialog()

                CommonDialog1Open.FileName = CommonDialog1Save.FileName

                If CommonDialog1Open.FileName <> "" Then
                    ' Save and append differ only in the last argument: False here, True in the
                    ' append branch.
                    Call save_spread_datas(vaSpread1, (CommonDialog1Open.FileName), True, True, False)
                    ' This stores the chosen file's folder, which the next save or append hands to
                    ' Dir as the folder to check.
                    frmSearchResult_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                End If

                Exit Sub

ERROR_RTN:      Exit Sub
' Resume re-executes the statement that raised the error, now with APP_PATH as the folder.
ERROR_RTN2:
                frmSearchResult_path = NormalDefine.APP_PATH
                Resume
            Case 3
                ' 追記
                If Now_on_search <> False Then Exit Sub

                On Error GoTo ERROR_RTN2_2

                If frmSearchResult_path = "" Then
                    CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                    CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                Else
                    If Dir(frmSearchResult_path, FileAttribute.Directory) <> "" Then
                        CommonDialog1Open.InitialDirectory = frmSearchResult_path
                        CommonDialog1Save.InitialDirectory = frmSearchResult_path
                    Else
                        CommonDialog1Open.InitialDirectory = NormalDefine.APP_PATH
                        CommonDialog1Save.InitialDirectory = NormalDefine.APP_PATH
                    End If
                End If

                On Error GoTo ERROR_RTN_2

                CommonDialog1Open.FileName = ""
                CommonDialog1Save.FileName = "" ' ダイアログボックスのファイル名初期化
                CommonDialog1Open.Title = Label1(0).Text & "結果ファイル : 追記" ' ダイアログボックスのタイトル
                CommonDialog1Save.Title = Label1(0).Text & "結果ファイル : 追記" ' ダイアログボックスのタイトル
                CommonDialog1Open.DefaultExt = ".CSV" ' デフォルトの拡張子
                CommonDialog1Save.DefaultExt = ".CSV" ' デフォルトの拡張子
                CommonDialog1Open.ShowReadOnly = False ' 読込み専用ﾁｪｯｸﾎﾞｯｸｽを非表示
                CommonDialog1Open.DereferenceLinks = False ' ショートカットの選択
                CommonDialog1Save.DereferenceLinks = False ' ショートカットの選択
                ' Only the save dialog is displayed, so only its settings govern what the user may
                ' pick.
                CommonDialog1Open.CheckFileExists = True
                CommonDialog1Open.CheckPathExists = True
                CommonDialog1Save.CheckPathExists = True
                CommonDialog1Open.Filter = "結果ファイル (*.CSV)|*.CSV" ' フィルタの設定
                CommonDialog1Save.Filter = "結果ファイル (*.CSV)|*.CSV" ' フィルタの設定
                CommonDialog1Open.FilterIndex = 1
                CommonDialog1Save.FilterIndex = 1

                CommonDialog1Save.ShowDialog() 'ダイアログボックスの表示

                CommonDialog1Open.FileName = CommonDialog1Save.FileName

                If CommonDialog1Open.FileName <> "" Then
                    ' Same call as in save, except the last argument is True for append mode.
                    Call save_spread_datas(vaSpread1, (CommonDialog1Open.FileName), True, True, True)
                    frmSearchResult_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                End If

                Exit Sub

ERROR_RTN_2:    Exit Sub
ERROR_RTN2_2:
                frmSearchResult_path = NormalDefine.APP_PATH
                Resume

            Case 4  ' 終　了

                If Now_on_search <> False Then Exit Sub
                Me.Close()

        End Select
    End Sub

    ''' <summary>
    ''' Starts the search automatically. DoEvents lets the form paint before the query runs. The
    ''' start button is disabled and Now_on_search is set to 1 so save, append and close are ignored
    ''' during the count phase.
    ''' </summary>
    Private Sub frmSearchResult_Shown(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Shown
        '最初は検索開始ボタン
        If Me.Command1(0).Enabled = True Then
            Application.DoEvents()
            Command1(0).Enabled = False
            Now_on_search = 1
            Command1_Click(Command1(0), New System.EventArgs())
        End If
    End Sub

    Private Sub frmSearchResult_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        '----------------------------------------------------------------------------------------------------------------------
        '   フォーム表示時の処理
        '-----------------------------------------------------------------------------------------------------------------------

        Me.Label1(0).Text = DisplayCondition.form_title
        ' Label2(0) shows status, Label2(1) the row being written and Label2(2) the total record
        ' count.
        Me.Label2(0).Text = "該当レコード件数の取得中"
        Me.Label2(1).Text = ""
        Me.Label2(2).Text = ""
        InitGrid()

        Call set_spread_format()

        ' Starts with 500 blank rows; the start branch adds more when the count exceeds the row
        ' count.
        Me.vaSpread1.Rows.Add(500)

        Command1(0).Enabled = True
        Now_on_search = False
        StopFlag = False
    End Sub

    ''' <summary>
    ''' Rebuilds the grid with one column, 107 wide, per DisplayCondition entry. Strings are left
    ''' aligned, numeric format "0" gives an integer column, other numeric formats give a decimal
    ''' column, and every other type gives a date column.
    ''' </summary>
    Private Sub set_spread_format()

        Dim Index As Integer

        Me.vaSpread1.Columns.Clear()

        For Index = 0 To DisplayCondition.cnt - 1

            Dim column As DataGridViewColumn

            Select Case DisplayCondition.DisplayParamList(Index).FieldType
                Case DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                    column = CreateGridViewTextBoxColumn(DisplayCondition.DisplayParamList(Index).Title, String.Empty, 107, DataGridViewContentAlignment.MiddleLeft)
                Case DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                    If DisplayCondition.DisplayParamList(Index).Format = "0" Then
                        column = CreateGridViewNumberTextBoxColumn(DisplayCondition.DisplayParamList(Index).Title, DataGridViewContentAlignment.MiddleCenter, String.Empty, 107, DataGridViewContentAlignment.MiddleRight, 7, False, True, False)
                    Else
                        Dim decimalDigits As Integer = 0
                        ' decimalDigits is the number of decimal places, e.g. "0.00" gives 2. Any
                        ' other format gives 0.
                        Select Case DisplayCondition.DisplayParamList(Index).Format
                            Case "0.0" : decimalDigits = 1
                            Case "0.00" : decimalDigits = 2
                            Case "0.000" : decimalDigits = 3
                            Case "0.0000" : decimalDigits = 4
                        End Select

                        column = CreateGridViewDecimalTextBoxColumn(DisplayCondition.DisplayParamList(Index).Title, String.Empty, 107, DataGridViewContentAlignment.MiddleRight, 7, decimalDigits, False, True)
                    End If
                Case Else
                    column = CreateGridViewDateTextBoxColumn(DisplayCondition.DisplayParamList(Index).Title, String.Empty, 107, False)
            End Select

            Me.vaSpread1.Columns.Add(column)

        Next


    End Sub

    ''' <summary>
    ''' Runs CountSQL and returns the first column of the first row. An empty result or a value of
    ''' zero or less returns 0 and shows "no records" in the status label.
    ''' </summary>
    Private Function get_recnum(ByRef db As Database) As Integer
        '----------------------------------------------------------------------------------------------------------------------
        '   本関数は、該当する試験実績項目の更新レコード数を取得するものです。
        '
        '   引数 : db          データベースデータセットのアドレス
        '   戻り値: 0以上 該当するレコード数（キーに対する更新件数）
        '-----------------------------------------------------------------------------------------------------------------------

        Dim logicDao = EffectLogic.EffectDao(db, Me.Name)

        Dim sql As String = DisplayCondition.CountSQL

        Dim selectList = logicDao.SelectRawSql(sql, True)

        If selectList Is Nothing OrElse selectList.Any = False OrElse selectList(0)(0) <= 0 Then
            ' レコードされていない場合
            Label2(0).Text = "該当レコード無し"
            Return 0
        Else
            Label2(0).Text = "レコード件数の取得完了"
            Return selectList(0)(0)
        End If
    End Function

    ''' <summary>
    ''' Converts the MainSQL rows to EffectEntity objects and groups them by the keys in
    ''' GroupByList; each group becomes one grid row.
    ''' </summary>
    Private Function getDisplayData(ByRef db As Database) As List(Of IGrouping(Of String, EffectEntity))
        Dim logicDao = EffectLogic.EffectDao(db, Me.Name)

        Dim sql As String = DisplayCondition.MainSQL

        Dim selectList = logicDao.SelectRawSqlConvertEntity(sql, True)

        Return EffectLogic.GetGroupByList(selectList, DisplayCondition.GroupByList)

    End Function

    ''' <summary>
    ''' Writes one row per group and one cell per display parameter, reading entity properties by
    ''' reflection on FieldName. Returns 0 when every group was written, or -1 when the user stopped
    ''' it.
    ''' </summary>
    Private Function get_effect_datas(ByRef db As Database, groupingList As List(Of IGrouping(Of String, EffectEntity))) As Integer

        Dim row As Integer
        Dim col As Integer

        Label2(0).Text = "レコードデータ取得中"

        vaSpread1.SuspendLayout()

        Dim work As Object

        For row = 0 To groupingList.Count - 1

            Label2(1).Text = VB6.Format(row + 1)

            For col = 0 To DisplayCondition.DisplayParamList.Count - 1

                Dim dispParam = DisplayCondition.DisplayParamList(col)

                If dispParam.SyukeiParam Is Nothing Then
                    ' Without an aggregation setting, the cell shows the property of the first
                    ' entity in the group; FieldName must name a property of EffectEntity.
                    work = GetType(EffectEntity).GetProperty(dispParam.FieldName).GetValue(groupingList(row).First)
                Else
                    ' Collects the property from every entity in the group. For values 2, 4 and 6,
                    ' COUNT gives 3, MAX gives 6 and MIN gives 2, using the default comparison of
                    ' the boxed values.
                    Dim valList = groupingList(row).Select(Function(data) data.GetType.GetProperty(dispParam.FieldName).GetValue(data)).ToList

                    Select Case dispParam.SyukeiParam.SyukeiMethod
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.COUNT
                            work = valList.Count
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.MAX
                            work = valList.Max
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.MIN
                            work = valList.Min
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.AVG
                            work = MathUtil.Mean(valList)
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.STDEVP
                            work = MathUtil.PopulationStandardDeviation(valList)
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.VARP
                            work = MathUtil.PopulationVariance(valList)
                        Case DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.SUM
                            work = MathUtil.Sum(valList)
                        Case Else
                            'ありえない
                            work = Nothing
                    End Select

                End If


                If dispParam.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE Then
                    ' Val turns the value into a Double before formatting. For example, 12.345
                    ' with format "0.00" becomes "12.35", and text that does not start with a
                    ' number becomes 0.
                    work = VB6.Format(Val(work), dispParam.Format)
                ElseIf dispParam.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.DATE_TYPE Then
                    work = VB6.Format(Val(work), dispParam.Format)
                End If

                vaSpread1.Item(col, row).Value = work

            Next

            ' Lets queued clicks run between rows, which is how a stop click can set StopFlag
            ' while this loop is running.
            Application.DoEvents()

            If StopFlag = True Then
                Label2(0).Text = "検索中に中断指示"
                Exit For
            End If

        Next row

        If StopFlag = False Then
            Label2(0).Text = "レコードデータ取得完了"
            get_effect_datas = 0
        Else
            get_effect_datas = -1
        End If

        ' Layout was suspended before the loop; resuming and refreshing here runs whether the fill
        ' completed or was stopped.
        vaSpread1.ResumeLayout()
        vaSpread1.Refresh()

        Exit Function

    End Function

    ''' <summary>
    ''' Each click pushes the column to the front and keeps the three most recent. Clicking columns
    ''' 2, 5, 3 and then 4 gives [2,0,0], [5,2,0], [3,5,2] and finally [4,3,5], and the fourth slot
    ''' stays 0.
    ''' </summary>
    Private Sub vaSpread1_ColumnHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles vaSpread1.ColumnHeaderMouseClick

        If Sort_Order(0) = 0 Then
            Sort_Order(0) = e.ColumnIndex
        ElseIf Sort_Order(1) = 0 Then
            Sort_Order(1) = Sort_Order(0)
            Sort_Order(0) = e.ColumnIndex
        Else
            Sort_Order(2) = Sort_Order(1)
            Sort_Order(1) = Sort_Order(0)
            Sort_Order(0) = e.ColumnIndex
        End If

        vaSpread1.SortByList(Sort_Order.ToList)
    End Sub

    Private Sub InitGrid()
        GridSetting(vaSpread1)
    End Sub

    Private Sub GridSetting(ByRef grd As VBCommon.Control.Grid.CsDataGridView)

        With grd

            .ColumnHeadersDefaultCellStyle.Font = New Font("ＭＳ ゴシック", 11)
            .DefaultCellStyle.Font = New Font("ＭＳ ゴシック", 10)

            ' The header height can only be set while resizing is enabled, so the height is
            ' applied first and then resizing is locked.
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            .ColumnHeadersHeight = 40
            .RowTemplate.Height = 20
            .RowHeadersWidth = 50

            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

            .RowHeadersVisible = True

            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False

            .ScrollBars = ScrollBars.Both

            .DefaultCellStyle.WrapMode = DataGridViewTriState.False

            ' Cell selection lets users pick single cells instead of whole rows.
            .SelectionMode = DataGridViewSelectionMode.CellSelect

        End With

    End Sub

End Class
