' Stand-in for the maker's VBCommon library (VBCommon.Util.AppConfig), written from this program's calls.
Imports System.Configuration
Imports System.IO

Namespace VBCommon.Util

    ''' <summary>
    ''' Settings of the program, read from its own settings file (ServerView.exe.config, appSettings).
    ''' Relative paths are relative to the program's folder.
    ''' </summary>
    Public NotInheritable Class AppConfig

        Private Sub New()
        End Sub

        ''' <summary>The value of a key, or Nothing when the key is missing.</summary>
        Friend Shared Function Setting(ByVal key As String) As String
            Return ConfigurationManager.AppSettings(key)
        End Function

        ''' <summary>The full path of a path setting; a blank or missing setting gives defaultPath.</summary>
        Friend Shared Function PathSetting(ByVal key As String, ByVal defaultPath As String) As String
            Dim value As String = Setting(key)
            If String.IsNullOrWhiteSpace(value) Then value = defaultPath
            Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, value))
        End Function

        ''' <summary>CSVバックアップフォルダ (used when the user's setting is blank).</summary>
        Public Shared ReadOnly Property DefaultCsvBackupFolder As String
            Get
                Return PathSetting("CsvBackupFolder", "CsvBackup")
            End Get
        End Property

        ''' <summary>Log folder.</summary>
        Public Shared ReadOnly Property LogFolder As String
            Get
                Return PathSetting("LogFolder", "Log")
            End Get
        End Property

        ''' <summary>Log level: 0 writes nothing, 1 or more writes errors. Missing or not a number: 1.</summary>
        Public Shared ReadOnly Property LogLevel As Integer
            Get
                Return TypeConverterUtil.ToInteger(Setting("LogLevel"), 1)
            End Get
        End Property

        ''' <summary>点検サイクル: comma-separated integers, e.g. "1,2,5,10".</summary>
        Public Shared ReadOnly Property AcChkCyc As String
            Get
                Return If(Setting("AcChkCyc"), String.Empty)
            End Get
        End Property

        ''' <summary>
        ''' 試験機設定. New loads it; SikenkiVer stays Nothing when it cannot be loaded, and
        ''' GetErrorMessage tells why.
        ''' </summary>
        Public Class SikenkiSetting

            Private Shared _errorMessage As String = String.Empty
            Private ReadOnly _programVersion As Short

            Public ReadOnly Property SikenkiVer As String

            Public Sub New()
                Dim configFile As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
                If Not File.Exists(configFile) Then
                    _errorMessage = "設定ファイルが存在しません。" & vbCrLf & "[" & configFile & "]"
                    Return
                End If
                Dim ver As String = Setting("SikenkiVer")
                Dim progVer As String = Setting("ProgramVersion")
                If String.IsNullOrEmpty(ver) Then
                    _errorMessage = "設定ファイルに SikenkiVer がありません。" & vbCrLf & "[" & configFile & "]"
                ElseIf Not Short.TryParse(progVer, _programVersion) Then
                    _errorMessage = "設定ファイルの ProgramVersion が無いか、数値ではありません。" & vbCrLf & "[" & configFile & "]"
                Else
                    _errorMessage = String.Empty
                    SikenkiVer = ver
                End If
            End Sub

            ''' <summary>Why the last load failed ("" after a successful load).</summary>
            Public Shared Function GetErrorMessage() As String
                Return _errorMessage
            End Function

            ''' <summary>端末ソフトVer. (setting ProgramVersion).</summary>
            Public Function GetProgramVersion() As Short
                Return _programVersion
            End Function
        End Class
    End Class
End Namespace
