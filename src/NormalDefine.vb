' Holds program-wide state shared by the other modules: the application path, startup project,
' tester settings, error log, database handle, editing and test-step flags, and the condition
' record being edited. It also defines color constants and reserved codes and strings used in the
' data tables. A Win32 declaration gives the computer name. ShowMainForm wraps the main form's
' modal display in one handler that logs unexpected exceptions. Fixed-length text structures are
' marked for marshaling.
Imports VBCommon.Util
Imports VBCommon.Util.ConstUtil
Imports VBCommon.Util.AppConfig
Imports System.Runtime.InteropServices

Module NormalDefine

    Public APP_PATH As String
    Public KidoProject As ConstUtil.ProjectEnum
    Public SikenkiSetting As AppConfig.SikenkiSetting
    Public log As LogWriter

    '-------  色一覧 --------------->
    Public Const VBC_BLACK As Integer = &H0
    ''' <summary>
    ''' Colors are in VB order, with red in the low byte and blue in the high byte: &amp;HFF is red
    ''' and &amp;HFF0000 is blue.
    ''' </summary>
    Public Const VBC_GREEN As Integer = &HFF00
    Public Const VBC_DARKGREEN As Integer = &HC000 'ヘビーグリーン
    Public Const VBC_YELLOW As Integer = &HFFFF
    Public Const VBC_BLUE As Integer = &HFF0000
    Public Const VBC_SKY As Integer = &HFFFF00
    Public Const VBC_RED As Integer = &HFF
    Public Const VBC_DARK_RED As Integer = &HC0
    Public Const VBC_WHITE As Integer = &HFFFFFF
    ''' <summary>
    ''' The high bit is set, so unlike the other colors this is not a plain RGB value.
    ''' </summary>
    Public Const VBC_GRAY As Integer = &H8000000F
    Public Const VBC_ORANGE As Integer = &H8080FF 'ポップオレンジ
    Public Const VBC_LIME As Integer = &H80FF80 '黄緑
    Public Const VBC_PURPLE As Integer = &HFF00FF
    Public Const VBC_PINK As Integer = &HFF80FF '桃
    Public Const VBC_DARK_GRAY As Integer = &H808080    '暗グレー“#808080"  vb"&H808080"

    '機能色の定義
    Public Const NO_OPERATION_FORE As Int32 = VBC_BLACK     '文字の色
    ''' <summary>
    ''' Together these give black on white for a field at rest and black on yellow for the field
    ''' under the cursor.
    ''' </summary>
    Public Const NO_OPERATION_BACK As Int32 = VBC_WHITE     '背景色
    Public Const ON_CARSOL_FORE As Int32 = VBC_BLACK     '文字の色
    Public Const ON_CARSOL_BACK As Int32 = VBC_YELLOW     '背景色

    '共有データベースハンドル 
    Public Database As Database
    '機能設定 '0=一括入力,1=ローターリー入力
    Public Edit_mode As Int16
    Public Edit_Saved As Boolean                '編集画面で保存されたか否か
    '機能・・・表示されている試験条件で、ロット試験条件に上書き保存されたかを記録
    Public Flag_changed_current_lots As Boolean
    '機能・・・試験ステップ　数値は画面内部値と一致させておくこと
    Public Teststart_step As Int16
    Public Teststart_initmode As Boolean '初期動作として試験開始準備が行われているか

    'データテーブル用予約文字列--------------->
    Public Const DELIVNO_REJECT As Int16 = 14 '再試用無効シールNo.(WIP_TBLにしか存在しない)
    Public Const DELIVNO_IDNONE As Int16 = 1  '不良品用シールNo.(LOT_TBL,BAD_TBLにしか存在しない)

    Public Const JUDGTEXT_ERROR_STR_VS As String = "ES" '動作確認結果出力用文字 for VS
    Public Const JUDGTEXT_ERROR_STR_VD As String = "ED" '動作確認結果出力用文字 for VD
    Public Const JUDGTEXT_NG_STR As String = "NG" '動作確認結果出力用文字
    Public Const JUDGTEXT_IDNONE As String = "ND" 'データメモリーリード時で文字が空欄だった時の表示

    Public Const KYUUNO_BAD As Int16 = 0  '不良品用給紙口
    Public Const KYUUNO_IDNONE As Int16 = 0  '不良品用給紙口

    'パソコン特定データ
    Public Declare Function GetComputerName Lib "kernel32" Alias "GetComputerNameA" (ByVal sBuffer As String, ByRef lSize As Integer) As Integer
    ''' <summary>
    ''' GetComputerName above maps to the ANSI kernel32 entry: the caller passes a preallocated
    ''' string buffer and its size in lSize, and the call updates lSize to the length written.
    ''' </summary>
    Public MachineName As String

    '改行コード
    Public CRLF As String = vbCrLf '改行用文字列   「vbNewLine」は「vbCrLf」に等しい

    '機種条件編集用データ構造体
    Public Edit_jyouken As JyoukenAccess.JYOUKEN_TYPE

    'メイン画面を表示する（予期せぬエラーはログに記録）
    Public Sub ShowMainForm(ByVal frm As Form)
        ' log is created before the form is shown so the handler below can write to it. Any
        ' exception reaching here closes the form, is logged and shows the log path (neither when
        ' the log itself could not be created), and the sub then returns normally.
        Try
            ' KidoProject must already hold the startup project, since it picks the log path.
            log = New LogWriter(ErrorLogPath(KidoProject), AppConfig.LogLevel)
            frm.ShowDialog()
        Catch ex As Exception
            frm.Close()
            log?.WriteError(ex)
            MsgBox("予期せぬエラーが発生しました。管理者に問い合わせてください。" & vbCrLf & "エラーログパス:" & DirectCast(log, BaseLog)?.LogFilePath, MsgBoxStyle.Information)
        End Try
    End Sub

    '文字列型構造体定義
    Public Structure TXT_16_TYPE
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=16)>
        <VBFixedString(16)> Dim _txt As String
        ''' <summary>
        ''' The setter passes the value through StringUtil.Fit with length 16 before storing it; the
        ''' getter returns the stored string as is.
        ''' </summary>
        Public Property txt() As String
            Get
                Return _txt
            End Get
            Set(ByVal value As String)
                value = StringUtil.Fit(value, 16)
                _txt = value
            End Set
        End Property

        Public Sub Initialize()
        End Sub
    End Structure
    Public Structure TXT_32_TYPE
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=32)>
        <VBFixedString(32)> Dim _txt As String
        Public Property txt() As String
            Get
                Return _txt
            End Get
            Set(ByVal value As String)
                value = StringUtil.Fit(value, 32)
                _txt = value
            End Set
        End Property

        Public Sub Initialize()
        End Sub
    End Structure
    Public Structure TXT_128_TYPE
        ''' <summary>
        ''' Holds characters rather than a string. Initialize allocates 128 of them (0 to 127), and
        ''' the setter replaces the array with the characters of the fitted value.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, sizeconst:=128, arraysubtype:=UnmanagedType.AnsiBStr)>
        <VBFixedString(128)> Dim _txt() As Char
        Public Property txt() As String
            Get
                Return New String(_txt)
            End Get
            Set(ByVal value As String)
                value = StringUtil.Fit(value, 128)
                _txt = value.ToCharArray
            End Set
        End Property

        Public Sub Initialize()
            ReDim _txt(127)
        End Sub
    End Structure
    Public Structure TXT_256_TYPE
        ''' <summary>
        ''' Works like TXT_128_TYPE, with 256 characters.
        ''' </summary>
        <MarshalAs(UnmanagedType.ByValArray, sizeconst:=256, arraysubtype:=UnmanagedType.AnsiBStr)>
        <VBFixedString(256)> Dim _txt() As Char
        Public Property txt() As String
            Get
                Return New String(_txt)
            End Get
            Set(ByVal value As String)
                value = StringUtil.Fit(value, 256)
                _txt = value.ToCharArray
            End Set
        End Property

        Public Sub Initialize()
            ReDim _txt(255)
        End Sub
    End Structure
    Public Structure TXT_384_TYPE
        <MarshalAs(UnmanagedType.ByValTStr, sizeconst:=384)>
        <VBFixedString(384)> Dim _txt As String
        Public Property txt() As String
            Get
                Return New String(Me._txt)
            End Get
            Set(ByVal value As String)
                ' Unlike the other text structures, the setter stores the value without
                ' StringUtil.Fit, so its length is left to the caller.
                Me._txt = value
            End Set
        End Property

        Public Sub Initialize()
        End Sub
    End Structure

End Module
