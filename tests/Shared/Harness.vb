' Test harness shared by both test projects: one thread that owns every form of the program (the
' programs' default form instances are per thread), replies to the modal dialogs the program opens,
' and direct access to the database for the rows a test inserts and checks.
Imports System.Data.Odbc
Imports System.Reflection
Imports System.Threading

Friend Module Ui
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread
    Private Blocked As Boolean
    Private ReadOnly Handled As New HashSet(Of Form)
    Private ReadOnly Answered As New List(Of Form) ' disposed once closed: Mono's finalizer of an undisposed owned dialog fails at exit
    ''' <summary>Replies for the next modal dialogs, in order: a DialogResult closes one, an Action(Of Form) drives it.</summary>
    Friend ReadOnly Replies As New Queue(Of Object)
    ''' <summary>Texts of the message boxes shown so far.</summary>
    Friend ReadOnly Messages As New List(Of String)

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Friend Sub Run(body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(AddressOf Serve) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim err As Exception = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                Try
                    body()
                Catch ex As Exception
                    err = ex
                Finally
                    For Each d In Answered.Where(Function(x) Not x.Visible).ToList()
                        Answered.Remove(d)
                        d.Dispose()
                    Next
                    GC.Collect() ' finalize the forms' discarded fonts now, while no form is being built
                    GC.WaitForPendingFinalizers()
                    done.Set()
                End Try
            End Sub)
        If Blocked OrElse Not done.Wait(TimeSpan.FromSeconds(120)) Then
            Blocked = True ' the thread that owns the forms is stuck: later tests can't run either
            Throw New TimeoutException("The UI thread did not finish within 2 minutes.")
        End If
        If err IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(err).Throw()
    End Sub

    Private Sub Serve()
        Dim t As New System.Windows.Forms.Timer With {.Interval = 40}
        AddHandler t.Tick, AddressOf Answer
        t.Start()
        For Each a In Work.GetConsumingEnumerable()
            a()
        Next
    End Sub

    ''' <summary>Processes pending window messages.</summary>
    Friend Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Calls a control's protected On* method, as Windows raises the event.</summary>
    Friend Sub Raise(c As Control, name As String, e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Pump()
    End Sub

    ''' <summary>The text of the last message box.</summary>
    Friend Function LastMessage() As String
        Return If(Messages.Count = 0, "", Messages(Messages.Count - 1))
    End Function

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim top As Form = Nothing
        Handled.RemoveWhere(Function(f) Not f.Visible) ' a default instance shown again is a new dialog
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible AndAlso Not Handled.Contains(f) Then top = f
        Next
        If top Is Nothing Then Return
        Handled.Add(top)
        If Not Answered.Contains(top) Then Answered.Add(top)
        AddHandler top.VisibleChanged, Sub() Handled.Remove(top) ' closed and shown again between two ticks: a new dialog too
        Dim text = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(top)))
        Dim reply As Object = If(Replies.Count > 0, Replies.Dequeue(), DialogResult.OK)
        If TypeOf reply Is Action(Of Form) Then
            top.BeginInvoke(DirectCast(reply, Action(Of Form)), top) ' after this tick, so a dialog it opens is answered too
        Else
            top.DialogResult = DirectCast(reply, DialogResult)
        End If
    End Sub
End Module

Friend Module Db
    Friend Function Open(Optional dsn As String = "MASINF") As OdbcConnection
        Dim c As New OdbcConnection("DSN=" & dsn & ";UID=mcnuser;PWD=mcnpass")
        c.Open()
        Return c
    End Function

    ''' <summary>Runs a statement with ? placeholders on the given DSN.</summary>
    Friend Function Exec(sql As String, ParamArray values() As Object) As Integer
        Using c = Open(), cmd = Command(c, sql, values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Friend Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c = Open(), cmd = Command(c, sql, values)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Function Command(c As OdbcConnection, sql As String, values() As Object) As OdbcCommand
        Dim cmd As New OdbcCommand(sql, c)
        For Each v In values
            cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
        Next
        Return cmd
    End Function

    ''' <summary>Deletes every row of every table of the three databases.</summary>
    Friend Sub Reset()
        For Each dsn In {"MASINF", "PRCMNG", "PRDINF"}
            Using c = Open(dsn)
                Dim tables As New List(Of String)
                Using cmd As New OdbcCommand("show tables", c), r = cmd.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
                For Each t In tables
                    Using cmd As New OdbcCommand("delete from " & t, c)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
            End Using
        Next
    End Sub
End Module
