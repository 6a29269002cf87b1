' Stand-in for the maker's VBCommon library (VBCommon.Util.Backup), written from this program's calls.
Imports System.IO
Imports System.Threading.Tasks

Namespace VBCommon.Util

    ''' <summary>Copies a file into a backup folder in the background.</summary>
    Public Class Backup

        ''' <summary>
        ''' Copies file into folder (created if missing; a file of the same name is replaced) on a
        ''' worker thread, then calls onDone, or onError with the exception. The callbacks run on that
        ''' worker thread.
        ''' </summary>
        Public Function StartAsync(ByVal file As String, ByVal folder As String, ByVal onDone As Action, ByVal onError As Action(Of Exception)) As Task
            Return Task.Run(
                Sub()
                    Try
                        Directory.CreateDirectory(folder)
                        IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)), True)
                    Catch ex As Exception
                        If onError IsNot Nothing Then onError(ex)
                        Return
                    End Try
                    If onDone IsNot Nothing Then onDone()
                End Sub)
        End Function
    End Class
End Namespace
