' Stand-in for the maker's VBCommon library (VBCommon.Util.ConstUtil), written from this program's calls.
Imports System.IO

Namespace VBCommon.Util

    Public NotInheritable Class ConstUtil

        Private Sub New()
        End Sub

        ''' <summary>Which program is running; it names the error log.</summary>
        Public Enum ProjectEnum
            JNone
        End Enum

        ''' <summary>Prefix of the per-day column names of the monthly report ("MonthDay" &amp; day).</summary>
        Public Const MonthInfoDayColumnName As String = "MonthDay"

        ''' <summary>Back colour of read-only grid cells.</summary>
        Public Shared ReadOnly GridReadOnlyBackColor As Color = Color.Gainsboro

        ''' <summary>Full path of the database file (setting DbPath, default ServerView.db).</summary>
        Public Shared ReadOnly Property DbPath As String
            Get
                Return AppConfig.PathSetting("DbPath", "ServerView.db")
            End Get
        End Property

        ''' <summary>Error log file of a program, in the log folder.</summary>
        Public Shared ReadOnly Property ErrorLogPath(ByVal project As ProjectEnum) As String
            Get
                Return Path.Combine(AppConfig.LogFolder, "Error_" & project.ToString() & ".log")
            End Get
        End Property
    End Class
End Namespace
