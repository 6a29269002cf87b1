' Lists Effect records in a grid with two views that Command1(2) switches between. The lot view
' groups records over a date window with raw SQL. The record view shows every EffectEntity of one
' chosen lot. Lot_mode picks the view, the Line_ fields carry the chosen lot's key from the lot
' view into data_select, and Tmmode carries the month chosen with Command1(3). data_select
' rebuilds the grid's columns and rows, and each delete, view change or month change calls it
' again. When frmPerformanceInput_LotSelect or frmPerformanceInput2_LotSelect is set, button 2
' also copies the chosen lot into that form's Label3 labels and closes, and FormClosed clears both
' flags.
Imports VBCommon
Imports VBCommon.Control.Grid
Imports VBCommon.Dao
Imports VBCommon.Logic
Imports VBCommon.Logic.Entity
Imports VBCommon.Logic.Parameter
Imports VBCommon.Util
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmEffectList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True while the grid shows the grouped lot view; False while it shows the records of the lot
    ''' held in the Line_ fields. Command1_Click branches on it for delete, select, month and
    ''' detail.
    ''' </summary>
    Private Lot_mode As Boolean
    ''' <summary>
    ''' Key of the lot picked in the lot view, held as text: Kishu, LotMaker, LotTest, and
    ''' Line_LotSk for Sk2Use. data_select turns these into the record-view filter, converting
    ''' LotTest and Sk2Use to numbers.
    ''' </summary>
    Dim Line_Kishu As String
    Dim Line_LotMaker As String
    Dim Line_LotTest As String
    Dim Line_LotSk As String
    ''' <summary>
    ''' 0 means the default window ending now. Otherwise it is the OLE Automation date of the month
    ''' chosen in frmAggregateMonthSelect, which data_select uses as the window start.
    ''' </summary>
    Dim Tmmode As Double
    Private Const DefaultSelectYmLabel As String = "過去２ヶ月間"
    ''' <summary>
    ''' Rows of the record view. cellValueNeeded reads cells from it by row index, so it is replaced
    ''' together with the grid's DataSource.
    ''' </summary>
    Private DisplayData As List(Of EffectEntity)


    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Command1 is a control array: 0 closes, 1 deletes, 2 selects or switches view, 3 picks a
        ' month and 4 shows the timestamps of one record.
        Dim Index As Short = Command1.GetIndex(eventSender)
        Dim Msg_rc As Short
        Dim Row As Integer
        Dim Kishu, LotMaker, LotTest, Sk2Use, SosiSNo As Object
        Dim Mes(10) As String, ot As String
        ' Built on each click with the form's Name; every branch below that reads or deletes uses
        ' this one instance.
        Dim effDao As EffectDao = EffectLogic.EffectDao(NormalDefine.Database, Name)

        Select Case Index
            Case 0 '閉じる
                Close()
            Case 1

                If Lot_mode Then

                    ' Each key cell is turned into text, with null becoming empty, and any empty
                    ' key ends the handler with no message. A blank or partial row therefore never
                    ' reaches the delete.
                    If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                    Row = fpSpread1.CurrentRow.Index

                    If Row < 0 Then Exit Sub
                    ' Lot-view columns follow the SQL select order: 0 Kishu, 1 KishuPrint, 2
                    ' LotMaker, 3 LotTest, 4 Sk2Use, up to 10 Max(VdUpdateVer).
                    Kishu = fpSpread1(0, Row).Value
                    Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)

                    If String.IsNullOrEmpty(Kishu) Then Exit Sub
                    LotMaker = fpSpread1(2, Row).Value
                    LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)

                    If String.IsNullOrEmpty(LotMaker) Then Exit Sub
                    LotTest = fpSpread1(3, Row).Value
                    LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)

                    If String.IsNullOrEmpty(LotTest) Then Exit Sub
                    Sk2Use = fpSpread1(4, Row).Value
                    Sk2Use = If(Sk2Use Is Nothing, String.Empty, Sk2Use.ToString)

                    If String.IsNullOrEmpty(Sk2Use) Then Exit Sub

                    Msg_rc = MsgBox("現在のカーソル行データ [ Kishu:" & Kishu & " / LotTest:" & LotTest & " / Sk2Use:" & Sk2Use & " ] 全体を削除します。" & vbCrLf & "削除を行うと、復旧は出来ません。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo, "削除確認")

                    If Msg_rc = MsgBoxResult.Yes Then

                        ' The filter is the lot key without SosiSNo, so every record in the lot
                        ' group is deleted. LotTest becomes an Integer and Sk2Use a Short, each
                        ' given 0 as the default.
                        Dim param As New EffectParameter(True)
                        param.Kishu = TypeConverterUtil.ToString(Kishu, "")
                        param.LotMaker = TypeConverterUtil.ToString(LotMaker, "")
                        param.LotTest = TypeConverterUtil.ToInteger(LotTest, 0)
                        param.Sk2Use = TypeConverterUtil.ToShort(Sk2Use, 0)
                        effDao.Delete(param)

                        ' False keeps the chosen month, so the refreshed lot view covers the same
                        ' window.
                        data_select(False)
                    End If

                Else

                    ' In the record view, column 4 is read as SosiSNo, so this delete targets one
                    ' element of the lot rather than the whole group.
                    If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                    Row = fpSpread1.CurrentRow.Index
                    If Row < 0 Then Exit Sub

                    Kishu = fpSpread1(0, Row).Value
                    Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)
                    If String.IsNullOrEmpty(Kishu) Then Exit Sub

                    LotMaker = fpSpread1(2, Row).Value
                    LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)
                    If String.IsNullOrEmpty(LotMaker) Then Exit Sub

                    LotTest = fpSpread1(3, Row).Value
                    LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)
                    If String.IsNullOrEmpty(LotTest) Then Exit Sub

                    SosiSNo = fpSpread1(4, Row).Value
                    SosiSNo = If(SosiSNo Is Nothing, String.Empty, SosiSNo.ToString)
                    If String.IsNullOrEmpty(SosiSNo) Then Exit Sub

                    Msg_rc = MsgBox("現在のカーソル行データ [ Kishu:" & Kishu & " / LotTest:" & LotTest & " / SosiSNo:" & SosiSNo & " ] を削除します。" & vbCrLf & "削除を行うと、復旧は出来ません。" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo, "削除確認")

                    If Msg_rc = MsgBoxResult.Yes Then

                        Dim param As New EffectParameter(True)
                        param.Kishu = TypeConverterUtil.ToString(Kishu, "")
                        param.LotMaker = TypeConverterUtil.ToString(LotMaker, "")
                        param.LotTest = TypeConverterUtil.ToInteger(LotTest, 0)
                        param.SosiSNo = TypeConverterUtil.ToInteger(SosiSNo, 0)
                        effDao.Delete(param)

                        ' Reloads the record view with the same Line_ filter, so the deleted row
                        ' disappears while the view stays on the lot.
                        data_select(False)
                    End If

                End If

            Case 2

                '選択判断
                If frmPerformanceInput_LotSelect = True Then
                    '前確定

                    If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                    Row = fpSpread1.CurrentRow.Index

                    If Row < 0 Then Exit Sub
                    Kishu = fpSpread1(0, Row).Value
                    Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)

                    If String.IsNullOrEmpty(Kishu) Then Exit Sub
                    Dim Kishuprint = fpSpread1(1, Row).Value
                    Kishuprint = If(Kishuprint Is Nothing, String.Empty, Kishuprint.ToString)

                    If String.IsNullOrEmpty(Kishuprint) Then Exit Sub
                    LotMaker = fpSpread1(2, Row).Value
                    LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)

                    If String.IsNullOrEmpty(LotMaker) Then Exit Sub
                    LotTest = fpSpread1(3, Row).Value
                    LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)

                    If String.IsNullOrEmpty(LotTest) Then Exit Sub
                    Sk2Use = fpSpread1(4, Row).Value
                    Sk2Use = If(Sk2Use Is Nothing, String.Empty, Sk2Use.ToString)

                    If String.IsNullOrEmpty(Sk2Use) Then Exit Sub
                    ' Column 10 is Max(VdUpdateVer), the last column of the lot query.
                    Dim VdUpdateVer = fpSpread1(10, Row).Value
                    VdUpdateVer = If(VdUpdateVer Is Nothing, String.Empty, VdUpdateVer.ToString)

                    If String.IsNullOrEmpty(VdUpdateVer) Then Exit Sub
                    ' Label3 indexes 0 to 5 receive Kishu, KishuPrint, LotMaker, LotTest, Sk2Use
                    ' and VdUpdateVer in that order. The handler exits earlier if any of them is
                    ' empty, so the labels are written all together or not at all.
                    frmPerformanceInput.Label3(0).Text = Kishu
                    frmPerformanceInput.Label3(1).Text = Kishuprint
                    frmPerformanceInput.Label3(2).Text = LotMaker
                    frmPerformanceInput.Label3(3).Text = LotTest
                    frmPerformanceInput.Label3(4).Text = Sk2Use
                    frmPerformanceInput.Label3(5).Text = VdUpdateVer
                    Me.Close()
                End If
                If frmPerformanceInput2_LotSelect = True Then
                    '前確定

                    If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                    Row = fpSpread1.CurrentRow.Index

                    If Row < 0 Then Exit Sub
                    Kishu = fpSpread1(0, Row).Value
                    Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)

                    If String.IsNullOrEmpty(Kishu) Then Exit Sub
                    Dim Kishuprint = fpSpread1(1, Row).Value
                    Kishuprint = If(Kishuprint Is Nothing, String.Empty, Kishuprint.ToString)

                    If String.IsNullOrEmpty(Kishuprint) Then Exit Sub
                    LotMaker = fpSpread1(2, Row).Value
                    LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)

                    If String.IsNullOrEmpty(LotMaker) Then Exit Sub
                    LotTest = fpSpread1(3, Row).Value
                    LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)

                    If String.IsNullOrEmpty(LotTest) Then Exit Sub
                    Sk2Use = fpSpread1(4, Row).Value
                    Sk2Use = If(Sk2Use Is Nothing, String.Empty, Sk2Use.ToString)

                    If String.IsNullOrEmpty(Sk2Use) Then Exit Sub
                    Dim VdUpdateVer = fpSpread1(10, Row).Value
                    VdUpdateVer = If(VdUpdateVer Is Nothing, String.Empty, VdUpdateVer.ToString)

                    If String.IsNullOrEmpty(VdUpdateVer) Then Exit Sub
                    ' Same six-value transfer as above, into frmPerformanceInput2's labels.
                    frmPerformanceInput2.Label3(0).Text = Kishu
                    frmPerformanceInput2.Label3(1).Text = Kishuprint
                    frmPerformanceInput2.Label3(2).Text = LotMaker
                    frmPerformanceInput2.Label3(3).Text = LotTest
                    frmPerformanceInput2.Label3(4).Text = Sk2Use
                    frmPerformanceInput2.Label3(5).Text = VdUpdateVer
                    Me.Close()
                End If


                ' In the lot view column 4 holds Sk2Use. It is kept in Line_LotSk and becomes
                ' the Sk2Use filter when data_select builds the record view.
                If Lot_mode Then
                    '項目変更
                    '前確定

                    If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                    Row = fpSpread1.CurrentRow.Index

                    If Row < 0 Then Exit Sub
                    Kishu = fpSpread1(0, Row).Value
                    Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)

                    If String.IsNullOrEmpty(Kishu) Then Exit Sub
                    LotMaker = fpSpread1(2, Row).Value
                    LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)

                    If String.IsNullOrEmpty(LotMaker) Then Exit Sub
                    LotTest = fpSpread1(3, Row).Value
                    LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)

                    If String.IsNullOrEmpty(LotTest) Then Exit Sub
                    Sk2Use = fpSpread1(4, Row).Value
                    Sk2Use = If(Sk2Use Is Nothing, String.Empty, Sk2Use.ToString)

                    If String.IsNullOrEmpty(Sk2Use) Then Exit Sub
                    Line_Kishu = Kishu
                    Line_LotMaker = LotMaker
                    Line_LotTest = LotTest
                    Line_LotSk = Sk2Use
                    ' Lot_mode must be False before data_select runs, so that it builds the record
                    ' view filtered by the Line_ values just stored.
                    Lot_mode = False
                    txtTitle.Text = "実績テーブル"
                    ' In the record view, isClear has no effect; the month is only reset when the
                    ' lot view is rebuilt on the way back.
                    data_select(True)
                    ' The record view shows delete and date detail and hides the month picker,
                    ' which only affects the lot query.
                    Command1(1).Visible = True
                    Command1(3).Visible = False
                    Command1(4).Visible = True

                Else
                    Lot_mode = True

                    If Not Super_User Then Command1(1).Visible = False
                    Command1(3).Visible = True
                    Command1(4).Visible = False
                    txtTitle.Text = "ロット一覧"
                    ' Returning with True drops any chosen month and rebuilds the default window;
                    ' delete stays hidden unless Super_User.
                    data_select(True)
                End If

            Case 3
                '集計年月指定

                If Lot_mode = False Then Exit Sub
                '20150911 change str
                frmAggregateMonthSelect_date = Now.ToOADate
                ' frmAggregateMonthSelect_date is seeded with now before the dialog. If it is 0
                ' after the dialog closes, the handler ends and the view is unchanged.
                frmAggregateMonthSelect.ShowDialog()

                If frmAggregateMonthSelect_date = 0 Then Exit Sub
                '20150911 change end
                '上記で入力年月を求める

                Tmmode = frmAggregateMonthSelect_date
                ' VB6.Format reads the Double as an OLE Automation date, so the label shows the
                ' year and month of Tmmode.
                Label1(1).Text = VB6.Format(Tmmode, "yyyy") & "年 " & VB6.Format(Tmmode, "mm") & "月"
                ' False keeps the new Tmmode; True would reset it to 0.
                data_select(False)

            Case 4
                '日時詳細

                If Lot_mode = True Then Exit Sub
                '前確定

                If fpSpread1.CurrentCell Is Nothing Then Exit Sub
                Row = fpSpread1.CurrentRow.Index

                If Row < 0 Then Exit Sub
                Kishu = fpSpread1(0, Row).Value
                Kishu = If(Kishu Is Nothing, String.Empty, Kishu.ToString)

                If String.IsNullOrEmpty(Kishu) Then Exit Sub
                LotMaker = fpSpread1(2, Row).Value
                LotMaker = If(LotMaker Is Nothing, String.Empty, LotMaker.ToString)

                If String.IsNullOrEmpty(LotMaker) Then Exit Sub
                LotTest = fpSpread1(3, Row).Value
                LotTest = If(LotTest Is Nothing, String.Empty, LotTest.ToString)

                If String.IsNullOrEmpty(LotTest) Then Exit Sub
                SosiSNo = fpSpread1(4, Row).Value
                SosiSNo = If(SosiSNo Is Nothing, String.Empty, SosiSNo.ToString)

                If String.IsNullOrEmpty(SosiSNo) Then Exit Sub

                ' Only the first matching record is used; if none is found, the handler ends
                ' without a message.
                Dim param As New EffectParameter(True)
                param.Kishu = TypeConverterUtil.ToString(Kishu, "")
                param.LotMaker = TypeConverterUtil.ToString(LotMaker, "")
                param.LotTest = TypeConverterUtil.ToInteger(LotTest, 0)
                param.SosiSNo = TypeConverterUtil.ToInteger(SosiSNo, 0)
                Dim obj = effDao.SelectFirstData(param)

                If obj Is Nothing Then
                    Exit Sub
                End If

                ' Each of the four timestamps is an OLE Automation date number; 0 is treated as
                ' not recorded and shown as ----.
                ot = "素子連番 = " & CStr(SosiSNo) & " の処理日時" & vbCrLf
                ot = ot & "  装置受入日時　　　　:"

                If obj.DateStart <> 0 Then
                    ot = ot & VB6.Format(obj.DateStart, "yyyy/mm/dd hh:nn:ss") & vbCrLf
                Else
                    ot = ot & "----" & vbCrLf
                End If

                ot = ot & "  制限電圧測定日時　　:"

                If obj.VsDate <> 0 Then
                    ot = ot & VB6.Format(obj.VsDate, "yyyy/mm/dd hh:nn:ss") & vbCrLf
                Else
                    ot = ot & "----" & vbCrLf
                End If

                ot = ot & "  動作開始電圧測定日時:"

                If obj.VdDate <> 0 Then
                    ot = ot & VB6.Format(obj.VdDate, "yyyy/mm/dd hh:nn:ss") & vbCrLf
                Else
                    ot = ot & "----" & vbCrLf
                End If

                ot = ot & "  装置排出日時　　　　:"

                If obj.DateExit <> 0 Then
                    ot = ot & VB6.Format(obj.DateExit, "yyyy/mm/dd hh:nn:ss") & vbCrLf
                Else
                    ot = ot & "----" & vbCrLf
                End If

                MsgBox(ot, MsgBoxStyle.OkOnly, "日時表示")
        End Select
    End Sub

    ''' <summary>
    ''' Starts in the lot view with the default window. Delete is shown only for Super_User, and
    ''' date detail stays hidden until a lot is opened.
    ''' </summary>
    Private Sub frmEffectList_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Line_Kishu = ""
        Line_LotMaker = ""
        Line_LotTest = ""
        Command1(1).Visible = Super_User
        Command1(3).Visible = True
        Command1(4).Visible = False

        ' When another form opened this list to pick a lot, button 2 reads 選択 and its click copies
        ' the row out.
        If frmPerformanceInput_LotSelect Or frmPerformanceInput2_LotSelect Then
            Command1(2).Text = "選択"
        End If

        Lot_mode = True
        txtTitle.Text = "ロット一覧"
        ' Grid styling is set once here; data_select only replaces columns and rows.
        InitGrid()
        data_select(True)
    End Sub

    ''' <summary>
    ''' Rebuilds fpSpread1 for the current Lot_mode. isClear only matters in the lot view, where
    ''' True resets the month to the default window.
    ''' </summary>
    Private Sub data_select(ByVal isClear As Boolean)
        Dim effDao As EffectDao = EffectLogic.EffectDao(NormalDefine.Database, Name)
        Dim rsc As Integer
        Dim rec As Integer
        Dim ar As List(Of List(Of String))
        Dim grd As CsDataGridView = fpSpread1
        Dim tmmod1, tmmod2 As Double

        ' SuspendLayout is paired with a ResumeLayout on both exits, including the early return
        ' for an empty result.
        grd.SuspendLayout()
        ' Unbinding and clearing the columns first lets either view replace the other's column
        ' set.
        grd.DataSource = Nothing
        grd.Columns.Clear()

        If Lot_mode Then

            ' The lot view writes cells directly, so virtual mode is off and cellValueNeeded is
            ' not raised for it.
            grd.VirtualMode = False

            If isClear Then
                Tmmode = 0
                Label1(1).Text = DefaultSelectYmLabel
            End If

            '先頭を計算キーにする
            If Tmmode = 0 Then
                ' The default window is the 62 days up to now. A chosen month gives Tmmode, its
                ' first day, to the last second of that month.
                tmmod2 = Now.ToOADate
                ' Example: with now at 45000.5, the window runs from 44938.5 to 45000.5.
                tmmod1 = tmmod2 - 62
            Else
                tmmod1 = Tmmode
                ' Adding one month and subtracting one second gives the last second of the chosen
                ' month as the upper bound, so records from the next month's first day are
                ' excluded.
                tmmod2 = Date.FromOADate(Tmmode).AddMonths(1).AddSeconds(-1).ToOADate
            End If

            ' These eleven columns are in the same order as the SQL select list below, because the
            ' rows are copied into cells by position.
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("試験名称", String.Empty, 120, DataGridViewContentAlignment.MiddleLeft, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("機種名", String.Empty, 120, DataGridViewContentAlignment.MiddleLeft, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("製造" & vbCrLf & "ﾛｯﾄ", String.Empty, 80, DataGridViewContentAlignment.MiddleLeft, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("試験" & vbCrLf & "ﾛｯﾄ", String.Empty, 80, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("識別" & vbCrLf & "区分", String.Empty, 50, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("素子No.:" & vbCrLf & "Min", String.Empty, 80, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("素子No.:" & vbCrLf & "Max", String.Empty, 80, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("開始日時" & vbCrLf & "ｺｰﾄﾞ:Min", String.Empty, 140, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("素子:" & vbCrLf & "Count", String.Empty, 60, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("入側条件" & vbCrLf & "Ver.:Min", String.Empty, 80, DataGridViewContentAlignment.MiddleRight, False))
            grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn("出側条件" & vbCrLf & "Ver.:Max", String.Empty, 80, DataGridViewContentAlignment.MiddleRight, False))

            ' The window bounds go into the SQL as numbers, so DateStart is compared as an OLE
            ' Automation date value. Each returned row is one lot, keyed by the five group-by
            ' columns.
            ar = effDao.SelectRawSql("select Kishu,KishuPrint,LotMaker,LotTest,Sk2Use,Min(SosiSNo),Max(SosiSNo),Min(DateStart),count(SosiSNo), Min(VsUpdateVer), Max(VdUpdateVer) from Effect where DateStart>=" & VB6.Format(tmmod1, "") & " and DateStart<=" & VB6.Format(tmmod2, "") & " group by Kishu,KishuPrint,LotMaker,LotTest,Sk2Use order by kishu,LotMaker,LotTest", True)

            ' With no rows, the grid keeps its headers and shows no data.
            If ar Is Nothing OrElse Not ar.Any Then
                grd.ResumeLayout()
                Exit Sub
            End If

            ' RowCount is set first so that every grd(rec, rsc) cell exists; rec is the column
            ' index and rsc the row index.
            grd.RowCount = ar.Count

            For rsc = 0 To ar.Count - 1

                For rec = 0 To ar(rsc).Count - 1
                    grd(rec, rsc).Value = ar(rsc)(rec)
                Next

            Next
        Else

            ' The record view is virtual: cell values come from cellValueNeeded, which looks up
            ' the property named by each column's DataPropertyName.
            grd.VirtualMode = True
            Dim properties = GetType(EffectEntity).GetProperties
            Dim alignment As ContentAlignment

            For Each pInfo In properties
                ' Non-string properties are right aligned, as the numeric columns of the lot view
                ' are.
                alignment = ContentAlignment.MiddleLeft

                If Not GetType(String).Equals(pInfo.PropertyType) Then
                    alignment = ContentAlignment.MiddleRight
                End If

                ' The header and DataPropertyName are both the property name; cellValueNeeded
                ' depends on the DataPropertyName.
                grd.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn(pInfo.Name, pInfo.Name, 110, alignment))
            Next
            ' The filter is the lot picked in the lot view, with LotTest and Sk2Use parsed back to
            ' numbers (0 as the default). Rows come sorted by Kishu, LotMaker, LotTest, then
            ' SosiSNo.
            Dim param As New EffectParameter(True)
            With param
                .Kishu = Line_Kishu
                .LotMaker = Line_LotMaker
                .LotTest = TypeConverterUtil.ToInteger(Line_LotTest, 0)
                .Sk2Use = TypeConverterUtil.ToShort(Line_LotSk, 0)
                .SortList = New List(Of BaseParameter.SortParameter)
                .SortList.Add(New BaseParameter.SortParameter("Kishu"))
                .SortList.Add(New BaseParameter.SortParameter("LotMaker"))
                .SortList.Add(New BaseParameter.SortParameter("LotTest"))
                .SortList.Add(New BaseParameter.SortParameter("SosiSNo"))
            End With
            ' DisplayData is assigned before DataSource, so cellValueNeeded already has the new
            ' list when the grid asks for values.
            DisplayData = effDao.SelectData(param)
            grd.DataSource = DisplayData
        End If

        grd.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Clears both pick-a-lot flags, so a later opening without them acts as a plain list and
    ''' writes no other form's labels.
    ''' </summary>
    Private Sub frmEffectList_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmPerformanceInput_LotSelect = False
        frmPerformanceInput2_LotSelect = False
    End Sub

    Private Sub InitGrid()
        GridSetting(fpSpread1)
    End Sub

    ''' <summary>
    ''' The fixed header height of 37 leaves room for the two-line headers built with vbCrLf in the
    ''' lot view. ReadOnly with FullRowSelect makes a click pick a whole row, and every button reads
    ''' that row through CurrentRow.
    ''' </summary>
    Private Sub GridSetting(ByRef grd As CsDataGridView)
        With grd
            .Columns.Clear()
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11)
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            .ColumnHeadersHeight = 37
            .RowTemplate.Height = 18
            .RowHeadersDefaultCellStyle.Font = New System.Drawing.Font("ＭＳ ゴシック", 10)
            .RowHeadersWidth = 50
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .ReadOnly = True
            .RowHeadersVisible = True
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .ScrollBars = ScrollBars.Both
            .DefaultCellStyle.WrapMode = DataGridViewTriState.True
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End With
    End Sub

    ''' <summary>
    ''' First, Previous, Next and Last move the current cell to column 0 of the target row; targets
    ''' out of range are ignored.
    ''' </summary>
    Private Sub cmd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdFirst.Click _
        , cmdLast.Click _
        , cmdNext.Click _
        , cmdPrevious.Click

        If fpSpread1.RowCount < 0 Then
            Return
        End If


        ' nRow stays -1 when there is no current cell, so Previous and Next then do nothing.
        Dim nRow As Integer = -1

        Select Case sender.Name

            Case cmdFirst.Name
                nRow = 0
            Case cmdPrevious.Name

                If fpSpread1.CurrentCell IsNot Nothing Then
                    nRow = fpSpread1.CurrentCell.RowIndex - 1
                End If

            Case cmdNext.Name

                If fpSpread1.CurrentCell IsNot Nothing Then
                    nRow = fpSpread1.CurrentCell.RowIndex + 1
                End If

            Case cmdLast.Name
                nRow = fpSpread1.RowCount - 1
        End Select
        ' Example: on row 0, Previous gives -1, and on the last row Next gives RowCount; both are
        ' rejected. On an empty grid, First gives 0 and Last gives -1, and both are rejected too.
        If nRow < 0 OrElse nRow >= fpSpread1.RowCount Then Return

        ' Setting CurrentCell moves the selection and scrolls the row into view.
        fpSpread1.CurrentCell = fpSpread1.Item(0, nRow)


    End Sub

    ''' <summary>
    ''' Raised for each cell the record view shows. The property is found through the column's
    ''' DataPropertyName and read from the DisplayData item at the row index, so the columns and
    ''' DisplayData must come from the same data_select call.
    ''' </summary>
    Private Sub cellValueNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValueEventArgs) Handles fpSpread1.CellValueNeeded
        Dim pInfo = GetType(EffectEntity).GetProperty(fpSpread1.Columns(e.ColumnIndex).DataPropertyName)
        e.Value = pInfo.GetValue(DisplayData(e.RowIndex), Nothing)
    End Sub
End Class
