' Stand-in for the maker's VBCommon library (VBCommon.Dao, shared part of the DAO classes), written from this program's calls.
Imports System.Globalization
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports VBCommon.Logic.Parameter
Imports VBCommon.Util

Namespace VBCommon.Dao

    ''' <summary>
    ''' Reads and writes one table whose columns are the public properties of TEntity. SQL built here
    ''' takes its values as parameters; SQL handed in runs as given. Commands join the open transaction.
    ''' </summary>
    Public MustInherit Class BaseDao(Of TEntity As New)

        Protected ReadOnly Database As Database
        Protected ReadOnly CallerName As String
        Protected ReadOnly TableName As String

        Protected Sub New(ByVal database As Database, ByVal callerName As String, ByVal tableName As String)
            Me.Database = database
            Me.CallerName = callerName
            Me.TableName = tableName
        End Sub

        Private Shared ReadOnly Property Columns As PropertyInfo()
            Get
                Return GetType(TEntity).GetProperties()
            End Get
        End Property

        ''' <summary>Rows of the table matching the parameter, ordered by its SortList.</summary>
        Public Function SelectData(ByVal param As BaseParameter) As List(Of TEntity)
            Dim cmd = Database.CreateCommand("")
            Dim sql As String = "select * from " & TableName & Where(param, cmd)
            If param IsNot Nothing AndAlso param.SortList IsNot Nothing AndAlso param.SortList.Count > 0 Then
                sql &= " order by " & String.Join(",", param.SortList.Select(Function(s) s.FieldName))
            End If
            cmd.CommandText = sql
            Return ReadEntities(cmd)
        End Function

        ''' <summary>The first matching row, or Nothing.</summary>
        Public Function SelectFirstData(ByVal param As BaseParameter) As TEntity
            Return SelectData(param).FirstOrDefault()
        End Function

        ''' <summary>Deletes the matching rows (every row for an empty parameter).</summary>
        Public Function Delete(ByVal param As BaseParameter) As Integer
            Dim cmd = Database.CreateCommand("")
            cmd.CommandText = "delete from " & TableName & Where(param, cmd)
            Using cmd
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Inserts the entity as a row.</summary>
        Public Function Insert(ByVal entity As TEntity) As Integer
            Dim cmd = Database.CreateCommand("insert into " & TableName & " (" & String.Join(",", Columns.Select(Function(p) p.Name)) &
                                             ") values (" & String.Join(",", Columns.Select(Function(p) "@" & p.Name)) & ")")
            For Each p In Columns
                cmd.Parameters.AddWithValue("@" & p.Name, If(p.GetValue(entity), DBNull.Value))
            Next
            Using cmd
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Runs the given SQL; each row as its values in text ("" for NULL). Every caller passes flag True; it is not used.</summary>
        Public Function SelectRawSql(ByVal sql As String, ByVal flag As Boolean) As List(Of List(Of String))
            Dim rows As New List(Of List(Of String))
            Using cmd = Database.CreateCommand(sql), reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim row As New List(Of String)
                    For i As Integer = 0 To reader.FieldCount - 1
                        row.Add(TypeConverterUtil.ToString(ValueOf(reader, i), String.Empty))
                    Next
                    rows.Add(row)
                End While
            End Using
            Return rows
        End Function

        ''' <summary>Runs the given SQL; each row as an entity, columns mapped to the properties of the same name.</summary>
        Protected Function SelectRawSqlEntities(ByVal sql As String) As List(Of TEntity)
            Return ReadEntities(Database.CreateCommand(sql))
        End Function

        ''' <summary>" where ..." for the parameter's set properties (adding their values to cmd), or "".</summary>
        Protected Shared Function Where(ByVal param As BaseParameter, ByVal cmd As SqliteCommand) As String
            If param Is Nothing Then Return String.Empty
            Dim conditions As New List(Of String)
            For Each p In param.GetType().GetProperties()
                Dim value As Object = p.GetValue(param)
                If p.Name = "SortList" OrElse value Is Nothing Then Continue For
                Dim column As String = p.Name, op As String = "="
                If column.EndsWith("More") Then
                    column = column.Substring(0, column.Length - 4) : op = ">"
                ElseIf column.EndsWith("Less") Then
                    column = column.Substring(0, column.Length - 4) : op = "<"
                End If
                conditions.Add(column & op & "@" & p.Name)
                cmd.Parameters.AddWithValue("@" & p.Name, value)
            Next
            If conditions.Count = 0 Then Return String.Empty
            Return " where " & String.Join(" and ", conditions)
        End Function

        ''' <summary>Reads every row of the command into entities (case-insensitive column names; others ignored).</summary>
        Protected Shared Function ReadEntities(ByVal cmd As SqliteCommand) As List(Of TEntity)
            Dim list As New List(Of TEntity)
            Using command = cmd, reader = cmd.ExecuteReader()
                Dim props(reader.FieldCount - 1) As PropertyInfo
                For i As Integer = 0 To reader.FieldCount - 1
                    props(i) = GetType(TEntity).GetProperty(reader.GetName(i), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                Next
                While reader.Read()
                    Dim entity As New TEntity
                    For i As Integer = 0 To props.Length - 1
                        If props(i) IsNot Nothing Then props(i).SetValue(entity, ConvertTo(ValueOf(reader, i), props(i).PropertyType))
                    Next
                    list.Add(entity)
                End While
            End Using
            Return list
        End Function

        ''' <summary>The cell's value; Mono.Data.Sqlite gives a column declared REAL as Single, so that one is read as the stored Double.</summary>
        Private Shared Function ValueOf(ByVal reader As SqliteDataReader, ByVal i As Integer) As Object
            If reader.GetFieldType(i) Is GetType(Single) AndAlso Not reader.IsDBNull(i) Then Return reader.GetDouble(i)
            Return reader.GetValue(i)
        End Function

        Private Shared Function ConvertTo(ByVal value As Object, ByVal type As Type) As Object
            If type Is GetType(String) Then Return TypeConverterUtil.ToString(value, Nothing)
            If type Is GetType(Integer) Then Return TypeConverterUtil.ToInteger(value, 0)
            If type Is GetType(Short) Then Return TypeConverterUtil.ToShort(value, 0)
            If type Is GetType(Double) Then Return TypeConverterUtil.ToDouble(value, 0)
            Return Convert.ChangeType(value, type, CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
