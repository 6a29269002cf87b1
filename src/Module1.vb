''' <summary>
''' Holds the program's shared state, its startup sequence and common helpers for files, Excel,
''' grids and keyboard input. Main refuses a second running instance, loads settings, creates the
''' CSV backup folder, initializes globals, reads the two environment files, finds the Excel path,
''' copies ConnectInput into ConnectPreset, opens the database and then shows the menu form.
''' LoadEnviron and SaveEnviron read and write the same two files in the same field order, so the
''' order of fields in each must stay matched. The Excel helpers share the Xl structure, whose opend
''' flag allows only one workbook open at a time. The width helpers count a character whose Asc code
''' is negative or above &amp;HFF as two columns.
''' </summary>
Module Module1
    '-------------------------------------------------------------
    Public Const J_CH_CONTROL As Int16 = 0
    Public Const J_CH_VB_OPE As Int16 = 1
    Public Const J_CH_MAINFRAME As Int16 = 3
    Public Const J_CH_SEQ_COMM As Int16 = 3
    Public Const J_CH_PRT_IN As Int16 = 3
    Public Const J_CH_PRT_OUT As Int16 = 4

    ''' <summary>
    ''' Each level constant is a single bit, so several can be combined with Or and tested with And;
    ''' the S suffix makes each literal an Int16.
    ''' </summary>
    Public Const J_PRG_ERROR As Int16 = &H4000S
    Public Const J_ARM_HEAVY As Int16 = &H2000S
    Public Const J_LVL_HEAVY As Int16 = &H1000S
    Public Const J_ARM_MID As Int16 = &H200S
    Public Const J_LVL_MID As Int16 = &H100S
    Public Const J_ARM_LIGHT As Int16 = &H20S
    Public Const J_LVL_LIGHT As Int16 = &H10S
    Public Const J_ARM_OK As Int16 = &H2S
    Public Const J_LVL_OK As Int16 = &H1S
    Private Const MAX_JYORNAL = &H2000

    '-----------------------------------------------------------------------
    Public Declare Function RegOpenKeyEx Lib "advapi32.dll" Alias "RegOpenKeyExA" (ByVal hKey As Integer, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResult As Integer) As Integer
    Public Declare Function RegQueryValueEx Lib "advapi32.dll" Alias "RegQueryValueExA" (ByVal hKey As Integer, ByVal lpValueName As String, ByVal lpReserved As Integer, ByRef lpType As Integer, ByVal lpData As String, ByRef lpcbData As Integer) As Integer
    Public Declare Function RegCloseKey Lib "advapi32.dll" (ByVal hKey As Integer) As Integer

    ''' <summary>
    ''' cnt is an array, which is a reference type, so copying this structure gives a copy that
    ''' shares the same cnt array.
    ''' </summary>
    Public Structure EACH_SUM_COUNT_TYPE
        Public cnt() As Integer

        ''' <summary>
        ''' Gives cnt 24 elements (0 to 23), as the lot set list counts them; until this is called,
        ''' cnt is Nothing.
        ''' </summary>
        Public Sub Initialize()
            ReDim cnt(23)
        End Sub
    End Structure

    Public Structure SUM_COUNT_TYPE
        Public sp As EACH_SUM_COUNT_TYPE
        Public normal As EACH_SUM_COUNT_TYPE
        Public errsum As EACH_SUM_COUNT_TYPE

        ''' <summary>
        ''' Must be called before any cnt element is indexed; each of the three blocks gets its own
        ''' 24-element array.
        ''' </summary>
        Public Sub Initialize()
            sp.Initialize()
            normal.Initialize()
            errsum.Initialize()
        End Sub
    End Structure

    Public Const REG_SZ As Integer = 1
    Public Const KEY_ALL_ACCESS As Integer = &H3F
    Public Const KEY_READ As Integer = &H20019
    Public Const HKEY_LOCAL_MACHINE As Integer = &H80000002

    ''' <summary>
    ''' Shared by open_excel, close_excel and save_excel; the members are late-bound Objects, so the
    ''' Excel COM calls on them are resolved at run time.
    ''' </summary>
    Public Xl As Excel_type
    Structure Excel_type
        Public Exe_path As String   'Exelのパス
        Public App As Object
        Public Book As Object
        Public Sheet As Object
        Public opend As Boolean
    End Structure

    ''' <summary>
    ''' ConnectInput holds the values read from and written to SystemSet.sys. ConnectPreset is a
    ''' value copy made in Main, so later changes to ConnectInput do not reach it unless it is
    ''' assigned again.
    ''' </summary>
    Public ConnectInput As SERVER_VIEW_SETTING_TYPE
    Public ConnectPreset As SERVER_VIEW_SETTING_TYPE

    Structure SERVER_VIEW_SETTING_TYPE
        Public _csv_backup_folder As String               'CSVバックアップフォルダパス
        Public search_caution As Integer             '検索時、該当データ数が指定件数を超えている時はアラート表示する
        ''' <summary>
        ''' The getter has a side effect: when the folder is blank it stores the default, so the
        ''' next read, and any SaveEnviron call, sees the default path.
        ''' </summary>
        Public Property csv_backup_folder() As String
            Get

                ' If() turns Nothing into an empty string before Trim; for example, a value of "
                ' " trims to empty and is replaced by the default.
                If String.IsNullOrEmpty(If(_csv_backup_folder, String.Empty).Trim()) Then
                    _csv_backup_folder = VBCommon.Util.AppConfig.DefaultCsvBackupFolder
                End If
                Return _csv_backup_folder

            End Get

            Set(value As String)
                _csv_backup_folder = value

            End Set

        End Property

    End Structure

    Public Seisekisho As SEISEKISHO_TYPE
    Public Structure SEISEKISHO_TYPE
        Public org_path As String                          '実績書原本のパス
        Public new_path As String                          '実績書のパス
        Public new_input As Boolean                        '実績書入力中(自動保存する)
        Public new_fname As String                         '実績書名（ファイル名部分）
        ''' <summary>
        ''' VBFixedArray(5) describes six elements (0 to 5), but the arrays stay Nothing until
        ''' Initialize runs ReDim on them.
        ''' </summary>
        <VBFixedArray(5)> Public auto_itm() As Boolean     'JRアップは実績書入力しない
        Public tgt_excel_path As String                    '実績書入力対象のテンプレート
        <VBFixedArray(5)> Public lot_param() As String     '印刷中のロットNo

        Public vref_pos As EXCEL_POS_TYPE
        Public vref_low As Double
        Public vref_high As Double
        Public vref_chop As Double
        Public vres_pos As EXCEL_POS_TYPE
        Public vres_low As Double
        Public vres_high As Double
        Public vres_chop As Double
        Public plot_pos As EXCEL_POS_TYPE
        Public lotstat_pos As EXCEL_POS_TYPE
        Public group_pos As EXCEL_POS_TYPE

        ''' <summary>
        ''' Gives both arrays six elements and empties the four path strings; the position and limit
        ''' fields keep their current values.
        ''' </summary>
        Public Sub Initialize()
            ReDim auto_itm(5)
            ReDim lot_param(5)
            org_path = String.Empty        '実績書原本のパス
            new_path = String.Empty        '実績書のパス
            new_fname = String.Empty      '実績書名（ファイル名部分）
            tgt_excel_path = String.Empty   'Exelのパス
        End Sub

    End Structure

    ''' <summary>
    ''' A sheet number plus a row and column, which together locate one cell.
    ''' </summary>
    Public Structure EXCEL_POS_TYPE
        Public sht_num As Integer
        Public cell_rw As Integer
        Public cell_clm As Integer
    End Structure

    ''' <summary>
    ''' These globals pass values between forms; the four *_path fields whose names end in
    ''' Condition_path or Result_path persist across runs through Environ.sys.
    ''' </summary>
    Public frmEffectSearchCondition_path As String
    Public frmMeasureDaySelect_date As String
    Public frmSearchResult_path As String
    Public frmEffectAggregateCondition_path As String
    Public frmMonthlyReportCondition_path As String
    Public frmAggregateMonthSelect_date As Double
    Public frmFolderSelect_title As String
    Public frmFolderSelect_path As String
    Public frmPerformanceInput_LotSelect As Boolean
    Public frmPerformanceInput2_LotSelect As Boolean
    Public Excel_exe_path As String
    Public frmEffectList_Stopcmd As Boolean
    Public frmMenu9_password_ok As Boolean
    Public Super_User As Boolean

    Sub Main()

        'すでに起動しているし何かイベントを通知する
        If (UBound(System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName)) <> 0) Then
            MsgBox("このアプリケーションの多重起動は出来ません。", , "起動不可")
            Exit Sub
        End If
        '設定読み込み
        NormalDefine.APP_PATH = My.Application.Info.DirectoryPath

        NormalDefine.SikenkiSetting = New VBCommon.Util.AppConfig.SikenkiSetting
        '設定読み込みエラー
        If NormalDefine.SikenkiSetting.SikenkiVer Is Nothing Then
            MsgBox(VBCommon.Util.AppConfig.SikenkiSetting.GetErrorMessage(), , "起動出来ません")
            Exit Sub
        End If
        'バックアップフォルダ作成
        If Not IO.Directory.Exists(VBCommon.Util.AppConfig.DefaultCsvBackupFolder) Then
            IO.Directory.CreateDirectory(VBCommon.Util.AppConfig.DefaultCsvBackupFolder)
        End If

        ' From here on, a failing step is skipped and the next step still runs; for example, if
        ' get_excel_path raises an error, Excel_exe_path keeps its previous value and the database
        ' connection is still attempted.
        On Error Resume Next
        Call InitializeGrobalParam()
        Call LoadEnviron()
        Excel_exe_path = get_excel_path()

        ' The copy is made after LoadEnviron so that ConnectPreset holds the values read from the
        ' file.
        ConnectPreset = ConnectInput
        Call ConnectDB()

        Super_User = False
        ' The argument is matched anywhere in the command line, so it also matches when it is part
        ' of a longer argument.
        If InStr(1, Command(), "Super_User") <> 0 Then Super_User = True

        ShowMainForm(frmMenu)
    End Sub

    ''' <summary>
    ''' Dir returns "" for a missing file. End stops the process at once, without running form
    ''' closing events, so the program never runs without a connected database.
    ''' </summary>
    Sub ConnectDB()
        'データベース接続

        If Dir(VBCommon.Util.ConstUtil.DbPath) = "" Then
            MsgBox("データベースファイルが存在しません。" & NormalDefine.CRLF & "[" & VBCommon.Util.ConstUtil.DbPath & "]" & NormalDefine.CRLF & "コピーして復旧して下さい。", , "ServerView")
            End
        End If
        NormalDefine.Database = New VBCommon.Util.Database(VBCommon.Util.ConstUtil.DbPath)
        If Not NormalDefine.Database.Connect Then
            MsgBox("データベースファイルに接続出来ません。" & NormalDefine.CRLF & "[" & VBCommon.Util.ConstUtil.DbPath & "]" & NormalDefine.CRLF & "コピーして復旧して下さい。", , "ServerView")
            End
        End If
    End Sub

    ''' <summary>
    ''' A missing file leaves its variables at their current values. On an error, any fields already
    ''' read keep their new values, and check_open_file makes sure the handle is closed only when it
    ''' is actually open.
    ''' </summary>
    Sub LoadEnviron()
        'アプリケーション環境ファイル読込
        Dim filenum As Int16
        Dim check_open_file As Boolean = False

        On Error GoTo end_sub
        If Dir(APP_PATH & "\SystemSet.sys") <> "" Then
            filenum = FreeFile()
            FileOpen(filenum, APP_PATH & "\SystemSet.sys", OpenMode.Input)
            check_open_file = True
            ' Passing the property here goes through its setter, so the value read from the file
            ' replaces the stored folder.
            Input(filenum, ConnectInput.csv_backup_folder)
            Input(filenum, ConnectInput.search_caution)
            check_open_file = False
            FileClose(filenum)
        End If

        If Dir(APP_PATH & "\Environ.sys") <> "" Then
            filenum = FreeFile()
            FileOpen(filenum, APP_PATH & "\Environ.sys", OpenMode.Input)
            check_open_file = True
            Input(filenum, frmEffectSearchCondition_path)
            Input(filenum, frmSearchResult_path)
            Input(filenum, frmEffectAggregateCondition_path)
            Input(filenum, frmMonthlyReportCondition_path)
            check_open_file = False
            FileClose(filenum)
        End If

        Exit Sub
end_sub:
        If check_open_file Then FileClose(filenum)

    End Sub

    ''' <summary>
    ''' Output mode truncates each file before writing. WriteLine quotes strings and separates
    ''' fields so that Input in LoadEnviron reads them back in the same order. An error in the first
    ''' file skips the second file entirely.
    ''' </summary>
    Sub SaveEnviron()
        'アプリケーション環境ファイル書込
        Dim filenum As Int16
        Dim check_open_file As Boolean = False

        On Error GoTo end_sub

        filenum = FreeFile()
        FileOpen(filenum, APP_PATH & "\SystemSet.sys", OpenMode.Output)
        check_open_file = True
        ' Reading the property replaces a blank folder with the default, so the default path is
        ' what gets saved.
        WriteLine(filenum, ConnectInput.csv_backup_folder)
        WriteLine(filenum, ConnectInput.search_caution)
        check_open_file = False
        FileClose(filenum)


        filenum = FreeFile()
        FileOpen(filenum, APP_PATH & "\Environ.sys", OpenMode.Output)
        check_open_file = True
        WriteLine(filenum, frmEffectSearchCondition_path)
        WriteLine(filenum, frmSearchResult_path)
        WriteLine(filenum, frmEffectAggregateCondition_path)
        WriteLine(filenum, frmMonthlyReportCondition_path)
        check_open_file = False
        FileClose(filenum)

        Exit Sub
