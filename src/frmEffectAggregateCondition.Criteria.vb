' Saves and restores this form's search-condition controls to a text file, and turns them into a
' SQL where clause and display settings. decode and encode walk the same control groups in the
' same order (Check1–Check3, then Text1–Text2, then Combo1–Combo5, each by index), so a file can
' be read back only while the controls keep the same names and counts. make_where_sql builds the
' Where_sql text from three clause builders that share a ByRef trails flag, so " and " appears
' only between clauses that are emitted. make_group_sql and make_displist_sql fill a
' DisplayConditionType from the grouping rows (Check3/Combo2) and the aggregate rows
' (Combo3–Combo5).
Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class frmEffectAggregateCondition
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Reads one value per control, in the order encode writes them, and puts each value back into
	''' its control.
	''' </summary>
	Private Sub decode(ByRef fn As String)
		Dim st0 As String
		Dim st1 As Short
		Dim nm As Short
        'UPGRADE_WARNING: フォームを終了するとアクティブなループ変数は無効になる可能性があります: "i"
		'UPGRADE_WARNING: フォームを終了するとアクティブなループ変数は無効になる可能性があります: "j"
        Dim Check_Err As Boolean = False

        On Error GoTo err_decode

        nm = FreeFile()
        FileOpen(nm, fn, OpenMode.Input)
        ' Check_Err turns True only after the open succeeds, so the error handler closes the file
        ' only when it is open.
        Check_Err = True

        Dim ckbox As CheckBox
        For Each item In New Dictionary(Of String, VB6.CheckBoxArray) From {
            {NameOf(Check1), Check1},
            {NameOf(Check2), Check2},
            {NameOf(Check3), Check3}
        }
            For j = 0 To item.Value.UBound
                ' With True, the search includes nested containers. For example, index 3 of Check1
                ' is found by the name "_Check1_3". If that control is not found, no record is
                ' read, and encode skips the same control, so the records stay aligned.
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    ' The stored Short maps straight to CheckState: 0 is Unchecked, 1 is Checked
                    ' and 2 is Indeterminate.
                    ckbox = DirectCast(cnl.First, CheckBox)
                    'UPGRADE_WARNING: オブジェクト st1 の既定プロパティを解決できませんでした。
                    Input(nm, st1)
                    'UPGRADE_WARNING: オブジェクト st1 の既定プロパティを解決できませんでした。
                    ckbox.CheckState = CType(st1, System.Windows.Forms.CheckState)
                End If
            Next
        Next

        Dim txbox As TextBox
        For Each item In New Dictionary(Of String, VB6.TextBoxArray) From {
            {NameOf(Text1), Text1},
            {NameOf(Text2), Text2}
        }
            For j = 0 To item.Value.UBound
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    txbox = DirectCast(cnl.First, TextBox)
                    'UPGRADE_WARNING: オブジェクト st0 の既定プロパティを解決できませんでした。
                    Input(nm, st0)
                    'UPGRADE_WARNING: オブジェクト st0 の既定プロパティを解決できませんでした。
                    txbox.Text = st0
                End If
            Next
        Next

        Dim cbbox As ComboBox
        For Each item In New Dictionary(Of String, VB6.ComboBoxArray) From {
            {NameOf(Combo1), Combo1},
            {NameOf(Combo2), Combo2},
            {NameOf(Combo3), Combo3},
            {NameOf(Combo4), Combo4},
            {NameOf(Combo5), Combo5}
        }
            For j = 0 To item.Value.UBound
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    ' A stored -1 clears the selection. An index beyond the item count raises an
                    ' error, which jumps to err_decode.
                    cbbox = DirectCast(cnl.First, ComboBox)
                    'UPGRADE_WARNING: オブジェクト st1 の既定プロパティを解決できませんでした。
                    Input(nm, st1)
                    'UPGRADE_WARNING: オブジェクト st1 の既定プロパティを解決できませんでした。
                    cbbox.SelectedIndex = st1
                End If
            Next
        Next

        ' Check_Err is cleared before the close, so an error raised by FileClose itself does not
        ' lead the handler to close the file a second time.
        Check_Err = False
        FileClose(nm)
        Exit Sub

