' Sets up the condition-detail form's grids and option lists, and keeps each grid's check-box
' columns in step with the value columns beside them. InitGrid builds the columns and fixed row
' labels of vaSpread1–4, of the five grids grouped under vaSpread5, and of vaSpread6. Each grid
' goes through GridSetting before its columns are added. The set_*_combo routines fill combo boxes
' with fixed lists or a configured list. The dirty-state handlers commit check-box edits at once,
' so the value-changed handlers can clear or focus the neighbouring value cells, which they do
' only while frmConditionDetail_edit_mode is True.
Imports VBCommon
Imports VBCommon.Control.Grid
Imports VBCommon.Util

Partial Class frmConditionDetail
    Inherits System.Windows.Forms.Form


    '初期コンボセット
    '精度のセット
    Private Sub set_fix_combo(ByRef cb As ComboBox)


        ' Clearing first lets the routine run again without duplicating items. The explicit
        ' indexes fix the positions: 0 is the no-rounding entry, and for entries 1 to 5 the index
        ' is one more than the number of decimal places shown, so "0.00" sits at index 3.
        With cb
            .Items.Clear()

            .Items.Insert(0, "四捨五入無し")
            .Items.Insert(1, "整数")
            .Items.Insert(2, "0.0")
            .Items.Insert(3, "0.00")
            .Items.Insert(4, "0.000")
            .Items.Insert(5, "0.0000")
        End With



    End Sub

    '計測サイクルのセット
    Private Sub set_AcChkCyc_combo(ByRef cb As ComboBox)
        Dim AcChkCyc As String
        Dim s() As String
        Dim i As Integer


        ' The configured cycle list is comma-separated text, and each field becomes one item in
        ' config order, so "1,5,10" gives items at indexes 0, 1 and 2. Split does not trim, so "1,
        ' 5" yields an item " 5" with a leading space.
        AcChkCyc = Util.AppConfig.AcChkCyc
        s = Split(AcChkCyc, ",")
        With cb
            .Items.Clear()
            For i = 0 To (s.Length - 1)
                .Items.Insert(i, s(i))
            Next
        End With


    End Sub

    '電流コード出力のセット
    Private Sub set_AcEcOut_combo(ByRef cb As ComboBox)

        With cb
            .Items.Clear()

            ' Index 0 is the no-measurement entry; indexes 1 to 4 hold the current settings in
            ' increasing order.
            .Items.Insert(0, "計測なし")
            .Items.Insert(1, "V1mA")
            .Items.Insert(2, "V2mA")
            .Items.Insert(3, "V3mA")
            .Items.Insert(4, "V5mA")
        End With


    End Sub

    '計測周波数のセット
    Private Sub set_AcFreq_combo(ByRef cb As ComboBox)


        With cb
            .Items.Clear()

            ' Two fixed entries: index 0 is 50Hz and index 1 is 60Hz.
            .Items.Insert(0, "50Hz")
            .Items.Insert(1, "60Hz")

        End With

    End Sub

    '計測項目のセット
    Private Sub set_AcVMcPoint_combo(ByRef cb As ComboBox)
        '計測項目
        With cb
            .Items.Clear()

            ' Three fixed entries: positive peak at index 0, negative peak at index 1, and
            ' peak-to-peak at index 2.
            .Items.Insert(0, "+P")
            .Items.Insert(1, "-P")
            .Items.Insert(2, "P-P")
        End With

    End Sub

    ''' <summary>
    ''' Shared by vaSpread2, vaSpread4 and vaSpread6. A DataGridView check-box cell stays dirty
    ''' until the cell is left, so without this commit the click would not raise CellValueChanged
    ''' until the user moved away.
    ''' </summary>
    Private Sub vaSpread_CurrentCellDirtyStateChanged(ByVal sender As VBCommon.Control.Grid.CsDataGridView, ByVal e As System.EventArgs) Handles vaSpread2.CurrentCellDirtyStateChanged, vaSpread4.CurrentCellDirtyStateChanged, vaSpread6.CurrentCellDirtyStateChanged

        If sender.IsCurrentCellDirty Then
            ' This fires the cell value changed handler below

            sender.CommitEdit(DataGridViewDataErrorContexts.Commit)

        End If

    End Sub

    Private Sub vaSpread_CellValueChanged(ByVal sender As VBCommon.Control.Grid.CsDataGridView, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles vaSpread2.CellValueChanged, vaSpread4.CellValueChanged, vaSpread6.CellValueChanged

        Dim nRow As Integer = e.RowIndex
        Dim nCol As Integer = e.ColumnIndex
        ' A row index of -1 means a header cell, which carries no value to act on.
        If nRow < 0 Then Exit Sub

        ' While the edit-mode flag is False, every value change is ignored, including changes made
        ' by code, so nothing is cleared or refocused.
        If frmConditionDetail_edit_mode = False Then Exit Sub


        ' Only check-box columns act here, and each one needs a value column directly to its
        ' right. In vaSpread2 the check box in column 2 is followed by α and β in columns 3 and 4.
        ' In vaSpread4 and vaSpread6 the lower check box in column 1 is followed by its value in
        ' column 2, and the upper check box in column 3 by its value in column 4.
        If sender.Columns.Item(nCol).CellType.Equals(GetType(DataGridViewCheckBoxCell)) = True Then

            Dim st As Object = sender.Item(nCol, nRow).Value
            st = If(st Is Nothing, String.Empty, st.ToString)

            ' Only a value whose text is "0" counts as unchecked. Any other text, including an
            ' empty value, takes the Else branch and moves focus instead.
            If st = "0" Then
                st = ""

                ' vaSpread2 clears two value cells and the other grids clear one. For example,
                ' unchecking the upper-limit box in vaSpread4 at column 3, row 2 empties only
                ' column 4, row 2.
                Select Case sender.Name
                    Case vaSpread2.Name
                        '制限電圧比 の場合
                        sender.Item(nCol + 1, nRow).Value = st
                        sender.Item(nCol + 2, nRow).Value = st
                    Case Else
                        sender.Item(nCol + 1, nRow).Value = st
                End Select

            Else
                ' When the box is checked, the current cell moves to the value cell beside it, so
                ' the user can type the limit straight away.
                sender.CurrentCell = sender.Item(nCol + 1, nRow)
            End If

        End If

    End Sub
    Private Sub vaSpread5_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vaSpread5.CurrentCellDirtyStateChanged

        ' GetArrayIndex maps the sending grid back to the index 0–4 that InitGrid registered with
        ' SetArrayIndex; the commit logic is the same as for the single grids.
        Dim Index As Int16 = vaSpread5.GetArrayIndex(sender)

        If vaSpread5.DataGridViewArray(Index).IsCurrentCellDirty Then
            ' This fires the cell value changed handler below

            vaSpread5.DataGridViewArray(Index).CommitEdit(DataGridViewDataErrorContexts.Commit)

        End If

    End Sub

    Private Sub vaSpread5_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles vaSpread5.CellValueChanged

        Dim Index As Int16 = vaSpread5.GetArrayIndex(sender)
        Dim nRow As Integer = e.RowIndex
        Dim nCol As Integer = e.ColumnIndex
        If nRow < 0 Then Exit Sub

        If frmConditionDetail_edit_mode = False Then Exit Sub

        ' Column 1 is the judgement-apply check box in all five grids, so it is the only column
        ' handled.
        If nCol = 1 Then

            Dim st As Object = vaSpread5.DataGridViewArray(Index).Item(nCol, nRow).Value
            st = If(st Is Nothing, String.Empty, st.ToString)

            ' As in the single-grid handler, only the text "0" is treated as unchecked.
            If st = "0" Then
                st = ""
                ' Columns 2 and 3 are cleared in every grid of the array; grid 4 keeps its
                ' lower and upper values in columns 4 and 5, which are cleared too.
                vaSpread5.DataGridViewArray(Index).Item(2, nRow).Value = st
                vaSpread5.DataGridViewArray(Index).Item(3, nRow).Value = st
                If Index = 4 Then
                    vaSpread5.DataGridViewArray(Index).Item(4, nRow).Value = st
                    vaSpread5.DataGridViewArray(Index).Item(5, nRow).Value = st
                End If
            Else
                ' Focus moves to column 2. In grids 0–3 that is the lower-limit value; in grid 4
                ' it is the class name/ID text column.
                vaSpread5.DataGridViewArray(Index).CurrentCell = vaSpread5.DataGridViewArray(Index).Item(nCol + 1, nRow)
            End If


        End If
    End Sub

    Private Sub InitGrid()
        Dim col As DataGridViewColumnCollection

        ' GridSetting clears the columns, so it must run before the columns are added; calling it
        ' later would wipe them.
        GridSetting(vaSpread1)

        col = vaSpread1.Columns

        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("試験 機種名", String.Empty, 250, DataGridViewContentAlignment.MiddleLeft))
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("素子 型式", String.Empty, 138, DataGridViewContentAlignment.MiddleLeft))
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("作成日", String.Empty, 160, DataGridViewContentAlignment.MiddleCenter))
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("制限電圧", String.Empty, 130, DataGridViewContentAlignment.MiddleCenter))
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("最終測定", String.Empty, 130, DataGridViewContentAlignment.MiddleCenter))
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("その他", String.Empty, 120, DataGridViewContentAlignment.MiddleLeft))

        col = Nothing

        ' vaSpread1 has one display-only row, filled by code; for example, column 4 is written by
        ' _Combo6_0.
        vaSpread1.Rows.Add(1)

        vaSpread1.ReadOnly = True

        ' vaSpread2

        GridSetting(vaSpread2)

        col = vaSpread2.Columns
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("測定項目", String.Empty, 237, DataGridViewContentAlignment.MiddleLeft))
        ' The precision column is a combo bound to seidoDataSource, with the ComboItem value and
        ' display members naming the stored value and the shown text.
        col.Add(CsDataGridView.CreateGridViewComboColumn("精度", String.Empty, 138, seidoDataSource, frmConditionDetail.ComboItem.ValueString, frmConditionDetail.ComboItem.DisplayString))
        col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("換算適用", String.Empty, 50))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("α", DataGridViewContentAlignment.MiddleCenter, String.Empty, 160, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("β", DataGridViewContentAlignment.MiddleCenter, String.Empty, 160, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
        col = Nothing

        ' Four rows, one per label in column 0; the fourth is the limit-voltage ratio.
        vaSpread2.Rows.Add(4)

        ' Column 0 holds fixed labels, so it is read-only and coloured with the read-only colour,
        ' even when selected.
        vaSpread2.Columns(0).ReadOnly = True
        vaSpread2.Columns(0).DefaultCellStyle.BackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread2.Columns(0).DefaultCellStyle.SelectionBackColor = ConstUtil.GridReadOnlyBackColor

        vaSpread2.Item(0, 0).Value = " 制限電圧             [kv]"
        vaSpread2.Item(0, 1).Value = " 最終測定 AC ピーク値 [kv]"
        vaSpread2.Item(0, 2).Value = " 最終測定 AC 実効値   [kv]"
        vaSpread2.Item(0, 3).Value = " 制限電圧比"


        ' vaSpread3
        GridSetting(vaSpread3)

        ' vaSpread3 has no check-box column and is not wired to the value-changed handlers, so its
        ' timers are never cleared automatically.
        col = vaSpread3.Columns
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("測定項目", String.Empty, 232, DataGridViewContentAlignment.MiddleCenter))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("タイマー" & vbCrLf & "(秒)", DataGridViewContentAlignment.MiddleCenter, String.Empty, 135, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))

        col = Nothing

        vaSpread3.Rows.Add(4)

        vaSpread3.Columns(0).DefaultCellStyle.BackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread3.Columns(0).DefaultCellStyle.SelectionBackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread3.Columns(0).ReadOnly = True
        vaSpread3.Item(0, 0).Value = "最終測定 AC V1mA"
        vaSpread3.Item(0, 1).Value = "最終測定 AC V2mA"
        vaSpread3.Item(0, 2).Value = "最終測定 AC V3mA"
        vaSpread3.Item(0, 3).Value = "最終測定 AC V5mA"


        ' vaSpread4
        GridSetting(vaSpread4)

        col = vaSpread4.Columns
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("測定項目", String.Empty, 251, DataGridViewContentAlignment.MiddleLeft))
        col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("下限" & vbCrLf & "判定", String.Empty, 50))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("下限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 96, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
        col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("上限" & vbCrLf & "判定", String.Empty, 50))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("上限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 96, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))

        col = Nothing

        ' Six rows: the limit-voltage current and voltage, the AC peak and effective voltage, the
        ' ratio, and the AC current.
        vaSpread4.Rows.Add(6)

        vaSpread4.Columns(0).DefaultCellStyle.BackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread4.Columns(0).DefaultCellStyle.SelectionBackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread4.Columns(0).ReadOnly = True
        vaSpread4.Item(0, 0).Value = "制限電圧 電流値 Is       [kA]"
        vaSpread4.Item(0, 1).Value = "         電圧値 Vs       [kV]"
        vaSpread4.Item(0, 2).Value = "最終測定 AC ピーク電圧値 [kV]"
        vaSpread4.Item(0, 3).Value = "最終測定 AC 実行電圧値   [kV]"
        vaSpread4.Item(0, 4).Value = "制限電圧比"
        vaSpread4.Item(0, 5).Value = "最終測定 AC 電流値       [mA]"

        ' vaSpread5
        vaSpread5.SetArrayIndex(_vaSpread5_0, 0)
        ' These indexes are what GetArrayIndex returns in the vaSpread5 handlers. The Index = 4
        ' test there depends on _vaSpread5_4 being the six-column grid built below.
        vaSpread5.SetArrayIndex(_vaSpread5_1, 1)
        vaSpread5.SetArrayIndex(_vaSpread5_2, 2)
        vaSpread5.SetArrayIndex(_vaSpread5_3, 3)
        vaSpread5.SetArrayIndex(_vaSpread5_4, 4)

        ' Each child control is treated as a grid and identified by Name, so the column and row
        ' layouts below depend on those names matching the five _vaSpread5_n grids.
        For Each Obj In vaSpread5.Controls
            GridSetting(Obj)

            col = Obj.Columns

            Select Case Obj.Name
                ' Grids 0–3 get four columns: label, check box, lower and upper values. Grid 4
                ' gets six, with class name and stacker number before its lower and upper values
                ' in columns 4 and 5.
                Case _vaSpread5_0.Name, _vaSpread5_1.Name, _vaSpread5_2.Name, _vaSpread5_3.Name
                    col.Add(CsDataGridView.CreateGridViewTextBoxColumn("級分類", String.Empty, 101, DataGridViewContentAlignment.MiddleLeft))
                    col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("判定" & vbCrLf & "適用", String.Empty, 50))
                    col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("下限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 90, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
                    col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("上限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 90, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))

                Case Else
                    col.Add(CsDataGridView.CreateGridViewTextBoxColumn("クラスNo.", String.Empty, 95, DataGridViewContentAlignment.MiddleCenter))
                    col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("判定" & vbCrLf & "適用", String.Empty, 50))
                    col.Add(CsDataGridView.CreateGridViewTextBoxColumn("クラス名" & vbCrLf & "ID 記号", String.Empty, 100, DataGridViewContentAlignment.MiddleCenter, Me.GridMaxInputLength))
                    col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("搬送先" & vbCrLf & "ｽﾀｯｶNo.", DataGridViewContentAlignment.MiddleCenter, String.Empty, 100, DataGridViewContentAlignment.MiddleCenter, Me.GridMaxInputLength, False, True, True))
                    col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("下限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 90, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
                    col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("上限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 90, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
            End Select

            col = Nothing

            Obj.Columns(0).DefaultCellStyle.BackColor = ConstUtil.GridReadOnlyBackColor
            Obj.Columns(0).DefaultCellStyle.SelectionBackColor = ConstUtil.GridReadOnlyBackColor
            Obj.Columns(0).ReadOnly = True

            ' Grids 0–2 get three colour rows, grid 3 gets thirteen grade rows, and grid 4 gets
            ' numbered class rows.
            Select Case Obj.Name
                Case _vaSpread5_0.Name, _vaSpread5_1.Name, _vaSpread5_2.Name
                    Obj.Rows.Add(3)

                    Obj.Item(0, 0).Value = "　青／Ｌ"
                    Obj.Item(0, 1).Value = "　白／Ｍ"
                    Obj.Item(0, 2).Value = "　赤／Ｈ"
                Case _vaSpread5_3.Name
                    Obj.Rows.Add(13)
                    Obj.Item(0, 0).Value = " １級"
                    Obj.Item(0, 1).Value = " ２級"
                    Obj.Item(0, 2).Value = " ３級"
                    Obj.Item(0, 3).Value = " ４級"
                    Obj.Item(0, 4).Value = " ５級"
                    Obj.Item(0, 5).Value = " ６級"
                    Obj.Item(0, 6).Value = " ７級"
                    Obj.Item(0, 7).Value = " ８級"
                    Obj.Item(0, 8).Value = " ９級"
                    Obj.Item(0, 9).Value = " １０級"
                    Obj.Item(0, 10).Value = " １１級"
                    Obj.Item(0, 11).Value = " １２級"
                    Obj.Item(0, 12).Value = " １３級"
                Case Else
                    Obj.Rows.Add(31)

                    ' Every row but the last is numbered from 1. If RowCount is 31, rows 0–29 show
                    ' 1 to 30 and row 30 shows the reject entry.
                    For Index As Integer = 0 To Obj.RowCount - 2
                        Obj.Item(0, Index).Value = (Index + 1).ToString
                    Next

                    Obj.Item(0, Obj.RowCount - 1).Value = "ＮＧ品"
            End Select


        Next


        ' vaSpread6
        GridSetting(vaSpread6)

        col = vaSpread6.Columns
        col.Add(CsDataGridView.CreateGridViewTextBoxColumn("測定項目", String.Empty, 251, DataGridViewContentAlignment.MiddleCenter))
        col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("下限" & vbCrLf & "判定", String.Empty, 50))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("下限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 96, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))
        col.Add(CsDataGridView.CreateGridViewCheckBoxColumn("上限" & vbCrLf & "判定", String.Empty, 50))
        col.Add(CsDataGridView.CreateGridViewNumberTextBoxColumn("上限値", DataGridViewContentAlignment.MiddleCenter, String.Empty, 96, DataGridViewContentAlignment.MiddleRight, Me.GridMaxInputLength, False, True, True))

        col = Nothing

        ' A single row, for the watt-loss power value.
        vaSpread6.Rows.Add(1)

        vaSpread6.Columns(0).DefaultCellStyle.BackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread6.Columns(0).DefaultCellStyle.SelectionBackColor = ConstUtil.GridReadOnlyBackColor
        vaSpread6.Columns(0).ReadOnly = True
        vaSpread6.Item(0, 0).Value = "ワットロス 電力値 Px     [W]"

    End Sub

    ''' <summary>
    ''' Shared layout for every grid. Because it clears the columns, calling it on a grid that is
    ''' already built removes that grid's columns.
    ''' </summary>
    Private Sub GridSetting(ByRef grd As VBCommon.Control.Grid.CsDataGridView)

        With grd

            '既存のカラム文削除
            .Columns.Clear()


            '初期設定
            .Font = New Font("ＭＳ ゴシック", 12)   'フォント

            ' The header height is assigned while resizing is enabled and then locked with
            ' DisableResizing, so it keeps the per-grid value chosen below.
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing     'カラムヘッダーのサイズ変更を許可
            Select Case grd.Name
                Case vaSpread1.Name
                    .ColumnHeadersHeight = 40         'カラムヘッダーの高さ（デフォルト）
                    .RowTemplate.Height = 30    'デフォルトの設定する
                Case vaSpread2.Name
                    .ColumnHeadersHeight = 48         'カラムヘッダーの高さ（デフォルト）
                    .RowTemplate.Height = 31    'デフォルトの設定する
                Case vaSpread3.Name
                    .ColumnHeadersHeight = 49         'カラムヘッダーの高さ（デフォルト）
                    .RowTemplate.Height = 27    'デフォルトの設定する
                Case vaSpread4.Name
                    .ColumnHeadersHeight = 48         'カラムヘッダーの高さ（デフォルト）
                    .RowTemplate.Height = 26    'デフォルトの設定する
                ' This branch covers vaSpread6 and all five vaSpread5 grids, which share the same
                ' heights.
                Case Else
                    .ColumnHeadersHeight = 48         'カラムヘッダーの高さ（デフォルト）
                    .RowTemplate.Height = 25    'デフォルトの設定する
            End Select
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing     'カラムヘッダーのサイズ変更を禁止にする
            .SelectionMode = DataGridViewSelectionMode.CellSelect

            .RowHeadersVisible = False            '左端の行ヘッダーを隠す
            .AllowUserToResizeColumns = True      '列の幅のユーザ変更を許可
            .AllowUserToResizeRows = False        '行の高さのユーザ変更を不許可

            .ScrollBars = ScrollBars.Both       'スクロールバー

            .DefaultCellStyle.WrapMode = DataGridViewTriState.False

            ' The selection colour equals the back colour, so selected cells are not highlighted.
            ' InitGrid later gives column 0 the read-only colour, overriding this for the label
            ' column.
            .DefaultCellStyle.SelectionBackColor = Color.White       'セル選択時の背景色を白色にする
            .DefaultCellStyle.BackColor = Color.White                '白色にする
        End With
    End Sub

    Private Sub _Combo6_0_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Combo6_0.SelectedIndexChanged
        ' Copies the chosen item into the final-measurement cell (column 4, row 0) of the
        ' read-only vaSpread1.
        vaSpread1.Item(4, 0).Value = _Combo6_0.SelectedItem
    End Sub

    Private Sub _Text8_0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text8_0.KeyPress

    End Sub

    Private Sub _Text8_1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _Text8_1.KeyPress

    End Sub
End Class