end_sub:
        If check_open_file Then FileClose(filenum)

    End Sub

    Sub J_PLUS(ByRef message As String, ByRef lvl As Int16)

    End Sub

    ''' <summary>
    ''' Makes two registry lookups: the Excel.Application ProgID gives a CLSID, and that CLSID's
    ''' LocalServer32 entry gives the server command line. defValue is returned unchanged if the
    ''' second key cannot be opened.
    ''' </summary>
    Function get_excel_path() As String
        'EXCELの実行ファイルのパスを取り出す
        Dim ky, ret, keyHandle As Integer
        Dim cid As String
        Dim keyValue, keyValuetmp, defValue As String
        Dim keyValuelng As Integer
        Dim posAutomation As Object
        'EXCEL98
        defValue = "C:\Program Files\Microsoft Office\Office\EXCEL.EXE"
        'EXCEL
        cid = "Excel.Application"
        ky = HKEY_LOCAL_MACHINE
        keyValuelng = 0
        ret = RegOpenKeyEx(ky, "Software\Classes\" & cid & "\CLSID", 0, KEY_READ, keyHandle)
        If ret = 0 Then
            ' The first call passes an empty buffer with a size of 0 only to learn the needed
            ' size, which includes the terminating null.
            ret = RegQueryValueEx(keyHandle, "", 0, REG_SZ, "", keyValuelng)
            keyValuetmp = Space(keyValuelng)
            ret = RegQueryValueEx(keyHandle, "", 0, REG_SZ, keyValuetmp, keyValuelng)
            ' Drops the trailing null that is counted in keyValuelng.
            keyValuetmp = Left(keyValuetmp, keyValuelng - 1)
            ret = RegCloseKey(keyHandle)
        End If

        ky = HKEY_LOCAL_MACHINE
        keyValuelng = 0
        ret = RegOpenKeyEx(ky, "Software\Classes\CLSID\" & keyValuetmp & "\LocalServer32", 0, KEY_READ, keyHandle)
        If ret = 0 Then
            ret = RegQueryValueEx(keyHandle, "", 0, REG_SZ, "", keyValuelng)
            '文字列を大きくする
            keyValue = Space(keyValuelng)
            'インスタンスを返してもらうバッファをセット
            ret = RegQueryValueEx(keyHandle, "", 0, REG_SZ, keyValue, keyValuelng)
            'Nullキャラクタを取り除く
            keyValue = Left(keyValue, keyValuelng - 1)
            'レジストリキーを閉じる
            ret = RegCloseKey(keyHandle)
            'デフォルト値を戻り値にする
            defValue = keyValue
            'コマンドオプションをとり除く
            posAutomation = InStr(1, defValue, "/automation", vbTextCompare)
            If Not IsDBNull(posAutomation) Then
                If posAutomation > 1 Then
                    defValue = Left(defValue, posAutomation - 1)
                End If
            End If
        End If
        get_excel_path = defValue
    End Function

    ''' <summary>
    ''' Returns False at once when Xl.Exe_path is empty. While another workbook is open, it loops on
    ''' DoEvents until close_excel clears opend, so callers are served one at a time. posn records
    ''' how far the opening got, so the handler releases only what was acquired.
    ''' </summary>
    Function open_excel(ByRef pth As String) As Boolean
        Dim posn As Int16

        posn = 0
        open_excel = False
        If Xl.Exe_path = "" Then Exit Function
        While Xl.opend
            Application.DoEvents()
        End While

        On Error GoTo end_proc
        ' GetObject with an empty path and a class name starts a new Excel instance.
        Xl.App = GetObject("", "Excel.Application")
        posn = 1
        Xl.App.Workbooks.Open(pth)
        posn = 2
        Xl.Book = Xl.App.Workbooks(1)
        posn = 3
        Xl.Sheet = Xl.Book.sheets(1)
        posn = 4

        Xl.opend = True
        open_excel = True
        Exit Function
