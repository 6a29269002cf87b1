' Fills the search-condition form's combo lists, saves and restores the state of its check boxes,
' text boxes and combo boxes to a text file, and turns the checked conditions into a SQL where
' clause and a list of display items. The combo lists come from ComboList tables, where column 0
' gives the shown text; the same tables map a selected index back to a field or value when the SQL
' is built. encode and decode walk the controls in the same fixed order, Check1–4 then Text1–4
' then Combo1–4, each by index, so a file restores correctly only onto the same set of controls.
' make_where_sql passes one trails flag through the add…_sql_where_1 helpers so that " and " goes
' only between conditions, and the result is kept in Where_sql.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class frmEffectSearchCondition
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table-driven list takes rows 0 to 100 and stops at the first empty name, so a list
    ''' index always equals its table row.
    ''' </summary>
    Private Sub make_combo_list()
        Dim i As Short
        Dim str As String
        Dim cmb As ComboBox
        Dim idx As Object

        'テキストボックス
        Combo1(4).Items.Clear()
        ' The order of these four items matters: addcb_sql_where_1 writes the selected index
        ' itself as the Sk2Use value, so the first item gives 0 and the fourth gives 3.
        Combo1(4).Items.Add("識別無し")
        Combo1(4).Items.Add("通常品")
        Combo1(4).Items.Add("ＳＰ品")
        Combo1(4).Items.Add("ＥＣ品")

        Combo1(7).Items.Clear()
        For i = 0 To 100
            str = ComboList.hantei_naiyou(i, 0)
            If str = "" Then Exit For
            Combo1(7).Items.Add(str)
        Next

        '数値条件
        For Each cmb In Combo2
            cmb.Items.Clear()
            For i = 0 To 100
                str = ComboList.suuchi_jyouken(i, 0)
                If str = "" Then Exit For
                cmb.Items.Add(str)
            Next
        Next

        '表示条件
        Combo4(0).Items.Clear()
        ' Offers the counts 1 to N, where N is the number of Combo3 boxes; with Combo3 indexes 0
        ' to 4 the items are "1" to "5".
        For i = Combo3.LBound To Combo3.UBound
            Combo4(0).Items.Add(VB6.Format(i + 1))
        Next
        For Each cmb In Combo3
            idx = Combo3.GetIndex(cmb)
            ' Captions count from 1, so index 0 shows "項目 1".
            Label4(idx).Text = "項目 " & VB6.Format(idx + 1)
            cmb.Items.Clear()
            For i = 0 To 100
                str = ComboList.disp_item(i, 0)
                If str = "" Then Exit For
                cmb.Items.Add(str)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Restores the form from a file written by encode, reading one value for each control in the
    ''' same order encode wrote them.
    ''' </summary>
    Private Sub decode(ByRef fn As String)
        Dim i As Integer
        Dim fileno As Short
        Dim wCheckBox As CheckBox
        Dim wTextBox As TextBox
        Dim wComboBox As ComboBox
        Dim wControlList As Control()

        Dim wCheckState As Short
        Dim wText As String
        Dim wSelectedIndex As Short

        ' Any read or conversion error stops loading partway, so controls already restored keep
        ' the file values and the rest keep what they had; the file is still closed and a message
        ' tells of the error.
        On Error GoTo EXCEPTION_LABEL
        fileno = FreeFile()

        FileOpen(fileno, fn, OpenMode.Input)
        ' Each control is found by its designer name, such as "_Check1_0"; an index with no such
        ' control is skipped and uses no value from the file, matching encode.
        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray) From {{"Check1", Me.Check1}, {"Check2", Me.Check2}, {"Check3", Me.Check3}, {"Check4", Me.Check4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wCheckBox = wControlList.First
                    ' Input reads the next field as a Short, which is then set as the check box's
                    ' CheckState.
                    Input(fileno, wCheckState)
                    wCheckBox.CheckState = wCheckState         'CheckState
                End If
            Next i
        Next
        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray) From {{"Text1", Me.Text1}, {"Text2", Me.Text2}, {"Text3", Me.Text3}, {"Text4", Me.Text4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wTextBox = wControlList.First
                    ' The string fields are written quoted by WriteLine, so text with commas reads
                    ' back whole.
                    Input(fileno, wText)
                    wTextBox.Text = wText             'Text
                End If
            Next i
        Next
        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray) From {{"Combo1", Me.Combo1}, {"Combo2", Me.Combo2}, {"Combo3", Me.Combo3}, {"Combo4", Me.Combo4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wComboBox = wControlList.First
                    ' A stored -1 restores "no selection"; the lists must already be filled by
                    ' make_combo_list, or an index past the item count raises an error and stops
                    ' loading.
                    Input(fileno, wSelectedIndex)
                    wComboBox.SelectedIndex = wSelectedIndex  'SelectedIndex
                End If
            Next i
        Next

        FileClose(fileno)

        Exit Sub
EXCEPTION_LABEL:
        If fileno <> 0 Then FileClose(fileno)
        MsgBox("ファイル読込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル読込エラー")
    End Sub

    ''' <summary>
    ''' Writes one line per found control, in the order decode reads them back.
    ''' </summary>
    Private Sub encode(ByRef fn As String)
        Dim i As Integer
        Dim fileno As Short
        Dim wCheckBox As CheckBox
        Dim wTextBox As TextBox
        Dim wComboBox As ComboBox
        Dim wControlList As Control()


        Dim wCheckState As Short
        Dim wText As String
        Dim wSelectedIndex As Short

        On Error GoTo EXCEPTION_LABEL
        fileno = FreeFile()

        ' Output mode replaces any existing file with this name.
        FileOpen(fileno, fn, OpenMode.Output)

        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray) From {{"Check1", Me.Check1}, {"Check2", Me.Check2}, {"Check3", Me.Check3}, {"Check4", Me.Check4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wCheckBox = wControlList.First
                    wCheckState = wCheckBox.CheckState 'CheckState
                    WriteLine(fileno, wCheckState)
                End If
            Next i
        Next
        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray) From {{"Text1", Me.Text1}, {"Text2", Me.Text2}, {"Text3", Me.Text3}, {"Text4", Me.Text4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wTextBox = wControlList.First
                    wText = wTextBox.Text     'Text
                    WriteLine(fileno, wText)
                End If
            Next i
        Next
        For Each wKV In New Dictionary(Of String, Microsoft.VisualBasic.Compatibility.VB6.ComboBoxArray) From {{"Combo1", Me.Combo1}, {"Combo2", Me.Combo2}, {"Combo3", Me.Combo3}, {"Combo4", Me.Combo4}}
            For i = 0 To wKV.Value.UBound
                wControlList = Me.Controls.Find(String.Format("_{0}_{1}", wKV.Key, i), True)
                If wControlList IsNot Nothing AndAlso wControlList.Any Then
                    wComboBox = wControlList.First
                    wSelectedIndex = wComboBox.SelectedIndex 'SelectedIndex
                    WriteLine(fileno, wSelectedIndex)
                End If
            Next i
        Next

        FileClose(fileno)

        Exit Sub
EXCEPTION_LABEL:
        If fileno <> 0 Then FileClose(fileno)
        MsgBox("ファイル書込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "条件ファイル書込エラー")
    End Sub

    ''' <summary>
    ''' Each helper returns "" for an unchecked row and sets trails once it has written a condition;
    ''' with only rows 2 and 5 checked the result is like "where (LotMaker='A1' and SosiSNo=3)".
    ''' </summary>
    Private Sub make_where_sql()
        Dim trails As Boolean

        Where_sql = "where ("  'sqlの基底
        '文字列
        Where_sql = Where_sql & addck12_sql_where_1(0, "Kishu", False, trails)
        Where_sql = Where_sql & addck12_sql_where_1(1, "KishuPrint", False, trails)
        Where_sql = Where_sql & addck12_sql_where_1(2, "LotMaker", False, trails)
        Where_sql = Where_sql & addck12_sql_where_1(3, "LotTest", False, trails)
        '文字列
        Where_sql = Where_sql & addcb_sql_where_1(4, "Sk2Use", True, trails)
        '数値
        Where_sql = Where_sql & addck12_sql_where_1(5, "SosiSNo", True, trails)
        '日付
        Where_sql = Where_sql & addckdt_sql_where_1(6, "DateStart", True, trails)
        '文字列
        Where_sql = Where_sql & addcb_sql_where_1(7, "JudgText", False, trails)
        '数値
        Where_sql = Where_sql & addck12_sql_where_1(8, "KyuuNo", True, trails)
        Where_sql = Where_sql & addck12_sql_where_1(9, "DelivNo", True, trails)
        'データ数値
        Where_sql = Where_sql & addck34_sql_where_1(0, trails)
        Where_sql = Where_sql & addck34_sql_where_1(1, trails)
        Where_sql = Where_sql & addck34_sql_where_1(2, trails)

        Where_sql = Where_sql & ")"
    End Sub

    ''' <summary>
    ''' For one row, Check1 turns the condition on and Check2 makes it a range; Text1 is the low or
    ''' single value and Text2 the high value.
    ''' </summary>
    Private Function addck12_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
        '数値、文字フィールドに対する条件設定
        Dim str As String
        Dim qut As String

        addck12_sql_where_1 = ""

        If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Exit Function
        End If

        str = ""
        ' trails is passed by reference, so setting it True at the end makes every later helper
        ' start with " and ".
        If trails Then
            str = " and "
        End If

        If numfld Then
            qut = ""
        Else
            qut = "'"
        End If

        If Check2(loc).CheckState = System.Windows.Forms.CheckState.Checked Then
            'レンジ指定
            If numfld Then
                ' Numbers go through num_sql_value, so a low of " 1 " and a high of "9" give
                ' "SosiSNo>=1 and SosiSNo<=9".
                str = str & fld & ">=" & num_sql_value(Text1(loc).Text) & " and "
                str = str & fld & "<=" & num_sql_value(Text2(loc).Text)
            Else
                ' Text is trimmed and each single quote doubled, so O'Neil becomes 'O''Neil'.
                str = str & fld & ">=" & qut & Replace(Trim(Text1(loc).Text), "'", "''") & qut & " and "
                str = str & fld & "<=" & qut & Replace(Trim(Text2(loc).Text), "'", "''") & qut
            End If

        Else
            '完全一致の文字
            If numfld Then
                str = str & fld & "=" & num_sql_value(Text1(loc).Text)
            Else
                ' InStr gives a position above 0 when found, so a value holding % or _ becomes a
                ' LIKE pattern; "AB%" gives "Kishu like 'AB%'".
                If InStr(Text1(loc).Text, "%") Or InStr(Text1(loc).Text, "_") Then
                    str = str & fld & " like " & qut & Replace(Trim(Text1(loc).Text), "'", "''") & qut
                Else
                    str = str & fld & "=" & qut & Replace(Trim(Text1(loc).Text), "'", "''") & qut
                End If
            End If
        End If

        trails = True
        '抽出された文字列を戻す
        addck12_sql_where_1 = str

    End Function

    ''' <summary>
    ''' Dates are compared as OLE Automation day numbers over a half-open range that covers whole
    ''' days.
    ''' </summary>
    Private Function addckdt_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
        '日付フィールドに対する条件設定
        Dim str As String
        Dim numed1 As Double
        Dim numed2 As Double
        Dim qut As String

        addckdt_sql_where_1 = ""

        If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Exit Function
        End If

        str = ""
        If trails Then
            str = " and "
        End If

        If numfld Then
            qut = ""
        Else
            qut = "'"
        End If

        If Check2(loc).CheckState = System.Windows.Forms.CheckState.Checked Then
            'レンジ指定
            numed1 = DateValue(Text1(loc).Text).ToOADate   '日付を数値に変換
            numed2 = DateValue(Text2(loc).Text).ToOADate + 1 '翌日に
            str = str & fld & ">=" & qut & VB6.Format(numed1) & qut & " and "
            str = str & fld & "<" & qut & VB6.Format(numed2) & qut
        Else
            numed1 = DateValue(Text1(loc).Text).ToOADate   '日付を数値に変換
            ' A single date gives the one-day range from that day up to, but not including, the
            ' next.
            numed2 = numed1 + 1 'その日の翌日
            str = str & fld & ">=" & qut & VB6.Format(numed1) & qut & " and "
            str = str & fld & "<" & qut & VB6.Format(numed2) & qut
        End If

        trails = True
        '抽出された文字列を戻す
        addckdt_sql_where_1 = str

    End Function

    Private Function addcb_sql_where_1(ByRef loc As Short, ByRef fld As String, ByRef numfld As Boolean, ByRef trails As Boolean) As String
        'コンボボックスに関する条件設定
        Dim str As String
        Dim fvale As String
        Dim pfld As String
        Dim qut As String

        addcb_sql_where_1 = ""

        If Check1(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Exit Function
        End If

        str = ""
        If trails Then
            str = " and "
        End If

        If numfld Then
            qut = ""
        Else
            qut = "'"
        End If

        pfld = fld + "="

        Select Case loc
            Case 4
                ' Sk2Use takes the list index as text, so the third item gives "Sk2Use=2".
                fvale = VB6.Format(Combo1(loc).SelectedIndex)
            Case 7
                ' JudgText takes column 1 of the table row that matches the selection, in quotes.
                fvale = ComboList.hantei_naiyou(Combo1(loc).SelectedIndex, 1)
        End Select

        str = str & pfld & qut & fvale & qut
        trails = True
        '抽出された文字列を戻す
        addcb_sql_where_1 = str

    End Function

    ''' <summary>
    ''' For data row loc, Check3 turns the condition on, Combo2 picks the field from suuchi_jyouken
    ''' column 1, and Check4 makes it a range from Text3 to Text4.
    ''' </summary>
    Private Function addck34_sql_where_1(ByRef loc As Short, ByRef trails As Boolean) As String
        Dim str As String
        Dim pfld As String
        Dim qut As String

        addck34_sql_where_1 = ""

        If Check3(loc).CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Exit Function
        End If

        str = ""
        If trails Then
            str = " and "
        End If

        pfld = ComboList.suuchi_jyouken(Combo2(loc).SelectedIndex, 1)

        If Check4(loc).CheckState = System.Windows.Forms.CheckState.Checked Then
            'レンジ指定
            str = str & pfld & ">=" & num_sql_value(Text3(loc).Text) & " and "
            str = str & pfld & "<=" & num_sql_value(Text4(loc).Text)
        Else
            str = str & pfld & "=" + qut + num_sql_value(Text3(loc).Text) + qut
        End If

        trails = True
        '抽出された文字列を戻す
        addck34_sql_where_1 = str

    End Function

    ''' <summary>
    ''' CDec parses with the current culture and raises an error on text that is not a number, which
    ''' stops the SQL build; the result is written in invariant form, so it always uses "." as the
    ''' decimal point, as in "12.5".
    ''' </summary>
    Private Function num_sql_value(ByVal txt As String) As String
        '数値として解釈できる値だけを条件に使う
        Return CDec(Trim(txt)).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Combo4(0) index 2, shown as "3", sets cnt to 3 and appends three items built from the
    ''' selections of Combo3(0) to Combo3(2); with no selection, cnt is 0 and nothing is added.
    ''' </summary>
    Private Sub make_displist_sql(ByRef conditionType As DisplayConditionType)
        Dim i As Short

        conditionType.cnt = Combo4(0).SelectedIndex + 1
        For i = 0 To Combo4(0).SelectedIndex
            Dim disp_param As DisplayConditionType.DISPLAY_PARAM = New DisplayConditionType.DISPLAY_PARAM(Combo3(i).SelectedIndex)
            conditionType.DisplayParamList.Add(disp_param)
        Next i
    End Sub

End Class