' Any error, such as a missing file or a non-numeric record, ends loading with a message.
' Controls already filled keep their new values.
err_decode:
        If Check_Err = True Then
            FileClose(nm)
        End If
        MsgBox("ファイル読込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル読込エラー")
	End Sub
	
	
	''' <summary>
	''' Writes one record for each control found, in the order that decode reads them back.
	''' WriteLine puts strings in quotes and ends each record, so Input can read the records back.
	''' </summary>
	Private Sub encode(ByRef fn As String)
		Dim st0 As String
		Dim st1 As Short
		Dim nm As Short
        'UPGRADE_WARNING: フォームを終了するとアクティブなループ変数は無効になる可能性があります: "i"
        'UPGRADE_WARNING: フォームを終了するとアクティブなループ変数は無効になる可能性があります: "j"
        Dim Check_Err As Boolean = False

        On Error GoTo err_encode

        nm = FreeFile()
        ' Output mode replaces any existing file of that name.
        FileOpen(nm, fn, OpenMode.Output)
        Check_Err = True

        Dim ckbox As CheckBox
        For Each item In New Dictionary(Of String, VB6.CheckBoxArray) From {
            {NameOf(Check1), Check1},
            {NameOf(Check2), Check2},
            {NameOf(Check3), Check3}
        }
            For j = 0 To item.Value.UBound
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    ckbox = DirectCast(cnl.First, CheckBox)
                    st1 = CType(ckbox.CheckState, Short)
                    WriteLine(nm, st1)
                End If
            Next
        Next

        Dim txbox As TextBox
        For Each item In New Dictionary(Of String, VB6.TextBoxArray) From {
            {NameOf(Text1), Text1},
            {NameOf(Text2), Text2}
        }
            For j = 0 To item.Value.UBound
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    txbox = DirectCast(cnl.First, TextBox)
                    st0 = txbox.Text
                    WriteLine(nm, st0)
                End If
            Next
        Next

        Dim cbbox As ComboBox
        For Each item In New Dictionary(Of String, VB6.ComboBoxArray) From {
            {NameOf(Combo1), Combo1},
            {NameOf(Combo2), Combo2},
            {NameOf(Combo3), Combo3},
            {NameOf(Combo4), Combo4},
            {NameOf(Combo5), Combo5}
        }
            For j = 0 To item.Value.UBound
                Dim cnl = Controls.Find($"_{item.Key}_{j}", True)
                If cnl IsNot Nothing AndAlso cnl.Any Then
                    cbbox = DirectCast(cnl.First, ComboBox)
                    ' With no item selected, SelectedIndex is -1. It is stored as -1 and restores
                    ' to no selection.
                    st1 = CType(cbbox.SelectedIndex, Short)
                    WriteLine(nm, st1)
                End If
            Next
        Next

        Check_Err = False
        FileClose(nm)
        Exit Sub

