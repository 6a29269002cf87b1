' Keeps a list of up to twenty lot records in the shared array Lot_sets, with the newest at index
' 0 and older ones at higher indexes. add_lot_set and delete_older_lot_set keep the existing
' entries packed from index 0. add_lot_set pushes a record onto the head and shifts the rest down,
' and delete_older_lot_set removes one and pulls later ones up. The find functions scan the exist
' flags to locate entries by lot number or by position. Copy and clear_1_lot_set are used whenever
' a record is moved or emptied, so counts travel element by element. save_all_lot_set and
' load_all_lot_set write and rebuild the whole list as a keyed text file, restoring each record to
' its saved index.
Imports Microsoft.VisualBasic.Compatibility

Module Lot_Set_Access


    '***********************************************************
    '           ロットセットリスト　定数定義
    '***********************************************************
    '最大登録数
    Public Const MAX_LOT_SETS As Int16 = 19 'ロットセットの登録数−１（０から順に20個登録できる）

    '*****************************************************
    '           ロット設定データ定義
    '*****************************************************
    Public Structure LOT_SET_TYPE

        ''' <summary>
        ''' Only entries with exist True are seen by the find functions, saved to file or updated by
        ''' update_same_jk_of_lot_set; a slot with exist False counts as empty whatever its other
        ''' fields hold.
        ''' </summary>
        Dim exist As Boolean                            '有効なデータであるかのフラグ
        '-------- 検査条件 -------------------------------
        Dim Jyouken As JyoukenAccess.JYOUKEN_TYPE       '試験条件
        '-------- ロット＆管理情報 -------------------------
        Dim test_lot As Int32                           'ロット番号
        Dim maker_lot As String                         'メーカーロットNoマーク
        Dim start_serial As Int32                       '開始シリアル
        Dim mo_info As String                           'MO情報
        Dim sp_kubun As Int16                           '特殊ロット特殊値
        Dim accepted_count As Int32                     '受入数
        Dim deliverd_count As Int32                     '納入数
        Dim accept_1st_date As String                   'ロットの初回試験開始日
        '-------- 集計値 ---------------------------------
        Dim Sum_count As Module1.SUM_COUNT_TYPE         '集計値格納用
        '---- 初期化処理 --------------------------
        Sub Initialize()
            ' clear_1_lot_set calls this first, before it writes the count entries by index.
            Jyouken.Initialize()
            Sum_count.Initialize()
        End Sub
    End Structure
    ''' <summary>
    ''' Index 0 holds the most recently added lot; add_lot_set shifts older ones toward MAX_LOT_SETS
    ''' and delete_older_lot_set pulls later ones back, so existing entries stay contiguous from 0.
    ''' </summary>
    Public Lot_sets(MAX_LOT_SETS) As LOT_SET_TYPE  'ロット設定データの設定・状態値を保存するリスト

    Public frmLotRegister_current As LOT_SET_TYPE  '[ロット登録]画面で作業対象として現在作っているロットデータ
    Public frmLotRegister_swap As LOT_SET_TYPE   '[ロット登録]ロット取込で他のロットデータとの交換用のスワップ領域

    '***********************************************************
    '       ロットセットリスト　内部処理ルーチン
    '***********************************************************
    '【機能】ロットセットデータの内容をコピーして返す
    'in:コピーもとロットセットのイメージ
    Public Function Copy(ByVal obj As LOT_SET_TYPE) As LOT_SET_TYPE
        ' Starts from a cleared record, copies each scalar field, assigns Jyouken whole, then
        ' copies the three count groups element by element over the index range of normal.cnt
        ' instead of assigning Sum_count from obj in one step.
        Dim obj_ As LOT_SET_TYPE
        Dim i As Int32
        '変数の初期化
        clear_1_lot_set(obj_)
        '-------- ロット設定データの現在値と一致ステータス -------------------
        obj_.exist = obj.exist
        '-------- 検査条件 ---------------------------------------------------
        obj_.Jyouken = obj.Jyouken
        '-------- ロット＆管理情報 --------------------------------------------
        obj_.test_lot = obj.test_lot 'ロット番号
        obj_.maker_lot = obj.maker_lot 'メーカーロットNoマーク
        obj_.start_serial = obj.start_serial  '開始シリアル
        obj_.mo_info = obj.mo_info 'MO情報
        obj_.sp_kubun = obj.sp_kubun '特殊ロット特殊値
        obj_.accepted_count = obj.accepted_count '受入数
        obj_.deliverd_count = obj.deliverd_count '納入数
        obj_.accept_1st_date = obj.accept_1st_date 'ロットの初回試験開始日
        '-------- 集計値 --------------------------------------------------
        For i = LBound(obj_.Sum_count.normal.cnt) To UBound(obj_.Sum_count.normal.cnt)
            obj_.Sum_count.sp.cnt(i) = obj.Sum_count.sp.cnt(i)
            obj_.Sum_count.normal.cnt(i) = obj.Sum_count.normal.cnt(i)
            obj_.Sum_count.errsum.cnt(i) = obj.Sum_count.errsum.cnt(i)
        Next

        Copy = obj_
    End Function

    '【機能】ロットセットデータの内容を空にする
    Public Sub clear_1_lot_set(ByRef cl As LOT_SET_TYPE)
        ' Resets the record to its empty state: exist False, numbers 0, strings empty, conditions
        ' through clear_jyouken, and all 24 entries (0 to 23) of each of the three count groups
        ' set to 0. Copy calls this first, so a copied record starts from the same state.
        Dim i As Int32

        '変数の初期化
        cl.Initialize()
        '-------- ロット設定データの現在値と一致ステータス -------------------
        cl.exist = False  'データの存在成否フラグ
        '-------- ロット＆管理情報 --------------------------------------------
        cl.test_lot = 0 'ロット番号
        cl.maker_lot = "" 'メーカーロットNoマーク
        cl.start_serial = 0 '開始シリアル
        cl.mo_info = "" 'MO情報
        cl.sp_kubun = 0 '特殊ロット特殊値
        cl.accepted_count = 0 '受入数
        cl.deliverd_count = 0 '納入数
        cl.accept_1st_date = "" 'ロットの初回試験開始日
        '-------- 検査条件 ---------------------------------------------------
        Call JyoukenAccess.clear_jyouken(cl.Jyouken)
        '-------- 集計値 --------------------------------------------------
        For i = 0 To 23
            cl.Sum_count.sp.cnt(i) = 0
            cl.Sum_count.normal.cnt(i) = 0
            cl.Sum_count.errsum.cnt(i) = 0
        Next

    End Sub

    '【機能】リストの中から該当するものの前後を詰めて削除する
    'in:削除したいロットNo.
    Public Sub delete_older_lot_set(ByRef tlot As Int32)
        Dim pos As Int16
        Dim next_pos As Int16

        ' Nothing happens when the lot is not in the list or when it is the head entry at index 0,
        ' so the newest lot is never removed here.
        pos = find_lot_set(tlot)
        If pos < 0 Then Exit Sub
        If pos = 0 Then
            Exit Sub
        End If

        'データを削除して詰める
        clear_1_lot_set(Lot_sets(pos))
        ' Each later slot moves up one, overwriting the removed entry; deleting index 2 in a list
        ' of five moves 3 to 2 and 4 to 3, and the loop goes on to MAX_LOT_SETS. The last slot is
        ' cleared afterwards because its contents now also sit one slot above.
        For next_pos = (pos + 1) To MAX_LOT_SETS
            Lot_sets(next_pos - 1) = Copy(Lot_sets(next_pos))
        Next
        '最後尾の空き
        clear_1_lot_set(Lot_sets(MAX_LOT_SETS))

    End Sub

    '【機能】登録リストを空にする
    Public Sub clear_all_lot_set()
        Dim pos As Int16
        ' Clears every slot, including ones already empty.
        For pos = 0 To MAX_LOT_SETS
            clear_1_lot_set(Lot_sets(pos))
        Next pos
    End Sub


    '【機能】リストの中から該当するロットの試験条件を書き換える
    'in:変更する試験条件 
    Public Sub update_same_jk_of_lot_set(ByRef jk As JyoukenAccess.JYOUKEN_TYPE)
        Dim i As Int16
        Dim pos_found As Int16

        ' Every existing entry whose Kishu matches jk gets its whole condition record replaced,
        ' not just the first match; pos_found only records that at least one matched.
        pos_found = -1
        For i = 0 To MAX_LOT_SETS
            If Lot_sets(i).exist = True Then
                '同じ機種
                If Lot_sets(i).Jyouken.Kishu = jk.Kishu Then
                    Lot_sets(i).Jyouken = jk
                    pos_found = i
                End If
            End If
        Next

        '更新完了
        If Not pos_found < 0 Then
            ' Only when something was replaced does this log the operation through J_PLUS and
            ' raise Flag_changed_current_lots.
            Call J_PLUS("OPE:現行ロット試験条件を、条件保存に連動して更新完了", 1)
            Flag_changed_current_lots = True
            If Teststart_step >= 3 Then
            End If
        End If
    End Sub

    '***********************************************************
    '       ロットセットリスト　参照ルーチン
    '***********************************************************
    '【機能】 特定のロット番号のリスト位置を返す
    'in:ロットNo.
    'out:リスト位置（対応データ無ければマイナス値)
    Public Function find_lot_set(ByRef tlot As Int32) As Int16
        Dim tpos As Int16

        ' Returns the lowest index whose entry exists with test_lot equal to tlot, or -1 when none
        ' does. Empty slots are skipped even if their test_lot matches, so a cleared slot with
        ' test_lot 0 never answers a search for 0.
        find_lot_set = -1
        For tpos = 0 To MAX_LOT_SETS
            If Lot_sets(tpos).exist = True Then
                If Lot_sets(tpos).test_lot = tlot Then
                    find_lot_set = tpos
                    Exit For
                End If
            End If
        Next
    End Function

    '【機能】リストの最後と最初の位置を返す
    'out:リスト位置（対応データ無ければマイナス値)
    Public Function find_last_lot_set() As Int16
        Dim tpos As Int16

        ' Scans upward from 0 and returns the first existing index, which with the head-first
        ' layout is the most recently added lot; -1 when the list is empty.
        find_last_lot_set = -1
        For tpos = 0 To MAX_LOT_SETS
            If Lot_sets(tpos).exist = True Then
                find_last_lot_set = tpos
                Exit For
            End If
        Next
    End Function
    Public Function find_first_lot_set() As Int16
        Dim tpos As Int16

        ' Scans downward and returns the highest existing index, the oldest lot kept; -1 when the
        ' list is empty. With three entries this returns 2 while find_last_lot_set returns 0.
        find_first_lot_set = -1
        For tpos = MAX_LOT_SETS To 0 Step -1
            If Lot_sets(tpos).exist = True Then
                find_first_lot_set = tpos
                Exit For
            End If
        Next
    End Function

    '【機能】登録できるかを返す
    'out:1件でも登録できればTrue
    Public Function can_add_lot_set() As Boolean
        ' Because entries are packed from index 0, only the last slot needs checking: it is in use
        ' exactly when all twenty are.
        If Lot_sets(MAX_LOT_SETS).exist = True Then
            can_add_lot_set = False
        Else
            can_add_lot_set = True
        End If
    End Function

    '【機能】ロットセットリストの先頭にロットセットを追加する
    '※必ず空き領域があると仮定しておく
    Public Sub add_lot_set(ByRef cl As LOT_SET_TYPE)
        Dim pos As Int16

        ' Callers check can_add_lot_set first; when the list is full, the shift below overwrites
        ' the record in the last slot.
        pos = 0 'リストの先頭に挿入

        ' If the head exists but has accepted_count 0, cl replaces it instead of pushing it down.
        ' For example, head lot 500 with accepted_count 0 followed by adding lot 501 leaves 501 at
        ' index 0 and lot 500 gone.
        If Lot_sets(pos).exist = False Then
            'リストが空の場合はそのまま登録
            Lot_sets(pos) = Copy(cl)
        Else
            '先頭のデータと入れ替わるデータの場合、置き換えて終了する
            If Lot_sets(pos).accepted_count = 0 Then
                '登録としては追加ではなく更新
                Lot_sets(pos) = Copy(cl)
            Else
                'データをずらして登録
                For pos = MAX_LOT_SETS To 1 Step -1
                    ' Copies from the tail toward the head so each entry is moved before its slot
                    ' is overwritten; starting at the head would copy one record into every slot.
                    Lot_sets(pos) = Lot_Set_Access.Copy(Lot_sets(pos - 1))
                Next
                Lot_sets(0) = Copy(cl)
                ' A head pushed in this way starts with all 24 entries of every count group at
                ' zero, whereas the two replace branches keep the counts carried by cl.
                For pos = 0 To 23
                    Lot_sets(0).Sum_count.sp.cnt(pos) = 0
                    Lot_sets(0).Sum_count.normal.cnt(pos) = 0
                    Lot_sets(0).Sum_count.errsum.cnt(pos) = 0
                Next
            End If
        End If


    End Sub

    '***********************************************************
    '           ロット設定ファイルアクセス関係ルーチン
    '***********************************************************
    '【機能】ロット設定データの内容を全てファイルに書き込み
    'in:ファイル名　
    Public Sub save_all_lot_set(ByRef fn As String)
        ' Writes one block per existing entry in index order. Each block opens with the
        ' **LOT_SET_CNT** marker and its list index, followed by name and value lines for each
        ' field, the condition fields as name/value pairs from jyouken_to_rs, and three lines of
        ' 24 counts. **LOT_SET_END** closes the file.
        Dim filestream As Int16   '　　書き込みファイルの定義
        Dim pos As Int16
        Dim i As Int16
        Dim fn_opened As Boolean
        Dim jrs(JYOUKEN_FIELD_MAX) As String 'フィールド値

        'ファイルオープンできるか
        fn_opened = False
        ' Any error jumps to save_err_close, which closes the file if it is open and says that
        ' the write failed.
        On Error GoTo save_err_close

        'ファイルディスクリプタ取得とファイルオープン
        filestream = FreeFile()
        ' OpenMode.Output starts the file anew, so the whole list is rewritten on each save.
        FileOpen(filestream, fn, OpenMode.Output)
        fn_opened = True

        'データ書き込み
        For pos = 0 To MAX_LOT_SETS
            If Lot_sets(pos).exist = True Then
                '-------------------------------------------------
                'マーカー書き込み
                WriteLine(filestream, "**LOT_SET_CNT**")
                'リスト番号
                WriteLine(filestream, VB6.Format(pos))
                ' Each value follows its field name on its own line; load_all_lot_set matches on
                ' the name line, so these names must equal its Case labels exactly.
                WriteLine(filestream, "test_lot")
                WriteLine(filestream, VB6.Format(Lot_sets(pos).test_lot))
                WriteLine(filestream, "maker_lot")
                WriteLine(filestream, Lot_sets(pos).maker_lot)
                WriteLine(filestream, "start_serial")
                WriteLine(filestream, VB6.Format(Lot_sets(pos).start_serial))
                WriteLine(filestream, "mo_info")
                WriteLine(filestream, Lot_sets(pos).mo_info)
                WriteLine(filestream, "sp_kubun")
                WriteLine(filestream, VB6.Format(Lot_sets(pos).sp_kubun))
                WriteLine(filestream, "accepted_count")
                WriteLine(filestream, VB6.Format(Lot_sets(pos).accepted_count))
                WriteLine(filestream, "deliverd_count")
                WriteLine(filestream, VB6.Format(Lot_sets(pos).deliverd_count))
                WriteLine(filestream, "accept_1st_date")
                WriteLine(filestream, Lot_sets(pos).accept_1st_date)
                '-------------------------------------------------
                '検査条件サブレコード
                Call jyouken_to_rs(jrs, Lot_sets(pos).Jyouken)
                WriteLine(filestream, "Jyouken")
                For i = 0 To JYOUKEN_FIELD_MAX
                    WriteLine(filestream, jyouken_Fields(i))
                    WriteLine(filestream, jrs(i))
                Next
                '-------------------------------------------------
                'テストデータ書き込み
                WriteLine(filestream, "Sum_count")
                ' Write puts values 0 to 22 as comma-separated fields on one line and WriteLine
                ' adds value 23 and ends it. Each group becomes one line of 24 fields that load
                ' reads back one Input at a time.
                For i = 0 To 22
                    Write(filestream, VB6.Format(Lot_sets(pos).Sum_count.sp.cnt(i)))
                Next
                WriteLine(filestream, VB6.Format(Lot_sets(pos).Sum_count.sp.cnt(23)))
                For i = 0 To 22
                    Write(filestream, VB6.Format(Lot_sets(pos).Sum_count.normal.cnt(i)))
                Next
                WriteLine(filestream, VB6.Format(Lot_sets(pos).Sum_count.normal.cnt(23)))
                For i = 0 To 22
                    Write(filestream, VB6.Format(Lot_sets(pos).Sum_count.errsum.cnt(i)))
                Next
                WriteLine(filestream, VB6.Format(Lot_sets(pos).Sum_count.errsum.cnt(23)))
            End If
        Next pos
        'マーカー書き込み
        WriteLine(filestream, "**LOT_SET_END**")
        ' The flag is lowered before FileClose, so if closing raises an error the handler does not
        ' try to close the file a second time.
        fn_opened = False
        FileClose(filestream)
        Exit Sub

        'エラー時処理
save_err_close:
        'ファイルクローズ
        If fn_opened = True Then FileClose(filestream)
        MsgBox("ファイル書込 " & fn & " でエラーが発生しました", MsgBoxStyle.Critical, "ロット設定書込エラー")
    End Sub

    '【機能】全てのロット設定データをファイルから取得する
    'In: ファイル名
    Public Sub load_all_lot_set(ByRef fn As String)
        Dim filestream As Int16
        Dim tbuf As String
        Dim pos As Int16
        Dim t_pos As Int16
        Dim pos2 As Int16
        Dim i As Int16
        Dim fn_opened As Boolean
        Dim jrs(JYOUKEN_FIELD_MAX) As String

        ' Clearing first means slots whose index does not appear in the file stay empty.
        clear_all_lot_set()

        'ファイルオープンできるか
        fn_opened = False
        ' Any error goes to load_err_close, which closes the file if it was opened and returns
        ' without a message. Slots read so far keep their values, but the record being read is not
        ' marked as existing.
        On Error GoTo load_err_close

        'ファイルディスクリプタ取得とファイルオープン
        filestream = FreeFile()
        FileOpen(filestream, fn, OpenMode.Input)
        fn_opened = True
        'レコードファイルデータ取得
        pos = -1 'カウントインクリメントされる前に初期化
        ' Step 0 never advances i, so the loop runs until an Exit For at end of file or at the end
        ' marker.
        For i = 0 To 1 Step 0
            'データ取得
            If EOF(filestream) Then
                '最後のデータ処理 
                If pos >= 0 And pos <= MAX_LOT_SETS Then
                    ' A record is finished only when the next marker, the end marker or end of
                    ' file arrives: the condition values gathered in jrs are decoded into Jyouken
                    ' and exist is set. pos starts at -1, so the first marker finishes nothing.
                    Call JyoukenAccess.decode_jyouken(Lot_sets(pos).Jyouken, jrs)
                    Lot_sets(pos).exist = True
                End If
                Exit For
            End If
            Input(filestream, tbuf)
            Select Case tbuf
                Case "**LOT_SET_END**"
                    '最後のデータ処理 
                    If pos >= 0 And pos <= MAX_LOT_SETS Then
                        Call JyoukenAccess.decode_jyouken(Lot_sets(pos).Jyouken, jrs)
                        Lot_sets(pos).exist = True
                    End If
                    Exit For
                Case "**LOT_SET_CNT**"
                    If pos >= 0 And pos <= MAX_LOT_SETS Then
                        Call JyoukenAccess.decode_jyouken(Lot_sets(pos).Jyouken, jrs)
                        Lot_sets(pos).exist = True
                    End If
                    Input(filestream, tbuf)
                    ' The saved list index, not the order of blocks, decides which slot the
                    ' following fields fill.
                    pos = CShort(Val(tbuf))
                Case "test_lot"
                    Input(filestream, tbuf)
                    Lot_sets(pos).test_lot = CInt(Val(tbuf))
                Case "maker_lot"
                    Input(filestream, tbuf)
                    Lot_sets(pos).maker_lot = tbuf
                Case "start_serial"
                    Input(filestream, tbuf)
                    Lot_sets(pos).start_serial = CInt(Val(tbuf))
                Case "mo_info"
                    Input(filestream, tbuf)
                    Lot_sets(pos).mo_info = tbuf
                Case "sp_kubun"
                    Input(filestream, tbuf)
                    Lot_sets(pos).sp_kubun = CShort(Val(tbuf))
                Case "accepted_count"
                    Input(filestream, tbuf)
                    Lot_sets(pos).accepted_count = CInt(Val(tbuf))
                Case "deliverd_count"
                    Input(filestream, tbuf)
                    Lot_sets(pos).deliverd_count = CInt(Val(tbuf))
                Case "accept_1st_date"
                    Input(filestream, tbuf)
                    Lot_sets(pos).accept_1st_date = tbuf
                Case "Jyouken"
                    ' Reads JYOUKEN_FIELD_MAX + 1 names; each one is looked up in jyouken_Fields
                    ' and its value is stored at that field's index in jrs, so the condition
                    ' fields may appear in any order.
                    For pos2 = 0 To JYOUKEN_FIELD_MAX
                        Input(filestream, tbuf)
                        For t_pos = 0 To JYOUKEN_FIELD_MAX
                            If jyouken_Fields(t_pos) = tbuf Then
                                Input(filestream, tbuf)
                                jrs(t_pos) = tbuf
                                Exit For
                            End If
                        Next
                    Next
                Case "Sum_count"
                    ' Reads the 72 counts in save order: 24 sp, then 24 normal, then 24 errsum.
                    For t_pos = 0 To 23
                        Input(filestream, tbuf)
                        Lot_sets(pos).Sum_count.sp.cnt(t_pos) = CInt(Val(tbuf))
                    Next
                    For t_pos = 0 To 23
                        Input(filestream, tbuf)
                        Lot_sets(pos).Sum_count.normal.cnt(t_pos) = CInt(Val(tbuf))
                    Next
                    For t_pos = 0 To 23
                        Input(filestream, tbuf)
                        Lot_sets(pos).Sum_count.errsum.cnt(t_pos) = CInt(Val(tbuf))
                    Next
                ' Lines matching no field name are ignored.
                Case Else
            End Select
        Next i

        fn_opened = False

        FileClose(filestream)
        Exit Sub

        'エラー時処理
load_err_close:
        '    ファイルクローズ
        If fn_opened = True Then FileClose(filestream)
    End Sub
End Module
