' Stand-in for the maker's VBCommon library (VBCommon.Util.BaseLog and LogWriter), written from this program's calls.
Imports System.IO
Imports System.Text

Namespace VBCommon.Util

    ''' <summary>A log file.</summary>
    Public MustInherit Class BaseLog

        Private Shared ReadOnly WriteLock As New Object

        Public ReadOnly Property LogFilePath As String

        Protected Sub New(ByVal path As String)
            LogFilePath = path
        End Sub

        ''' <summary>Appends a line stamped with the time, creating the folder if needed.</summary>
        Protected Sub WriteLine(ByVal kind As String, ByVal text As String)
            SyncLock WriteLock
                Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(LogFilePath)))
                File.AppendAllText(LogFilePath, Now.ToString("yyyy/MM/dd HH:mm:ss") & " [" & kind & "] " & text & vbCrLf, Encoding.UTF8)
            End SyncLock
        End Sub
    End Class

    ''' <summary>Error log. Level 0 writes nothing; 1 or more writes errors.</summary>
    Public Class LogWriter
        Inherits BaseLog

        Public ReadOnly Property Level As Integer

        Public Sub New(ByVal path As String, ByVal level As Integer)
            MyBase.New(path)
            Me.Level = level
        End Sub

        ''' <summary>Writes the exception (type, message, stack trace) with the time.</summary>
        Public Sub WriteError(ByVal ex As Exception)
            If Level >= 1 Then WriteLine("ERROR", ex.ToString())
        End Sub
    End Class
End Namespace
