' Shows a monthly tally grid built from the shared DisplayCondition, which the caller fills before
' opening the form. Load builds the grid columns from DisplayParamList. The first Activated event
' then triggers the search button, which runs CountSQL to size the grid, runs MainSQL to fetch
' entities, groups them by GroupByList and writes one row per group. Now_on_search tracks the
' phase (0 idle, 1 starting, 2 filling rows) and gates the other buttons, while StopFlag, polled
' between rows, lets the stop button end the fill early. Results can be written or appended to a
' CSV file, and header clicks re-sort the grid by recently clicked columns.
Imports VBCommon.Util
Imports VBCommon.Dao
Imports VBCommon.Logic
Imports VBCommon
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmMonthlyReportResult
    Inherits System.Windows.Forms.Form

    Private Mgin_left As Integer '左マージン
    Private Mgin_right As Integer '右マージン
    Private Mgin_top As Integer '上マージン
    Private Mgin_btm As Integer   '下マージン

    ''' <summary>
    ''' Search phase: 0 when idle, 1 from activation until rows start filling, and 2 while get_lists
    ''' fills rows. Save, append and close act only at 0, and stop acts only at 2.
    ''' </summary>
    Private Now_on_search As Short
    ''' <summary>
    ''' Set by the stop button and read by get_lists after each row. Command1_Click clears it again
    ''' when the search finishes.
    ''' </summary>
    Private StopFlag As Boolean

    ''' <summary>
    ''' Column indexes passed to SortByList, newest first, where -1 marks an unused slot. The header
    ''' click handler fills only the first three slots, so the fourth stays -1.
    ''' </summary>
    Private Sort_Order() As Integer = {-1, -1, -1, -1}

    ''' <summary>
    ''' Shared by all instances and read in Load, set_spread_format, get_recnum and get_lists, so it
    ''' must be filled before the form is shown.
    ''' </summary>
    Public Shared DisplayCondition As New MonthDisplayConditionType

    Public Class MonthDisplayConditionType
        Inherits DisplayConditionType

        ''' <summary>
        ''' Year and month of the report. get_lists reads both with .Value to build each day's time
        ''' range, and Load shows them in the heading.
        ''' </summary>
        Public Property MonthInfoInYear As Integer?
        Public Property MonthInfoInMonth As Integer?
        Public Property MonthInfoInDayCount As Integer?

    End Class

    ''' <summary>
    ''' Dispatches the control-array buttons by index: 0 runs the search, 1 requests a stop, 2 saves
    ''' to CSV, 3 appends to CSV and 4 closes the form.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Dim Index As Short = Command1.GetIndex(eventSender)
        Dim flag, recnum As Integer
        Select Case Index
            Case 0
                ' The count query fixes the row count up front, and get_lists then writes one row
                ' per group by index, so CountSQL is expected to yield the number of groups that
                ' MainSQL produces.
                recnum = get_recnum(Database)
                If recnum < 0 Then
                    Now_on_search = 0
                    MsgBox("該当レコードの件数取得に失敗しました。", vbOKOnly, "レコード件数取得")
                    Exit Sub
                End If
                Label2(2).Text = VB6.Format(recnum)
                If recnum = 0 Then
                    Now_on_search = 0
                    MsgBox("該当レコードは存在しませんでした。", vbOKOnly, "レコード件数取得")
                    Exit Sub
                End If
                ' Phase 2 lets the stop button take effect while rows are being filled.
                Now_on_search = 2
                vaSpread1.RowCount = recnum

                ' Lets the resized grid and the count label repaint before the fill loop starts.
                System.Windows.Forms.Application.DoEvents()

                flag = get_lists(Database)
                Label2(0).Text = "月集計取得完了"
                Now_on_search = 0
                ' Cleared here so that a stop from this run does not carry over into a later one.
                StopFlag = False
            Case 1
                ' A stop only matters while get_lists is filling rows, and get_lists checks the
                ' flag after each row.
                If Now_on_search <> 2 Then Exit Sub
                StopFlag = True
            Case 2
                ' Saving is allowed only when no search is running, and the empty Then branch
                ' ignores the click otherwise.
                If Now_on_search <> 0 Then
                Else
                    ' If checking the remembered folder raises an error, SaveErrRetry resets the
                    ' folder to APP_PATH, and Resume re-runs the failing statement with that
                    ' folder.
                    On Error GoTo SaveErrRetry
                    If frmSearchResult_path = "" Then
                        CommonDialog1Open.InitialDirectory = APP_PATH
                        CommonDialog1Save.InitialDirectory = APP_PATH
                    Else
                        ' Dir with the Directory attribute returns an empty string when the folder
                        ' no longer exists, and in that case the dialogs fall back to APP_PATH.
                        If Dir(frmSearchResult_path, FileAttribute.Directory) <> "" Then
                            CommonDialog1Open.InitialDirectory = frmSearchResult_path
                            CommonDialog1Save.InitialDirectory = frmSearchResult_path
                        Else
                            CommonDialog1Open.InitialDirectory = APP_PATH
                            CommonDialog1Save.InitialDirectory = APP_PATH
                        End If
                    End If
                    ' From this point on, any error simply leaves the handler without saving.
                    On Error GoTo SaveErrExit
                    CommonDialog1Open.FileName = ""
                    CommonDialog1Save.FileName = ""
                    CommonDialog1Open.Title = Label1(0).Text & "結果ファイル : 保存"
                    CommonDialog1Save.Title = Label1(0).Text & "結果ファイル : 保存"
                    CommonDialog1Open.DefaultExt = ".CSV"
                    CommonDialog1Save.DefaultExt = ".CSV"
                    CommonDialog1Open.ShowReadOnly = False
                    CommonDialog1Open.DereferenceLinks = False
                    CommonDialog1Save.DereferenceLinks = False
                    CommonDialog1Save.OverwritePrompt = True
                    CommonDialog1Open.Filter = "結果ファイル (*.CSV)|*.CSV"
                    CommonDialog1Save.Filter = "結果ファイル (*.CSV)|*.CSV"
                    CommonDialog1Open.FilterIndex = 1
                    CommonDialog1Save.FilterIndex = 1
                    ' Only the save dialog is shown. Its chosen name is copied to the open dialog,
                    ' whose FileName the rest of the branch uses, and a cancel leaves the name
                    ' empty, so nothing is written.
                    CommonDialog1Save.ShowDialog()
                    CommonDialog1Open.FileName = CommonDialog1Save.FileName

                    If CommonDialog1Open.FileName <> "" Then
                        ' The last argument is False here and True in the append branch, and this
                        ' is the only difference between the two calls.
                        save_spread_datas(vaSpread1, (CommonDialog1Open.FileName), True, True, False)
                        ' The file's folder is remembered and tried as the start folder next
                        ' time.
                        frmSearchResult_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                    End If
                    Exit Sub
SaveErrExit:
                    Exit Sub
SaveErrRetry:
                    frmSearchResult_path = APP_PATH
                    Resume
                End If
            ' Follows the same flow as saving, except that the dialog title says append and the
            ' last argument to save_spread_datas is True.
            Case 3
                If Now_on_search <> 0 Then
                Else
                    On Error GoTo AppendErrRetry
                    If frmSearchResult_path = "" Then
                        CommonDialog1Open.InitialDirectory = APP_PATH
                        CommonDialog1Save.InitialDirectory = APP_PATH
                    Else
                        If Dir(frmSearchResult_path, FileAttribute.Directory) <> "" Then
                            CommonDialog1Open.InitialDirectory = frmSearchResult_path
                            CommonDialog1Save.InitialDirectory = frmSearchResult_path
                        Else
                            CommonDialog1Open.InitialDirectory = APP_PATH
                            CommonDialog1Save.InitialDirectory = APP_PATH
                        End If
                    End If

                    On Error GoTo AppendErrExit
                    CommonDialog1Open.FileName = ""
                    CommonDialog1Save.FileName = ""
                    CommonDialog1Open.Title = Label1(0).Text & "結果ファイル : 追記"
                    CommonDialog1Save.Title = Label1(0).Text & "結果ファイル : 追記"
                    CommonDialog1Open.DefaultExt = ".CSV"
                    CommonDialog1Save.DefaultExt = ".CSV"
                    CommonDialog1Open.ShowReadOnly = False
                    CommonDialog1Open.DereferenceLinks = False
                    CommonDialog1Save.DereferenceLinks = False
                    CommonDialog1Open.CheckFileExists = True
                    CommonDialog1Open.CheckPathExists = True
                    CommonDialog1Save.CheckPathExists = True
                    CommonDialog1Open.Filter = "結果ファイル (*.CSV)|*.CSV"
                    CommonDialog1Save.Filter = "結果ファイル (*.CSV)|*.CSV"
                    CommonDialog1Open.FilterIndex = 1
                    CommonDialog1Save.FilterIndex = 1
                    CommonDialog1Save.ShowDialog()
                    CommonDialog1Open.FileName = CommonDialog1Save.FileName

                    If CommonDialog1Open.FileName <> "" Then
                        save_spread_datas(vaSpread1, (CommonDialog1Open.FileName), True, True, True)
                        frmSearchResult_path = System.IO.Path.GetDirectoryName(CommonDialog1Open.FileName)
                    End If
                    Exit Sub
AppendErrExit:
                    Exit Sub
AppendErrRetry:
                    frmSearchResult_path = APP_PATH
                    Resume
                End If
            Case 4
                ' Closing is refused while a search is in progress.
                If Now_on_search <> 0 Then
                Else
                    Me.Close()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs the search only once. The first activation disables the search button, so later
    ''' activations skip this block. Phase 1 is set before the call, so the other buttons ignore
    ''' clicks until the search ends.
    ''' </summary>
    Private Sub frmMonthlyReportResult_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        If Command1(0).Enabled = True Then
            Application.DoEvents()
            Command1(0).Enabled = False
            Now_on_search = 1
            Call Command1_Click(Command1.Item(0), New System.EventArgs())
        End If
    End Sub

    ''' <summary>
    ''' Sets the heading labels from DisplayCondition and builds the columns before the form first
    ''' activates, which is when the search starts.
    ''' </summary>
    Private Sub frmMonthlyReportResult_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Label1(0).Text = DisplayCondition.form_title '"月報"
        Label2(0).Text = "該当レコード件数の取得中"
        Label2(1).Text = VB6.Format(DisplayCondition.MonthInfoInYear) & " 年 " & VB6.Format(DisplayCondition.MonthInfoInMonth) & " 月"
        Label2(2).Text = ""

        GridSetting(vaSpread1)
        set_spread_format()

        StopFlag = False
        Command1(0).Enabled = True
        Now_on_search = 0
    End Sub

    ''' <summary>
    ''' Rebuilds the grid columns in DisplayParamList order, one per parameter, so column index i
    ''' matches parameter i, which get_lists relies on when it writes cells. MONTH_SUM and day-count
    ''' columns are narrow integer columns with widths 55 and 52. All other columns are 107 wide and
    ''' are typed by FieldType.
    ''' </summary>
    Private Sub set_spread_format()

        vaSpread1.Columns.Clear()
        For i As Integer = 0 To DisplayCondition.DisplayParamList.Count - 1 Step 1

            Dim grid_view As DataGridViewColumn
            If DisplayCondition.DisplayParamList(i).FieldName = "MONTH_SUM" _
                OrElse DisplayCondition.DisplayParamList(i).FieldName.StartsWith(ConstUtil.MonthInfoDayColumnName) Then
                Dim displayCahracterLen As Integer = 0
                If DisplayCondition.DisplayParamList(i).FieldName = "MONTH_SUM" Then
                    displayCahracterLen = 55
                Else
                    displayCahracterLen = 52
                End If
                grid_view = VBCommon.Control.Grid.CsDataGridView.CreateGridViewNumberTextBoxColumn(DisplayCondition.DisplayParamList(i).Title _
                                                                                              , DataGridViewContentAlignment.MiddleCenter _
                                                                                              , String.Empty _
                                                                                              , displayCahracterLen _
                                                                                              , DataGridViewContentAlignment.MiddleRight _
                                                                                              , 7 _
                                                                                              , False _
                                                                                              , True _
                                                                                              , False
                                                                                              )
            Else


                Select Case DisplayCondition.DisplayParamList(i).FieldType
                    Case DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.STRING_TYPE
                        grid_view = VBCommon.Control.Grid.CsDataGridView.CreateGridViewTextBoxColumn(DisplayCondition.DisplayParamList(i).Title _
                                                                                                  , String.Empty _
                                                                                                  , 107 _
                                                                                                  , DataGridViewContentAlignment.MiddleLeft
                                                                                                  )
                    Case DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
                        ' Format "0" means an integer column. The other listed patterns map to a
                        ' decimal column with that many digits after the point, e.g. "0.00" gives
                        ' 2, and any unlisted pattern gives 0 digits.
                        If DisplayCondition.DisplayParamList(i).Format = "0" Then
                            grid_view = VBCommon.Control.Grid.CsDataGridView.CreateGridViewNumberTextBoxColumn(DisplayCondition.DisplayParamList(i).Title _
                                                                                                      , DataGridViewContentAlignment.MiddleCenter _
                                                                                                      , String.Empty _
                                                                                                      , 107 _
                                                                                                      , DataGridViewContentAlignment.MiddleRight _
                                                                                                      , 7 _
                                                                                                      , False _
                                                                                                      , True _
                                                                                                      , False
                                                                                                      )
                        Else
                            Dim decimalDigit As Integer = 0
                            Select Case DisplayCondition.DisplayParamList(i).Format
                                Case "0.0"
                                    decimalDigit = 1
                                Case "0.00"
                                    decimalDigit = 2
                                Case "0.000"
                                    decimalDigit = 3
                                Case "0.0000"
                                    decimalDigit = 4
                            End Select
                            grid_view = VBCommon.Control.Grid.CsDataGridView.CreateGridViewDecimalTextBoxColumn(DisplayCondition.DisplayParamList(i).Title _
                                                                                                      , String.Empty _
                                                                                                      , 107 _
                                                                                                      , DataGridViewContentAlignment.MiddleRight _
                                                                                                      , 7 _
                                                                                                      , decimalDigit _
                                                                                                      , False _
                                                                                                      , True
                                                                                                      )
                        End If
                    ' DATE_TYPE and any other field type land here and get a date column.
                    Case Else
                        grid_view = VBCommon.Control.Grid.CsDataGridView.CreateGridViewDateTextBoxColumn(DisplayCondition.DisplayParamList(i).Title _
                                                                                                  , String.Empty _
                                                                                                  , 107 _
                                                                                                  , False
                                                                                                  )
                End Select
            End If

            Me.vaSpread1.Columns.Add(grid_view)
        Next

    End Sub

    ''' <summary>
    ''' Applies fixed fonts, header height and selection behaviour to the grid. Load calls it before
    ''' set_spread_format adds the columns.
    ''' </summary>
    Private Sub GridSetting(ByRef grd As VBCommon.Control.Grid.CsDataGridView)
        With grd
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)
            .DefaultCellStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)
            ' The height of 40 is set while the mode is EnableResizing, and switching to
            ' DisableResizing afterwards keeps users from changing it.
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            .ColumnHeadersHeight = 40
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing

            .RowHeadersVisible = True 'ヘッダー表示有無

            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .ScrollBars = ScrollBars.Both

            .DefaultCellStyle.WrapMode = DataGridViewTriState.False

            .SelectionMode = DataGridViewSelectionMode.CellSelect
        End With

    End Sub

    ''' <summary>
    ''' Runs CountSQL and returns the number in the first cell of the first row. It returns 0 when
    ''' the query yields no rows or a count of zero or less, and it updates the status label in both
    ''' cases.
    ''' </summary>
    Private Function get_recnum(ByRef db As Util.Database) As Integer

        Dim dao As EffectDao = EffectLogic.EffectDao(db, Me.Name)

        get_recnum = -1

        Dim table As List(Of List(Of String)) = dao.SelectRawSql(DisplayCondition.CountSQL, True)

        ' The cell holds text, so comparing it with 0 converts it to a number under VB's
        ' late-bound conversion rules.
        If table Is Nothing OrElse Not table.Any() OrElse table(0)(0) <= 0 Then
            Label2(0).Text = "該当レコード無し"
            get_recnum = 0
            Exit Function
        End If

        Label2(0).Text = "レコード件数の取得完了"

        get_recnum = table(0)(0)
    End Function

    ''' <summary>
    ''' Fetches entities with MainSQL, groups them by the keys in GroupByList and writes one grid
    ''' row per group, with one cell per display parameter. Returns 0 when every group is written,
    ''' and -1 when nothing is found or the user stops.
    ''' </summary>
    Private Function get_lists(ByRef db As Util.Database) As Integer
        Dim dao As EffectDao = EffectLogic.EffectDao(db, Me.Name)
        get_lists = -1
        Label2(0).Text = "分類リスト取得中"
        Dim effectList As List(Of Logic.Entity.EffectEntity) = dao.SelectRawSqlConvertEntity(DisplayCondition.MainSQL, True)
        If effectList Is Nothing OrElse Not effectList.Any() Then Exit Function

        Dim groupingList As List(Of System.Linq.IGrouping(Of String, Logic.Entity.EffectEntity)) = EffectLogic.GetGroupByList(effectList, DisplayCondition.GroupByList)

        ' Layout is suspended while cells are written and resumed after the loop, including after
        ' a stop.
        vaSpread1.SuspendLayout()

        Dim value As Object

        For i As Integer = 0 To groupingList.Count - 1 Step 1
            For columnCount As Integer = 0 To DisplayCondition.DisplayParamList.Count - 1 Step 1
                Dim displayParam As DisplayConditionType.DISPLAY_PARAM = DisplayCondition.DisplayParamList(columnCount)
                ' MONTH_SUM is the number of entities in the group, e.g. a group of 12 records
                ' shows 12.
                If displayParam.FieldName = "MONTH_SUM" Then
                    value = groupingList(i).Count
                ElseIf displayParam.FieldName.StartsWith(ConstUtil.MonthInfoDayColumnName) Then
                    ' The text after the day-column prefix is the day number, e.g. the prefix
                    ' followed by 15 gives day 15. Text that cannot be parsed yields 0.
                    Dim day = TypeConverterUtil.ToInteger(displayParam.FieldName.Remove(0, ConstUtil.MonthInfoDayColumnName.Count), 0)
                    'この日の0時
                    Dim comparing1DayBefore As DateTime = New DateTime(DisplayCondition.MonthInfoInYear.Value, DisplayCondition.MonthInfoInMonth.Value, day)
                    'この日の24時
                    Dim comparing As DateTime = comparing1DayBefore.AddDays(1)
                    ' DateStart is compared as an OLE Automation date number against the half-open
                    ' range from that day's midnight to the next. A record that starts exactly at
                    ' the next midnight therefore counts on the following day.
                    Dim dayEffect As List(Of Logic.Entity.EffectEntity) = groupingList(i).Where(Function(effect) effect.DateStart >= comparing1DayBefore.ToOADate AndAlso effect.DateStart < comparing.ToOADate).ToList()
                    If dayEffect.Any() AndAlso dayEffect.Count > 0 Then
                        value = dayEffect.Count
                    Else
                        ' Days with no records get an empty cell rather than 0.
                        value = Nothing
                    End If

                Else
                    ' Any other field is read by reflection from the EffectEntity property of the
                    ' same name, taken only from the group's first entity.
                    value = GetType(VBCommon.Logic.Entity.EffectEntity).GetProperty(displayParam.FieldName).GetValue(groupingList(i).First())
                End If

                If Not value Is Nothing Then

                    If displayParam.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE Then
                        ' Val turns the value into a number before the parameter's format pattern
                        ' is applied.
                        value = VB6.Format(Val(value), displayParam.Format)
                    ElseIf displayParam.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.DATE_TYPE Then
                        ' Date fields are held as OLE Automation date numbers, so Val keeps the
                        ' number and VB6.Format renders it as a date and time.
                        value = VB6.Format(Val(value), "yyyy/mm/dd hh:nn")
                    End If
                End If
                vaSpread1.Item(columnCount, i).Value = value
            Next
            ' Processing messages after each row keeps the window responsive and lets a stop click
            ' set StopFlag before the next row.
            Application.DoEvents()
            If StopFlag = True Then
                Label2(0).Text = "検索中に中断指示"
                Exit For
            End If

        Next i

        ' After a stop, the status label and the return value are left unchanged, so the function
        ' returns -1.
        If StopFlag <> True Then
            Label2(0).Text = "分類リスト取得完了"
            Application.DoEvents()

            get_lists = 0
        End If
        vaSpread1.ResumeLayout()
        vaSpread1.Refresh()
    End Function

    Private Sub write_ss_data(ByRef dt1 As List(Of String), ByRef flds As Integer, ByRef loc As Integer, ByRef rwmax As Integer)

        Dim k As Integer
        Dim dt2 As Object

        For rcnt As Integer = 0 To rwmax - 1 Step 1
            For k = 0 To flds - 1 Step 1
                dt2 = vaSpread1.Item(k, rcnt).Value
                If dt2 <> dt1(k) Then Exit For
            Next
            If k > flds Then
                dt2 = VB6.Format(dt1(flds), "")
                vaSpread1.Item(flds + loc, rcnt - 1).Value = dt2
                Exit For
            End If
        Next
    End Sub

    Private Sub vaSpread1_ColumnHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles vaSpread1.ColumnHeaderMouseClick

        ' Keeps the last three clicked columns, newest first, e.g. clicking c after [a, b, x]
        ' gives [c, a, b]. A -1 slot counts as empty.
        If Sort_Order(0) = -1 Then
            Sort_Order(0) = e.ColumnIndex
        ElseIf Sort_Order(1) = -1 Then
            Sort_Order(1) = Sort_Order(0)
            Sort_Order(0) = e.ColumnIndex
        Else
            Sort_Order(2) = Sort_Order(1)
            Sort_Order(1) = Sort_Order(0)
            Sort_Order(0) = e.ColumnIndex
        End If

        ' SortByList receives all four slots, including any -1 entries.
        vaSpread1.SortByList(Sort_Order.ToList)

    End Sub
End Class
