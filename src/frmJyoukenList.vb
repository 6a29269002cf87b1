' Shows condition records (JyoukenEntity) in a read-only grid and lets the user close, delete or
' open a record for editing. On load the records are fetched into displayData, and InitGrid builds
' one text column per entity property and binds the list. The numbered Command1 buttons then act
' on the grid's current row, and the four navigation buttons move the current cell. The CSV import
' routine finds each field's target property through the grid's column DataPropertyName, so it
' depends on InitGrid having built the columns first.
Imports VBCommon.Util
Imports VBCommon.Logic.Entity
Imports VBCommon.Logic.Parameter
Imports VBCommon.Dao
Imports VBCommon.Logic
Imports VBCommon.Control.Grid
Imports System.Reflection

Friend Class frmJyoukenList

    ''' <summary>
    ''' Bound to fpSpread1; a grid row index is used directly as an index into this list, so it must
    ''' stay the same list the grid displays.
    ''' </summary>
    Private displayData As List(Of JyoukenEntity)

    ''' <summary>
    ''' Loads a Shift_JIS, comma-delimited CSV into the condition table. Field N goes to the
    ''' property named by grid column N's DataPropertyName, so the grid's column order defines the
    ''' CSV column order.
    ''' </summary>
    Private Sub load_fpspread_datas(ByVal csv_filename As String)
        Dim sr As FileIO.TextFieldParser = Nothing
        Dim jyoukenDao As New JyoukenDao(Database, Me.Name)
        fpSpread1.SuspendLayout()
        Try
            ' The delete and every insert below run in one transaction.
            Database.BeginTransaction()

            sr = New FileIO.TextFieldParser(csv_filename, System.Text.Encoding.GetEncoding("Shift_JIS"))
            sr.TextFieldType = FileIO.FieldType.Delimited
            sr.SetDelimiters(",")

            ' Called with an empty parameter before the first CSV row is read.
            jyoukenDao.Delete(New JyoukenParameter)
            While Not sr.EndOfData
                Dim fields = sr.ReadFields()

                Dim jyoukenEntity As New JyoukenEntity
                For fieldIndex = 0 To fields.GetLength(0) - 1 Step 1
                    Dim column = fpSpread1.Columns(fieldIndex)
                    Dim target = column.DataPropertyName
                    Dim fieldProperty As PropertyInfo = GetType(JyoukenEntity).GetProperty(target)
                    ' Only Integer, Double and String properties are assigned; properties of any
                    ' other type keep the entity's initial value.
                    If (fieldProperty.PropertyType.Equals(GetType(Integer))) Then
                        fieldProperty.SetValue(jyoukenEntity, TypeConverterUtil.ToInteger(fields(fieldIndex), 0))

                    ElseIf (fieldProperty.PropertyType.Equals(GetType(Double))) Then
                        fieldProperty.SetValue(jyoukenEntity, TypeConverterUtil.ToDouble(fields(fieldIndex), 0))

                    ElseIf (fieldProperty.PropertyType.Equals(GetType(String))) Then
                        fieldProperty.SetValue(jyoukenEntity, fields(fieldIndex))

                    End If
                Next
                Dim strKishu As String = jyoukenEntity.Kishu

                ' Rows whose Kishu is Nothing, empty or whitespace only, such as a blank trailing
                ' line, are read but not inserted.
                If String.IsNullOrEmpty(If(strKishu, String.Empty).Trim) Then
                Else
                    jyoukenDao.Insert(jyoukenEntity)
                End If
            End While
        Catch ex As Exception
            ' Any exception from opening, parsing or inserting ends the import, rolls back and
            ' reports the file name.
            Database.RollBack()
            MsgBox("PVB:ファイル読込 " & csv_filename & " でエラーが発生しました", MsgBoxStyle.Critical, "リスト読込エラー")
        Finally
            Database.Commit()
            ' sr is Nothing if the parser constructor threw, so it is closed only when it was
            ' created.
            If Not sr Is Nothing Then sr.Close()
            fpSpread1.ResumeLayout()
        End Try
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Command1 is a button array; the index selects the action: 0 closes, 1 deletes, 2 opens
        ' the detail dialog.
        Dim Index As Short = Command1.GetIndex(eventSender)

        Dim response As Short
        'Response holds the user input.. abHrt (Abort),retry(Rtry),ingore(ign) or yes(6),no(7)
        Dim Kishu, Ver As Object
        Dim i As Integer

        Dim ii As Integer
        Dim effectDao As New EffectDao(Database, Me.Name)
        Dim jyoukenDao As New JyoukenDao(Database, Me.Name)

        Select Case Index
            Case 0
                Close()

            Case 1 '
                If fpSpread1.CurrentCell Is Nothing Then
                    Exit Sub
                End If
                ii = fpSpread1.CurrentRow.Index
                If ii < 0 Then
                    Exit Sub
                End If

                Kishu = displayData(ii).Kishu
                If String.IsNullOrEmpty(Kishu) Then
                    Exit Sub
                End If
                Ver = displayData(ii).UpdateVer.ToString

                response = MsgBox("現在のカーソル行データ [ Kishu:" & Kishu & " / Ver.:" & Ver & " ] を削除します。" _
                       & vbCrLf & "（対応する実績が存在する条件は削除出来ません）" & vbCrLf & "よろしいですか？", MsgBoxStyle.YesNo, "削除確認")

                If response <> MsgBoxResult.Yes Then Exit Sub

                ' Deletion goes ahead only when no effect records use this Kishu and version; any
                ' count above zero stops it with a message.
                i = effectDao.CountSameUpdateVer(Kishu, Ver)

                If (i > 0) Then '実績があれば削除しない
                    MsgBox("実績テーブルに、この条件を使ったものが " & i.ToString & " 件報告されました。" & vbCrLf & _
                           "削除出来ません", MsgBoxStyle.OkOnly, "削除不可")
                    Exit Sub
                End If

                Dim param1 As New JyoukenParameter With {
                    .Kishu = TypeConverterUtil.ToString(Kishu),
                    .UpdateVer = TypeConverterUtil.ToDouble(Ver)
                }

                jyoukenDao.Delete(param1)

                ' Reloads from the database and rebinds, keeping displayData and the grid rows in
                ' step for later index lookups.
                displayData = JyoukenAccess.getJyokenIchiranData(Database, Me.Name)
                fpSpread1.DataSource = displayData
            Case 2

                ' At 15 twips per pixel (96 DPI), 19200 by 15360 twips is 1280 by 1024 pixels, the
                ' size named in the message.
                If (Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsX(Screen.PrimaryScreen.Bounds.Width) < 19200) Or (Microsoft.VisualBasic.Compatibility.VB6.Support.PixelsToTwipsY(Screen.PrimaryScreen.Bounds.Height) < 15360) Then
                    MsgBox("画面の解像度が不足しています。横1280 * 縦1024 以上が必要です。", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If
                If fpSpread1.CurrentCell Is Nothing Then
                    Exit Sub
                End If
                ii = fpSpread1.CurrentRow.Index
                If ii < 0 Then
                    Exit Sub
                End If

                Kishu = displayData(ii).Kishu
                If String.IsNullOrEmpty(Kishu) Then
                    Exit Sub
                End If

                Ver = ""

                Ver = displayData(ii).UpdateVer.ToString

                ' Fills the shared Edit_jyouken with the selected record, and Edit_mode is set
                ' before the modal detail form opens.
                JyoukenAccess.get_jyouken_kishu_ver(Edit_jyouken, CStr(Kishu), CStr(Ver), Database, Me.Name)

                Edit_mode = -1
                frmConditionDetail.ShowDialog()

        End Select
    End Sub

    Private Sub frmJyoukenList_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The delete button is visible only for Super_User; buttons 3 and 4 are always hidden on
        ' this form.
        Command1(1).Visible = Super_User
        Command1(3).Visible = False
        Command1(4).Visible = False

        ' Must run before InitGrid, because GridSetting binds displayData as the DataSource.
        displayData = JyoukenAccess.getJyokenIchiranData(Database, Me.Name)
        InitGrid()

    End Sub

    ''' <summary>
    ''' Adds one column per JyoukenEntity property in GetProperties order; String properties are
    ''' left-aligned and all other types right-aligned, and each column then auto-sizes to its
    ''' cells.
    ''' </summary>
    Private Sub InitGrid()
        GridSetting(fpSpread1)

        Dim targets = GetType(JyoukenEntity).GetProperties()

        For Each target In targets
            Dim align = DataGridViewContentAlignment.MiddleLeft
            If Not GetType(String).Equals(target.PropertyType) Then
                align = DataGridViewContentAlignment.MiddleRight
            End If

            fpSpread1.Columns.Add(CsDataGridView.CreateGridViewTextBoxColumn(
                target.Name, target.Name, 107, align))

            '列幅調整
            fpSpread1.Columns(fpSpread1.ColumnCount - 1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        Next

    End Sub

    Private Sub GridSetting(ByRef grd As CsDataGridView)
        With grd

            ' Clearing first means repeated setup does not stack duplicate columns.
            .Columns.Clear()
            .ColumnHeadersDefaultCellStyle.Font = New Font("ＭＳ ゴシック", 11)
            .DefaultCellStyle.Font = New Font("ＭＳ ゴシック", 10)

            ' The header height is set while resizing is enabled, then resizing is disabled so the
            ' 40-pixel height stays fixed.
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.EnableResizing
            .ColumnHeadersHeight = 40
            .RowTemplate.Height = 18
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing
            .RowHeadersVisible = True
            .AllowUserToResizeColumns = True
            .AllowUserToResizeRows = False
            .ScrollBars = ScrollBars.Both

            .DefaultCellStyle.WrapMode = DataGridViewTriState.False

            .ReadOnly = True

            .DataSource = displayData

        End With
    End Sub

    ''' <summary>
    ''' First, Previous, Next and Last share this handler and are told apart by the sender's Name.
    ''' </summary>
    Private Sub cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFirst.Click, _
        cmdPrevious.Click, cmdNext.Click, cmdLast.Click

        If fpSpread1.RowCount < 0 Then
            Exit Sub
        End If

        ' Stays -1 when there is no current cell, so Previous and Next then do nothing.
        Dim targetRowIndex As Integer = -1

        Select Case sender.Name

            Case cmdFirst.Name
                targetRowIndex = 0

            Case cmdPrevious.Name
                If fpSpread1.CurrentCell IsNot Nothing Then
                    targetRowIndex = fpSpread1.CurrentCell.RowIndex - 1
                End If

            Case cmdNext.Name
                If fpSpread1.CurrentCell IsNot Nothing Then
                    targetRowIndex = fpSpread1.CurrentCell.RowIndex + 1
                End If

            Case cmdLast.Name
                targetRowIndex = fpSpread1.RowCount - 1

        End Select

        ' Drops moves past either end: Previous on row 0 gives -1 and Next on the last row gives
        ' RowCount; on an empty grid First gives 0, which fails 0 < 0.
        If targetRowIndex >= 0 AndAlso targetRowIndex < fpSpread1.RowCount Then
            fpSpread1.CurrentCell = fpSpread1.Item(0, targetRowIndex)
        End If

    End Sub
End Class
