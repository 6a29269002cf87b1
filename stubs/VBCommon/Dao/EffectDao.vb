' Stand-in for the maker's VBCommon library (VBCommon.Dao.EffectDao), written from this program's calls.
Imports VBCommon.Logic.Entity
Imports VBCommon.Util

Namespace VBCommon.Dao

    ''' <summary>Table Effect (試験実績).</summary>
    Public Class EffectDao
        Inherits BaseDao(Of EffectEntity)

        Public Sub New(ByVal database As Database, ByVal callerName As String)
            MyBase.New(database, callerName, "Effect")
        End Sub

        ''' <summary>Number of Effect rows of the Kishu made with condition version ver (either side).</summary>
        Public Function CountSameUpdateVer(ByVal kishu As String, ByVal ver As String) As Integer
            Using cmd = Database.CreateCommand("select count(*) from Effect where Kishu=@Kishu and (VsUpdateVer=@Ver or VdUpdateVer=@Ver)")
                cmd.Parameters.AddWithValue("@Kishu", kishu)
                cmd.Parameters.AddWithValue("@Ver", TypeConverterUtil.ToDouble(ver, 0))
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>Runs the given SQL; each row as an EffectEntity filled from the columns of the same name (flag as in SelectRawSql).</summary>
        Public Function SelectRawSqlConvertEntity(ByVal sql As String, ByVal flag As Boolean) As List(Of EffectEntity)
            Return SelectRawSqlEntities(sql)
        End Function
    End Class
End Namespace