end_proc:
        open_excel = False
        ' Cleanup goes on even if one of its steps fails. Setting Saved to True stops Excel from
        ' asking to save when Quit runs. For example, a failure in Workbooks.Open leaves posn at
        ' 1, so only the application is quit.
        On Error Resume Next
        If posn >= 4 Then
            Xl.Sheet = Nothing
        End If
        If posn >= 3 Then
            Xl.Book.Saved = True
            Xl.Book = Nothing
        End If
        If posn >= 1 Then
            Xl.App.Application.Quit()
            Xl.App = Nothing
        End If
        Xl.opend = False

    End Function

    ''' <summary>
    ''' Does not save. Because errors are ignored, it can be called when nothing is open. Clearing
    ''' opend releases any open_excel call that is waiting.
    ''' </summary>
    Sub close_excel()
        On Error Resume Next
        Xl.Sheet = Nothing
        Xl.Book = Nothing
        Xl.App.Application.Quit()
        Xl.App = Nothing
        Xl.opend = False
    End Sub

    ''' <summary>
    ''' Setting Saved to False makes Save write the file, and setting it back to True lets a later
    ''' Quit close without a prompt. There is no error handler, so failures go to the caller.
    ''' </summary>
    Sub save_excel()
        Xl.Book.Saved = False
        Xl.Book.Save()
        Xl.Book.Saved = True
    End Sub

    ''' <summary>
    ''' Writes the grid to a CSV file. Write and WriteLine quote strings and separate fields with
    ''' commas. On success the file is closed and a backup to ConnectPreset.csv_backup_folder is
    ''' started with frmMenu callbacks. On error the file is closed, a message is shown and no
    ''' backup is started.
    ''' </summary>
    Sub save_spread_datas(ByRef ss As VBCommon.Control.Grid.CsDataGridView, ByRef csv_filename As String, ByRef until_rowdatamax As Boolean, ByRef save_title_line As Boolean, ByRef append_mode As Boolean)
        Dim filenum As Int16
        Dim r, l As Integer
        Dim dta As Object
        Dim check_open_file As Boolean = False

        On Error GoTo end_sub
        filenum = FreeFile()
        If append_mode Then
            FileOpen(filenum, csv_filename, OpenMode.Append)
            check_open_file = True
        Else
            FileOpen(filenum, csv_filename, OpenMode.Output)
            check_open_file = True
        End If
        'タイトル行
        If save_title_line Then
            For l = 0 To ss.ColumnCount - 1
                dta = ss.Columns(l).HeaderText
                dta = If(dta, String.Empty)
                If l = ss.ColumnCount - 1 Then
                    WriteLine(filenum, dta)
                Else
                    Write(filenum, dta)
                End If
            Next
        End If

        ' Example: with 10 rows where row 4 is the first with an empty first cell, rwmax becomes 3
        ' and rows 0 to 3 are written. A blank row 0 gives -1, which writes no data rows.
        Dim rwmax As Integer = ss.RowCount - 1
        If until_rowdatamax Then
            For r = 0 To ss.RowCount - 1
                ' OrElse tests DBNull first; IsNullOrEmpty also treats Nothing as empty.
                If IsDBNull(ss(0, r).Value) OrElse String.IsNullOrEmpty(ss(0, r).Value) Then
                    rwmax = r - 1
                    Exit For
                End If
            Next
        End If

        For r = 0 To rwmax
            For l = 0 To ss.ColumnCount - 1
                dta = ss.Item(l, r).Value
                If IsDBNull(dta) Then dta = ""
                If TypeOf ss.Columns(l) Is VBCommon.Control.Grid.DataGridViewDecimalTextBoxColumn OrElse TypeOf ss.Columns(l) Is VBCommon.Control.Grid.DataGridViewNumberTextBoxColumn Then
                    ' A conversion that gives Nothing is turned into 0 on the next line, so
                    ' numeric columns never write an empty field.
                    dta = VBCommon.Util.TypeConverterUtil.ToNullableDouble(dta, 0)
                    dta = If(dta, 0)
                Else
                    dta = If(dta, String.Empty)
                End If
                ' The last column uses WriteLine, so each grid row ends with a line break.
                If l = ss.ColumnCount - 1 Then
                    WriteLine(filenum, dta)
                Else
                    Write(filenum, dta)
                End If
            Next
        Next
        check_open_file = False
        FileClose(filenum)

        ' This runs only after the file is closed without error, because the error path jumps past
        ' it.
        Call New VBCommon.Util.Backup().StartAsync(csv_filename, ConnectPreset.csv_backup_folder, New Action(AddressOf frmMenu.BackupComplete), New Action(Of Exception)(AddressOf frmMenu.BackupError))

        Exit Sub
