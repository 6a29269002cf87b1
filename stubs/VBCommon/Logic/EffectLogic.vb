' Stand-in for the maker's VBCommon library (VBCommon.Logic.EffectLogic and JyoukenLogic), written from this program's calls.
Imports System.Reflection
Imports VBCommon.Dao
Imports VBCommon.Logic.Entity
Imports VBCommon.Util

Namespace VBCommon.Logic

    Public NotInheritable Class EffectLogic

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property EffectDao(ByVal database As Database, ByVal callerName As String) As Dao.EffectDao
            Get
                Return New Dao.EffectDao(database, callerName)
            End Get
        End Property

        ''' <summary>
        ''' Groups the entities by the values of the named properties (key: the values joined with a
        ''' tab), in the order in which each group first appears. With no names, each entity is a
        ''' group of its own (key: its position).
        ''' </summary>
        Public Shared Function GetGroupByList(ByVal entities As List(Of EffectEntity), ByVal propertyNames As List(Of String)) As List(Of IGrouping(Of String, EffectEntity))
            If entities Is Nothing Then Return New List(Of IGrouping(Of String, EffectEntity))
            If propertyNames Is Nothing OrElse propertyNames.Count = 0 Then
                Return entities.Select(Function(e, i) New With {.Key = i.ToString(), .Entity = e}) _
                               .GroupBy(Function(x) x.Key, Function(x) x.Entity).ToList()
            End If
            Dim props As List(Of PropertyInfo) = propertyNames.Select(Function(n) GetType(EffectEntity).GetProperty(n)).ToList()
            Return entities.GroupBy(Function(e) String.Join(vbTab, props.Select(Function(p) Convert.ToString(p.GetValue(e))))).ToList()
        End Function
    End Class

    Public NotInheritable Class JyoukenLogic

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property JyoukenDao(ByVal database As Database, ByVal callerName As String) As Dao.JyoukenDao
            Get
                Return New Dao.JyoukenDao(database, callerName)
            End Get
        End Property
    End Class
End Namespace
