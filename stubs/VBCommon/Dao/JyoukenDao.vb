' Stand-in for the maker's VBCommon library (VBCommon.Dao.JyoukenDao), written from this program's calls.
Imports VBCommon.Logic.Entity
Imports VBCommon.Logic.Parameter
Imports VBCommon.Util

Namespace VBCommon.Dao

    ''' <summary>Table JYOUKEN (試験条件), key (Kishu, UpdateVer).</summary>
    Public Class JyoukenDao
        Inherits BaseDao(Of JyoukenEntity)

        Public Sub New(ByVal database As Database, ByVal callerName As String)
            MyBase.New(database, callerName, "JYOUKEN")
        End Sub

        ''' <summary>Per Kishu (matching the parameter, or all), its highest UpdateVer; only Kishu and UpdateVer are filled.</summary>
        Public Function SelectMaxUpdateVerByKishu(ByVal param As JyoukenParameter) As List(Of JyoukenEntity)
            Dim cmd = Database.CreateCommand("")
            cmd.CommandText = "select Kishu, max(UpdateVer) as UpdateVer from JYOUKEN" & Where(param, cmd) & " group by Kishu order by Kishu"
            Return ReadEntities(cmd)
        End Function

        ''' <summary>Number of matching rows.</summary>
        Public Function Count(ByVal param As JyoukenParameter) As Integer
            Dim cmd = Database.CreateCommand("")
            cmd.CommandText = "select count(*) from JYOUKEN" & Where(param, cmd)
            Using cmd
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' Aggregates over the matching rows: methods maps each column to its SQL aggregate, e.g.
        ''' UpdateVer → "max(UpdateVer)", and the result fills that column. No matching row (every
        ''' aggregate NULL) gives an empty list. Every caller passes Nothing as the third argument; it
        ''' is not used.
        ''' </summary>
        Public Function SelectSyukeiMethodData(ByVal methods As Dictionary(Of String, String), ByVal param As JyoukenParameter, ByVal unused As Object) As List(Of JyoukenEntity)
            Dim cmd = Database.CreateCommand("")
            Dim sql As String = "select " & String.Join(",", methods.Select(Function(m) m.Value & " as " & m.Key)) & " from JYOUKEN" & Where(param, cmd)
            cmd.CommandText = "select * from (" & sql & ") where not (" & String.Join(" and ", methods.Keys.Select(Function(k) k & " is null")) & ")"
            Return ReadEntities(cmd)
        End Function
    End Class
End Namespace