end_sub:
        If check_open_file Then FileClose(filenum)
        MsgBox("PVB:ファイル書込 " & csv_filename & " でエラーが発生しました", MsgBoxStyle.Critical, "リスト書込エラー")
    End Sub

    ''' <summary>
    ''' Returns the whole string when its width is under ln. Otherwise it adds up character widths
    ''' until they reach ln. Example: "あいu" with ln=3 gives widths 2, then 4, which is at least 3,
    ''' so it returns "あい" with a width of 4.
    ''' </summary>
    Public Function LeftC(ByRef st_org As String, ByRef ln As Integer) As String
        'マルチバイト対応LEFT用関数
        Dim i, ll As Integer
        Dim st As String = st_org

        If StrLenC(st) < ln Then Return st_org
        st = Left(st, ln)
        ll = 0
        For i = 1 To ln
            If Asc(Mid(st, i, 1)) < 0 Or Asc(Mid(st, i, 1)) > &HFFS Then
                ll += 2
            Else
                ll += 1
            End If
            If ll >= ln Then
                st = Left(st, i)
                Return st
            End If
        Next i
        Return st
    End Function

    ''' <summary>
    ''' Works like LeftC but adds up widths from the last character backward and returns the
    ''' rightmost characters whose total reaches ln.
    ''' </summary>
    Public Function RightC(ByRef st_org As String, ByRef ln As Integer) As String
        'マルチバイト対応RIGHT用関数
        Dim i, ll As Integer
        Dim st As String = st_org

        If StrLenC(st) < ln Then Return st_org
        st = Right(st, ln)
        ll = 0
        For i = 1 To ln
            If Asc(Mid(st, Len(st) - i + 1, 1)) < 0 Or Asc(Mid(st, Len(st) - i + 1, 1)) > &HFFS Then
                ll += 2
            Else
                ll += 1
            End If
            If ll >= ln Then
                st = Right(st, i)
                Return st
            End If
        Next i
        Return st
    End Function

    ''' <summary>
    ''' stt is a 1-based column. Each character is judged by the column it ends on and is kept while
    ''' that column is from stt up to stt+ln-1. Example: "abcd", stt=2, ln=2 gives "bc". Spaces are
    ''' added to the right until the width reaches ln.
    ''' </summary>
    Public Function MidC(ByRef st_org As String, ByRef stt As Integer, ByRef ln As Integer) As String
        'マルチバイト対応MID用関数
        Dim i, l, totlen As Integer
        Dim st As String
        Dim c As String
        Dim asccode As Int16
        Dim ret As String = ""

        If ln <= 0 Then Return ret

        st = st_org
        l = Len(st)
        totlen = 0
        For i = 1 To l
            c = Mid(st, i, 1)
            asccode = Asc(c)
            If asccode < 0 Or asccode > &HFFS Then
                totlen += 2
            Else
                totlen += 1
            End If
            If totlen >= stt + ln Then
                Exit For
            Else
                If totlen >= stt Then
                    ret = ret & c
                End If

            End If
        Next i
        totlen = StrLenC(ret)
        If totlen < ln Then ret = ret & Space(ln - totlen)

        Return ret
    End Function

    ''' <summary>
    ''' Example: "Aあ" counts as 1 + 2 = 3.
    ''' </summary>
    Public Function StrLenC(ByRef st As String) As Integer
        'マルチバイト文字も含めた文字列幅を求める。
        Dim i, ll, totlen As Integer
        ll = Len(st)
        totlen = 0
        For i = 1 To ll
            If Asc(Mid(st, i, 1)) < 0 Or Asc(Mid(st, i, 1)) > &HFFS Then
                totlen += 2
            Else
                totlen += 1
            End If
        Next i
        Return totlen
    End Function

    ''' <summary>
    ''' Returns 0 to discard the key. Because KeyAscii is ByRef, the caller's variable is also set
    ''' to 0. The allowed codes are 8 Backspace, 3/22/24 Ctrl+C/V/X and 13 Enter. Each key is
    ''' checked alone, so a '-' is accepted at any position.
    ''' </summary>
    Public Function KeyMask_int(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(整数入力用)
        KeyMask_int = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 48 To 57  '0-9
                '何もしない
            Case 45 '-
                '何もしない
            Case Else
                KeyAscii = 0
                KeyMask_int = KeyAscii
        End Select
    End Function

    ''' <summary>
    ''' Like KeyMask_int but without '-', so a minus sign cannot be typed.
    ''' </summary>
    Public Function KeyMask_uint(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(非負整数入力用)
        KeyMask_uint = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 48 To 57  '0-9
                '何もしない
            Case Else
                KeyAscii = 0
                KeyMask_uint = KeyAscii
        End Select
    End Function

    ''' <summary>
    ''' Accepts digits and '.'; each key is checked alone, so several dots can still be typed.
    ''' </summary>
    Public Function KeyMask_float(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(非負有理数入力用)
        KeyMask_float = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 48 To 57  '0-9
                '何もしない
            Case 46 '.
                '何もしない
            Case Else
                KeyAscii = 0
                KeyMask_float = KeyAscii
        End Select
    End Function

    Public Function KeyMask_minusfloat(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(有理数入力用)
        KeyMask_minusfloat = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 48 To 57  '0-9
                '何もしない
            Case 46 '.
                '何もしない
            Case 45 '-
                '何もしない
            Case Else
                KeyAscii = 0
                KeyMask_minusfloat = KeyAscii
        End Select
    End Function

    ''' <summary>
    ''' A lowercase letter is turned into uppercase by subtracting 32, for example 97 'a' becomes 65
    ''' 'A'.
    ''' </summary>
    Public Function KeyMask_intalph(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(半角英数入力用)
        KeyMask_intalph = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 48 To 57, 65 To 90 '0-9,A-Z
                '何もしない
            Case 97 To 122 '小文字
                KeyAscii = KeyAscii - 32 '大文字に変換
                KeyMask_intalph = KeyAscii
            Case Else
                KeyAscii = 0
                KeyMask_intalph = KeyAscii
        End Select
    End Function

    ''' <summary>
    ''' Select Case takes the first matching branch, so the allowed control codes in the first Case
    ''' never reach the 0 To 31 branch. The double quote (34) is not blocked here, although
    ''' is_proper_fname rejects it.
    ''' </summary>
    Public Function KeyMask_path(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(パス入力用)
        KeyMask_path = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 0 To 31 '制御キー等
                KeyAscii = 0
                KeyMask_path = KeyAscii

            ' The backslash and the drive letter's colon are allowed here, unlike in is_proper_fname.
            Case 47, 59, 42, &H3F, 60, 62, 124 ' / ; * ? < > |
                KeyAscii = 0
                KeyMask_path = KeyAscii
            Case 127  '削除
                KeyAscii = 0
                KeyMask_path = KeyAscii
            Case Else
                KeyMask_path = KeyAscii
        End Select
    End Function

    ''' <summary>
    ''' Uppercases letters and drops control codes and DEL; digits and all other symbols pass
    ''' through unchanged.
    ''' </summary>
    Public Function KeyMask_intalph_kg(ByRef KeyAscii As Int16) As Int16
        '入力値マスク関数(現在時刻,計算条件で使用のファイル名用)
        KeyMask_intalph_kg = KeyAscii
        Select Case KeyAscii
            Case 8, 22, 3, 24, 13 'BACKSPACE,CTRL+V,CTRL+C
                '何もしない
            Case 0 To 31 '制御キー等
                KeyAscii = 0
                KeyMask_intalph_kg = KeyAscii
            Case 97 To 122 '小文字
                KeyAscii = KeyAscii - 32 '大文字に変換
                KeyMask_intalph_kg = KeyAscii
            Case 127  '削除
                KeyAscii = 0
                KeyMask_intalph_kg = KeyAscii
                Exit Function
            Case Else
                KeyMask_intalph_kg = KeyAscii
        End Select

    End Function

    ''' <summary>
    ''' s1 is ByRef, so the caller's string is trimmed in place. Example: " a?b " leaves the caller
    ''' holding "a?b" and returns False; an empty or all-space string returns False.
    ''' </summary>
    Function is_proper_fname(ByRef s1 As String) As Boolean
        'ファイル名として状態のよい文字列かチェックする
        Dim ln, i As Integer

        s1 = Trim(s1)
        ln = Len(Trim(s1))
        If ln < 1 Then Return False
        For i = 1 To ln
            Dim t1 As String : t1 = Mid(s1, i, 1)
            Select Case t1
                Case "\", "/", ":", "*", "?", Chr(&H22), "<", ">", "|"
                    Return False
            End Select
        Next
        Return True
    End Function


    ''' <summary>
    ''' Example: a"b" becomes ab; a string with no quotes comes back unchanged.
    ''' </summary>
    Function del_dq(ByRef st As String) As String
        'String中の ダブルクォットを削除する
        Dim r, d_qt, n As String
        Dim l, i As Integer
        r = ""
        d_qt = Chr(&H22)
        l = Len(st)
        For i = 1 To l
            n = Mid(st, i, 1)
            If n <> d_qt Then
                r = r & n
            End If
        Next i
        Return r
    End Function


    ''' <summary>
    ''' Runs in Main before LoadEnviron, so the Seisekisho arrays exist before any form uses them.
    ''' </summary>
    Private Sub InitializeGrobalParam()
        Call Seisekisho.Initialize()
        NormalDefine.KidoProject = VBCommon.Util.ConstUtil.ProjectEnum.JNone
    End Sub

End Module