err_encode:
        ' The handler closes the file when it is open, so the records written before the failure
        ' stay in the file.
        If Check_Err = True Then
            FileClose(nm)
        End If
        MsgBox("ファイル書込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル書込エラー")
	End Sub

    ''' <summary>
    ''' Each position passes its index into Check1/Check2/Text1/Text2/Combo1, a column name and
    ''' whether the column is numeric. Example: only position 0 checked with Text1(0)="AB%", and
    ''' position 6 checked for one day. This gives "where (Kishu like 'AB%' and DateStart&gt;=N and
    ''' DateStart&lt;N+1)". With no position checked, the result is "where ()".
    ''' </summary>
    Private Sub make_where_sql()
		Dim trails As Boolean

        Where_sql = "where ("

		trails = False
        ' trails starts False and is passed ByRef. Each builder sets it once it has emitted a
        ' clause, so later clauses get the " and " prefix.
        Where_sql = Where_sql & addck12_sql_where_1(0, "Kishu", False, trails)  '機種コード
        Where_sql = Where_sql & addck12_sql_where_1(1, "KishuPrint", False, trails) '機種記号
        Where_sql = Where_sql & addck12_sql_where_1(2, "LotMaker", False, trails) '製品ロットNo

        Where_sql = Where_sql & addck12_sql_where_1(3, "LotTest", False, trails) '顧客ロットNo

        Where_sql = Where_sql & addcb_sql_where_1(4, "Sk2Use", True, trails) '使用機種(数字)

        Where_sql = Where_sql & addck12_sql_where_1(5, "SosiSNo", True, trails) '所属サーバメーカー番号

        Where_sql = Where_sql & addckdt_sql_where_1(6, "DateStart", True, trails)  '納入日 日付で判断 

        Where_sql = Where_sql & addcb_sql_where_1(7, "JudgText", False, trails) '従来規格対象機種

        Where_sql = Where_sql & addck12_sql_where_1(8, "KyuuNo", True, trails) '級No

        Where_sql = Where_sql & addck12_sql_where_1(9, "DelivNo", True, trails) 'デリバリーNo

        Where_sql = Where_sql & ")"
    End Sub

    ''' <summary>
    ''' Returns "" and leaves trails unchanged when Check1(loc) is unchecked. When Check2(loc) is
    ''' checked, it builds an inclusive range from Text1 to Text2. Otherwise it builds an equality
    ''' test, or a LIKE test for text columns whose value contains % or _.
    ''' </summary>
    Private Function addck12_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
		Dim str, qut As String
		'枝番検索
        addck12_sql_where_1 = ""
		'UPGRADE_WARNING: オブジェクト Check1().CheckState の既定プロパティを解決できませんでした。
		If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then Exit Function
			str = ""
			If trails Then str = " and "
			If numfld Then
				qut = ""
			Else
				qut = "'"
			End If
			'UPGRADE_WARNING: オブジェクト Check2().CheckState の既定プロパティを解決できませんでした。
            If Check2(loc).CheckState = System.Windows.Forms.CheckState.Checked Then
                'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
                'UPGRADE_WARNING: オブジェクト Text2().Text の既定プロパティを解決できませんでした。
                str = str & fld & ">=" & qut & sql_value(Text1(loc).Text, numfld) & qut & " and "
                ' Both ends are inclusive. For numeric columns, qut is empty, so Text1 "5" and
                ' Text2 "9" give "fld>=5 and fld<=9".
                str = str & fld & "<=" & qut & sql_value(Text2(loc).Text, numfld) & qut
			Else
				' Numeric columns never use LIKE, even when the text holds % or _.
				If numfld Then
                    'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
                    str = str & fld & "=" & qut & sql_value(Text1(loc).Text, numfld) & qut
                Else
                    'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
                    If InStr(Text1(loc).Text, "%") <> 0 Or InStr(Text1(loc).Text, "_") <> 0 Then
						str = str & fld & " like " & qut & Replace(Trim(Text1(loc).Text), "'", "''") & qut
					Else
                        'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
                        str = str & fld & "=" & qut & Replace(Trim(Text1(loc).Text), "'", "''") & qut
                    End If
				End If
			End If
			' trails is set only after a clause is built, so a skipped position never causes a
			' leading " and ".
			trails = True
            addck12_sql_where_1 = str
    End Function

    ''' <summary>
    ''' A numeric value is parsed by CDec in the current culture and written in the invariant
    ''' culture, so the decimal separator is always ".". For example, " 12.50 " becomes "12.50".
    ''' Text that is not a number makes CDec throw, and the error goes to the caller. A text value
    ''' is trimmed and has each ' doubled.
    ''' </summary>
    Private Function sql_value(ByVal s As String, ByVal numfld As Boolean) As String
        If numfld Then
            Return CDec(Trim(s)).ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return Replace(Trim(s), "'", "''")
    End Function

    ''' <summary>
    ''' Dates are compared as OLE Automation day numbers, not as date literals. DateValue gives
    ''' midnight, so the number is whole. The upper bound is exclusive and set at the next day, so
    ''' every time within the last day matches.
    ''' </summary>
    Private Function addckdt_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
		Dim str, qut As String
        Dim numed1, numed2 As Double
		'日付検索
        addckdt_sql_where_1 = ""
		'UPGRADE_WARNING: オブジェクト Check1().CheckState の既定プロパティを解決できませんでした。
		If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then Exit Function
		str = ""
		If trails Then str = " and "
		If numfld Then
			qut = ""
		Else
			qut = "'"
		End If
		'UPGRADE_WARNING: オブジェクト Check2().CheckState の既定プロパティを解決できませんでした。
        If Check2(loc).CheckState = System.Windows.Forms.CheckState.Checked Then
            'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
            numed1 = DateValue(Text1(loc).Text).ToOADate
            'UPGRADE_WARNING: オブジェクト Text2().Text の既定プロパティを解決できませんでした。
            numed2 = DateValue(Text2(loc).Text).ToOADate + 1
            'UPGRADE_WARNING: Format に新しい動作があります。 ヘルプをクリックしてください。
            str = str & fld & ">=" & qut & VB6.Format(numed1, "") & qut & " and "
            'UPGRADE_WARNING: Format に新しい動作があります。 ヘルプをクリックしてください。
            str = str & fld & "<" & qut & VB6.Format(numed2, "") & qut
        Else
            'UPGRADE_WARNING: オブジェクト Text1().Text の既定プロパティを解決できませんでした。
            numed1 = DateValue(Text1(loc).Text).ToOADate
            ' With no range, the window is the single day: N up to, but not including, N+1.
            numed2 = numed1 + 1
            'UPGRADE_WARNING: Format に新しい動作があります。 ヘルプをクリックしてください。
            str = str & fld & ">=" & qut & VB6.Format(numed1, "") & qut & " and "
            'UPGRADE_WARNING: Format に新しい動作があります。 ヘルプをクリックしてください。
            str = str & fld & "<" & qut & VB6.Format(numed2, "") & qut
        End If
		trails = True
        addckdt_sql_where_1 = str
    End Function

    ''' <summary>
    ''' Emits fld=value for a combo box position. With numfld True, no quotes are added. For
    ''' example, if Combo1(4) has index 2 selected, the clause is Sk2Use=2.
    ''' </summary>
    Private Function addcb_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
		Dim str, qut As String
		Dim fvale As String
		'コンボボックスの値検索
        addcb_sql_where_1 = ""
		'UPGRADE_WARNING: オブジェクト Check1().CheckState の既定プロパティを解決できませんでした。
		If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then Exit Function
		str = ""
		If trails Then str = " and "
		If numfld Then
			qut = ""
		Else
			qut = "'"
		End If
        ' Only positions 4 and 7 set fvale. Position 4 uses the list index itself as the number.
        ' Position 7 uses the text that ComboList gives for that index.
        Select Case loc
            Case 4 '造り分け
                'UPGRADE_WARNING: オブジェクト Combo1().ItemData の既定プロパティを解決できませんでした。
                'UPGRADE_WARNING: オブジェクト Combo1().ListIndex の既定プロパティを解決できませんでした。
                'UPGRADE_WARNING: Format に新しい動作があります。 ヘルプをクリックしてください。
                fvale = VB6.Format(Combo1(loc).SelectedIndex, "")
            Case 7
                'UPGRADE_WARNING: オブジェクト fvale の既定プロパティを解決できませんでした。
                'UPGRADE_WARNING: オブジェクト Combo1().ListIndex の既定プロパティを解決できませんでした。
                fvale = ComboList.hantei_naiyou(Combo1(loc).SelectedIndex, 1)
        End Select
		'UPGRADE_WARNING: オブジェクト Combo1().ListIndex の既定プロパティを解決できませんでした。
		'UPGRADE_WARNING: オブジェクト fvale の既定プロパティを解決できませんでした。
		str = str & fld & "=" & qut & fvale & qut
		trails = True
        addcb_sql_where_1 = str
    End Function

    ''' <summary>
    ''' Appends the column name of each checked grouping row to GroupByList and returns the GROUP BY
    ''' text. Entries already in the list are kept. For example, with rows 0 and 2 checked and names
    ''' A and C, the result is " group by A,C". With no row checked, nothing follows "group by".
    ''' </summary>
    Private Function make_group_sql(ByRef displayCondition As DisplayConditionType) As String
        Dim i As Integer
        Dim ic As System.Windows.Forms.CheckState

        ' Combo2's upper bound limits the loop, so Check3 must have at least as many elements as
        ' Combo2.
        For i = 0 To Combo2.UBound
            ic = Check3(i).CheckState
            If ic = CheckState.Checked Then
                displayCondition.GroupByList.Add(ComboList.disp_item(Combo2(i).SelectedIndex, 1))
            End If
        Next i

        Return " group by " & String.Join(",", displayCondition.GroupByList)
    End Function

    ''' <summary>
    ''' Builds the column list in a fixed order: the checked grouping columns, then a count column,
    ''' then each aggregate row. cnt is set to the total count.
    ''' </summary>
    Private Sub make_displist_sql(ByRef displayCondition As DisplayConditionType)
        Dim i As Short
        Dim ic As CheckState

        For i = 0 To Combo2.UBound '集計項目
            ic = Check3.Item(i).CheckState
            If ic = CheckState.Checked Then
                Dim dispParam As New DisplayConditionType.DISPLAY_PARAM(Combo2.Item(i).SelectedIndex)
                ' A grouping column carries no aggregate. Only the count column and the aggregate
                ' rows set SyukeiParam.
                dispParam.SyukeiParam = Nothing
                displayCondition.DisplayParamList.Add(dispParam)
            End If
        Next

        '個数の追加
        Dim dispParam1 As New DisplayConditionType.DISPLAY_PARAM()
        With dispParam1
            .Title = "個数"
            .FieldName = "Kishu"
            .FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
            .Format = "0"
            ' The count column counts rows by Kishu and is shown as a whole number.
            .SyukeiParam = New DisplayConditionType.SYUKEI_PARAM(DisplayConditionType.SYUKEI_PARAM.SYUKEI_METHOD.COUNT)
        End With
        displayCondition.DisplayParamList.Add(dispParam1)

        ' Combo4(0)'s selected index is the last aggregate row to use. Index 0 gives one row,
        ' index 2 gives rows 0 to 2, and -1 gives none.
        For i = 0 To Combo4.Item(0).SelectedIndex '集計項目
            Dim dispParam2 As New DisplayConditionType.DISPLAY_PARAM(Combo3.Item(i).SelectedIndex)
            ' The value of Combo5's selected item picks the aggregate method. Converting it with
            ' CInt fails if the item has no numeric value.
            dispParam2.SyukeiParam = New DisplayConditionType.SYUKEI_PARAM(CInt(Combo5.Item(i).SelectedValue))
            ' The method's display name is added to the column title after a colon.
            dispParam2.Title = dispParam2.Title & ":" & dispParam2.SyukeiParam.DisplayName
            If dispParam2.SyukeiParam.IsNumericConvert Then
                dispParam2.FieldType = DisplayConditionType.DISPLAY_PARAM.FIELD_TYPE.NUMERIC_TYPE
            End If
            If Not String.IsNullOrEmpty(dispParam2.SyukeiParam.NumericFormat) Then
                dispParam2.Format = dispParam2.SyukeiParam.NumericFormat
            End If
            displayCondition.DisplayParamList.Add(dispParam2) '集計項目
        Next

        displayCondition.cnt = displayCondition.DisplayParamList.Count
    End Sub
End Class
