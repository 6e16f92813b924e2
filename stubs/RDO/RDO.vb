' Stands in for Remote Data Objects (RDO, namespace RDO): the members the programs call, on System.Data.Odbc.
Imports System.Data.Odbc
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic.CompilerServices

Namespace RDO

    Public Enum ResultsetTypeConstants
        rdOpenForwardOnly = 0
        rdOpenDynamic = 2
        rdOpenStatic = 3
    End Enum

    Public Enum LockTypeConstants
        rdConcurReadOnly = 1
        rdConcurLock = 2
    End Enum

    Public Enum PromptConstants
        rdDriverNoPrompt = 1
    End Enum

    Public Enum RetCodeConstants
        rdSQLSuccess = 0
        rdSQLSuccessWithInfo = 1
        rdSQLError = -1
    End Enum

    Public Class rdoEngine
        Public ReadOnly Property rdoErrors As New rdoErrors

        Public ReadOnly Property rdoEnvironments(ByVal index As Integer) As rdoEnvironment
            Get
                ' index is ignored, and each read gives a new environment on this engine. RDO's
                ' collection holds only the environments that exist.
                Return New rdoEnvironment(Me)
            End Get
        End Property
    End Class

    Public Class rdoEngineClass
        Inherits rdoEngine
    End Class

    Public Class rdoError
        Public ReadOnly Property SQLRetcode As RetCodeConstants
        Public ReadOnly Property Description As String

        Friend Sub New(ByVal code As RetCodeConstants, ByVal text As String)
            SQLRetcode = code
            Description = text
        End Sub
    End Class

    Public Class rdoErrors
        Private ReadOnly list As New List(Of rdoError)

        ' Never throws: an index with no error behind it reads as success.
        Default Public ReadOnly Property Item(ByVal index As Integer) As rdoError
            Get
                Return If(index >= 0 AndAlso index < list.Count, list(index), New rdoError(RetCodeConstants.rdSQLSuccess, ""))
            End Get
        End Property

        ' Clears the errors, runs one operation, and on failure records it (entry 0 the summary, 1.. the driver's messages) and rethrows.
        Friend Sub Run(ByVal op As Action)
            list.Clear()
            Try
                op()
            Catch ex As Exception
                list.Add(New rdoError(RetCodeConstants.rdSQLError, ex.Message))
                If TypeOf ex Is OdbcException Then
                    For Each e As OdbcError In DirectCast(ex, OdbcException).Errors
                        list.Add(New rdoError(RetCodeConstants.rdSQLError, e.Message))
                    Next
                End If
                Throw
            End Try
        End Sub
    End Class

    Public Class rdoEnvironment
        Private ReadOnly eng As rdoEngine

        Friend Sub New(ByVal engine As rdoEngine)
            eng = engine
        End Sub

        ' The ReadOnly flag is ignored: the programs write through these connections.
        Public Function OpenConnection(ByVal dsName As String, ByVal Prompt As PromptConstants, ByVal ReadOnlyFlag As Boolean, ByVal Connect As String) As rdoConnection
            Dim cn As rdoConnection = Nothing
            ' dsName and Prompt are not used: the connection is made from Connect alone. RDO can
            ' also connect through the named data source.
            eng.rdoErrors.Run(Sub() cn = New rdoConnection(eng, Connect))
            Return cn
        End Function
    End Class

    Public Class rdoConnection
        Friend ReadOnly Eng As rdoEngine
        Private ReadOnly cn As OdbcConnection
        Private tx As OdbcTransaction
        Private ReadOnly keys As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
        Private timeout As Integer

        Friend Sub New(ByVal engine As rdoEngine, ByVal connect As String)
            Eng = engine
            cn = New OdbcConnection(connect)
            cn.Open()
            QueryTimeout = 30
        End Sub

        ' Seconds after which the server stops a statement, lock waits included (0: no limit).
        Public Property QueryTimeout As Integer
            Get
                Return timeout
            End Get
            Set(ByVal v As Integer)
                Using c As OdbcCommand = Command("set session max_statement_time = ?", {v})
                    c.ExecuteNonQuery()
                End Using
                timeout = v
            End Set
        End Property

        Friend ReadOnly Property InTransaction As Boolean
            Get
                Return tx IsNot Nothing
            End Get
        End Property

        Public Function OpenResultset(ByVal Name As String, Optional ByVal Type As ResultsetTypeConstants = ResultsetTypeConstants.rdOpenForwardOnly, Optional ByVal LockType As LockTypeConstants = LockTypeConstants.rdConcurReadOnly) As rdoResultset
            ' Type is not used. Every set reads all of its rows when it is opened and then acts as
            ' a static set, showing no later changes from the server, even when rdOpenDynamic or
            ' rdOpenForwardOnly is asked for.
            Return Open(Name, {}, LockType)
        End Function

        Public Function CreateQuery(ByVal Name As String, ByVal SqlString As String) As rdoQuery
            ' Name is not used, and the query is not kept in any collection of the connection.
            Return New rdoQuery(Me, SqlString)
        End Function

        Friend Function Open(ByVal sql As String, ByVal values As Object(), ByVal LockType As LockTypeConstants) As rdoResultset
            Dim rs As rdoResultset = Nothing
            ' (nolock) table hints, along with the spaces before them, are removed before the text
            ' reaches the driver. RDO sends the SQL as written.
            Eng.rdoErrors.Run(Sub() rs = New rdoResultset(Me, Regex.Replace(sql, "\s*\(nolock\)", "", RegexOptions.IgnoreCase), values, LockType = LockTypeConstants.rdConcurLock))
            Return rs
        End Function

        ' BeginTrans while one is open joins it, and the next CommitTrans/RollbackTrans ends it (as ODBC does; DelProcs begins, DelCUTHDFamily and DelTB_TK_GROUP_INFFamily begin again inside it, and DelProcs commits once).
        Public Sub BeginTrans()
            Eng.rdoErrors.Run(Sub() If tx Is Nothing Then tx = cn.BeginTransaction())
        End Sub

        Public Sub CommitTrans()
            Eng.rdoErrors.Run(Sub() EndTrans(True))
        End Sub

        Public Sub RollbackTrans()
            Eng.rdoErrors.Run(Sub() EndTrans(False))
        End Sub

        Private Sub EndTrans(ByVal commit As Boolean)
            Dim t As OdbcTransaction = tx
            tx = Nothing
            If t Is Nothing Then Return
            If commit Then t.Commit() Else t.Rollback()
        End Sub

        Public Sub Close()
            tx = Nothing
            cn.Close()
        End Sub

        Friend Function Command(ByVal sql As String, ByVal values As IEnumerable(Of Object)) As OdbcCommand
            Dim c As New OdbcCommand(sql, cn, tx)
            For Each v As Object In values
                c.Parameters.AddWithValue("p" & c.Parameters.Count, v)
            Next
            Return c
        End Function

        ' Primary-key columns of a table, read once per table.
        Friend Function KeyColumns(ByVal table As String) As String()
            If Not keys.ContainsKey(table) Then
                Dim k As New List(Of String)
                Using c As OdbcCommand = Command("select COLUMN_NAME from information_schema.KEY_COLUMN_USAGE where TABLE_SCHEMA = DATABASE() and lower(TABLE_NAME) = lower(?) and CONSTRAINT_NAME = 'PRIMARY' order by ORDINAL_POSITION", {table}), r As OdbcDataReader = c.ExecuteReader()
                    While r.Read()
                        k.Add(r.GetString(0))
                    End While
                End Using
                keys(table) = k.ToArray()
            End If
            Return keys(table)
        End Function
    End Class

    ' A query whose ? markers (outside quoted literals) take rdoParameters(0..n-1).Value when it is opened.
    Public Class rdoQuery
        Private ReadOnly cn As rdoConnection
        Private ReadOnly sql As String
        Public ReadOnly Property rdoParameters As rdoParameter()

        Friend Sub New(ByVal conn As rdoConnection, ByVal text As String)
            cn = conn
            sql = text
            rdoParameters = Regex.Replace(text, "'[^']*'", "").Where(Function(ch) ch = "?"c).Select(Function(ch) New rdoParameter).ToArray()
        End Sub

        Public Function OpenResultset(Optional ByVal Type As ResultsetTypeConstants = ResultsetTypeConstants.rdOpenForwardOnly, Optional ByVal LockType As LockTypeConstants = LockTypeConstants.rdConcurReadOnly) As rdoResultset
            Return cn.Open(sql, rdoParameters.Select(Function(p) p.Value).ToArray(), LockType)
        End Function
    End Class

    Public Class rdoParameter
        Public Property Value As Object
    End Class

    Public Class rdoResultset
        Private ReadOnly cn As rdoConnection
        Private ReadOnly sql As String
        Private ReadOnly updatable As Boolean
        Private ReadOnly names As New List(Of String)
        Private ReadOnly types As New List(Of Type)
        Friend ReadOnly Ordinal As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private rows As New List(Of Object())
        Private pos As Integer
        Private buf As Object()
        Private assigned As Boolean()
        Private adding As Boolean
        Public ReadOnly Property rdoColumns As rdoColumns

        ' rs("X") is rs.rdoColumns("X"), the default member of an RDO resultset.
        Default Public ReadOnly Property Item(ByVal name As String) As rdoColumn
            Get
                Return rdoColumns(name)
            End Get
        End Property

        ' All rows are fetched at once; an updatable set opened inside a transaction locks them with FOR UPDATE until it ends.
        Friend Sub New(ByVal conn As rdoConnection, ByVal text As String, ByVal values As Object(), ByVal canUpdate As Boolean)
            cn = conn
            sql = text
            updatable = canUpdate
            rdoColumns = New rdoColumns(Me)
            Using c As OdbcCommand = cn.Command(If(canUpdate AndAlso cn.InTransaction, text & " FOR UPDATE", text), values), r As OdbcDataReader = c.ExecuteReader()
                For i As Integer = 0 To r.FieldCount - 1
                    names.Add(r.GetName(i))
                    types.Add(r.GetFieldType(i))
                    Ordinal(r.GetName(i)) = i
                Next
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    r.GetValues(v)
                    rows.Add(v)
                End While
            End Using
        End Sub

        Public ReadOnly Property EOF As Boolean
            Get
                Return pos >= rows.Count
            End Get
        End Property

        Public Sub MoveFirst()
            pos = -1
            MoveNext()
        End Sub

        ' Deleted rows (Nothing) are skipped; rows added through this set are not part of it.
        Public Sub MoveNext()
            If EOF Then Throw New InvalidOperationException("No current row.")
            buf = Nothing
            Do
                pos += 1
            Loop While pos < rows.Count AndAlso rows(pos) Is Nothing
        End Sub

        Friend Property Value(ByVal i As Integer) As Object
            Get
                Return If(buf IsNot Nothing, buf(i), CurrentRow()(i))
            End Get
            ' Outside Edit/AddNew an assignment is dropped: VB.NET copies ByRef arguments back into .Value (VB6 did not), e.g. GetUsesCmbIdxByDB(rs("X").Value).
            Set(ByVal v As Object)
                If buf Is Nothing Then Return
                buf(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, DBNull.Value, Conversions.ChangeType(v, types(i)))
                assigned(i) = True
            End Set
        End Property

        Private Function CurrentRow() As Object()
            If EOF OrElse rows(pos) Is Nothing Then Throw New InvalidOperationException("No current row.")
            Return rows(pos)
        End Function

        Public Sub Edit()
            cn.Eng.rdoErrors.Run(Sub() Begin(DirectCast(CurrentRow().Clone(), Object()), False))
        End Sub

        Public Sub AddNew()
            cn.Eng.rdoErrors.Run(Sub() Begin(Enumerable.Repeat(Of Object)(DBNull.Value, names.Count).ToArray(), True))
        End Sub

        Private Sub Begin(ByVal values As Object(), ByVal isNew As Boolean)
            If Not updatable Then Throw New InvalidOperationException("The resultset is read-only.")
            buf = values
            assigned = New Boolean(names.Count - 1) {}
            adding = isNew
        End Sub

        ' Writes the new or edited row; an edit is written by the row's old key values, so a key column may change.
        Public Sub Update()
            cn.Eng.rdoErrors.Run(
                Sub()
                    If buf Is Nothing Then Throw New InvalidOperationException("Update without AddNew or Edit.")
                    Dim b As Object() = buf
                    buf = Nothing
                    Dim cols As New List(Of Integer)
                    For i As Integer = 0 To names.Count - 1
                        If assigned(i) Then cols.Add(i)
                    Next
                    If adding Then
                        Execute("insert into " & Q(Table()) & " (" & String.Join(", ", cols.Select(Function(i) Q(names(i)))) & ") values (" & String.Join(", ", cols.Select(Function(i) "?")) & ")", cols.Select(Function(i) b(i)))
                    Else
                        If cols.Count > 0 Then Execute("update " & Q(Table()) & " set " & String.Join(", ", cols.Select(Function(i) Q(names(i)) & " = ?")) & KeyWhere(), cols.Select(Function(i) b(i)).Concat(KeyValues()))
                        rows(pos) = b
                    End If
                End Sub)
        End Sub

        Public Sub Delete()
            cn.Eng.rdoErrors.Run(
                Sub()
                    If Not updatable Then Throw New InvalidOperationException("The resultset is read-only.")
                    CurrentRow()
                    Execute("delete from " & Q(Table()) & KeyWhere(), KeyValues())
                    rows(pos) = Nothing
                    buf = Nothing
                End Sub)
        End Sub

        ''' <summary>
        ''' Does nothing, because Update and Delete already write each change at once. In RDO's
        ''' batch mode, changes wait for this call.
        ''' </summary>
        Public Sub BatchUpdate()
        End Sub

        ' Drops the row begun by AddNew or Edit.
        Public Sub CancelUpdate()
            buf = Nothing
        End Sub

        Public Sub Close()
            rows = New List(Of Object())
            buf = Nothing
        End Sub

        Private Function Table() As String
            Return Regex.Match(sql, "\bfrom\s+`?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
        End Function

        ' The table's primary key, or every column where it has none.
        Private Function Keys() As IEnumerable(Of String)
            Dim k As String() = cn.KeyColumns(Table())
            Return If(k.Length > 0, k, names.ToArray())
        End Function

        Private Function KeyWhere() As String
            Return " where " & String.Join(" and ", Keys().Select(Function(k) Q(k) & " <=> ?"))
        End Function

        Private Function KeyValues() As IEnumerable(Of Object)
            Return Keys().Select(Function(k) CurrentRow()(Ordinal(k))).ToList()
        End Function

        Private Shared Function Q(ByVal name As String) As String
            Return "`" & name & "`"
        End Function

        Private Sub Execute(ByVal text As String, ByVal values As IEnumerable(Of Object))
            Using c As OdbcCommand = cn.Command(text, values)
                c.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    Public Class rdoColumns
        Private ReadOnly rs As rdoResultset

        Friend Sub New(ByVal owner As rdoResultset)
            rs = owner
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As rdoColumn
            Get
                Dim i As Integer
                ' Columns are looked up by name only. RDO's rdoColumns also takes a 0-based
                ' ordinal.
                If Not rs.Ordinal.TryGetValue(name, i) Then Throw New IndexOutOfRangeException("Item not found in this collection: " & name)
                Return New rdoColumn(rs, i)
            End Get
        End Property
    End Class

    ' Follows the resultset's current row, as an RDO column does.
    Public Class rdoColumn
        Private ReadOnly rs As rdoResultset
        Private ReadOnly index As Integer

        Friend Sub New(ByVal owner As rdoResultset, ByVal i As Integer)
            rs = owner
            index = i
        End Sub

        Public Property Value As Object
            Get
                Return rs.Value(index)
            End Get
            Set(ByVal v As Object)
                rs.Value(index) = v
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return Convert.ToString(Value)
        End Function
    End Class

End Namespace
