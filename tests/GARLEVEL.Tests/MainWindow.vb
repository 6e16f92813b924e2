' GARLEVEL's main window, started once as the program starts it (closing it ends the process, as the
' program does), and the steps the tests share: fresh rows, the tree rebuilt, a node clicked.


Friend Module MainWindow
    Private Started As Boolean

    ''' <summary>The main window, loaded on first use.</summary>
    Friend Function Main() As MDIForm1
        Dim f = Global.GARLEVEL.My.MyProject.Forms.MDIForm1
        If Not Started Then
            Started = True
            WithLanguage("Japanese", AddressOf f.Show) ' as a Japanese-language installation starts: Load keeps the PDL add item
            Ui.Pump()
        End If
        Return f
    End Function

    ''' <summary>Runs body with registry Language set to lang in the file the program reads, then puts the file back.</summary>
    Friend Sub WithLanguage(lang As String, body As Action)
        Dim reg = Environment.GetEnvironmentVariable("WINREG_FILE"), saved = IO.File.ReadAllText(reg)
        IO.File.WriteAllText(reg, Text.RegularExpressions.Regex.Replace(saved, "Language=.*", "Language=" & lang))
        Try
            body()
        Finally
            IO.File.WriteAllText(reg, saved)
        End Try
    End Sub

    ''' <summary>Back to display mode on an empty database, then the given machines (name, kind, NC type; 0 = no TB_NCPRM row) and the tree rebuilt.</summary>
    Friend Function Fresh(ParamArray machines() As Object) As MDIForm1
        Dim f = Main()
        If EditMode <> 100 Then
            Ui.Replies.Enqueue(DialogResult.Yes)
            f.CancelBtn.PerformClick()
        End If
        Ui.Replies.Clear()
        Ui.Messages.Clear()
        Db.Reset()
        For i = 0 To machines.Length - 1 Step 3
            Db.Exec("insert into TB_MACMT (MACmcnk, MACmctx) values (?, ?)", machines(i), machines(i + 1))
            If CInt(machines(i + 2)) <> 0 Then Db.Exec("insert into TB_NCPRM (NCPmcnk, NCPnctx) values (?, ?)", machines(i), machines(i + 2))
        Next
        f.TreeView_window.SelectedNode = Nothing
        f.B_Redisplay.PerformClick()
        Ui.Pump()
        Return f
    End Function

    ''' <summary>The node of the machine, or of its page with the given caption id (RESDEFINE's ID_ITEM_*).</summary>
    Friend Function Node(machine As String, Optional pageId As Integer = 0) As TreeNode
        Dim top = Main().TreeView_window.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = machine)
        If pageId = 0 Then Return top
        Dim caption = MyLoadResString(hLib, pageId)
        Return Flatten(top).First(Function(n) n.Name.StartsWith(">") AndAlso n.Text = caption)
    End Function

    Private Iterator Function Flatten(n As TreeNode) As IEnumerable(Of TreeNode)
        Yield n
        For Each c As TreeNode In n.Nodes
            For Each d In Flatten(c)
                Yield d
            Next
        Next
    End Function

    ''' <summary>Clicks a node with the mouse, as the user selects a machine or a page.</summary>
    Friend Function Click(machine As String, Optional pageId As Integer = 0) As TreeNode
        Dim n = Node(machine, pageId)
        ' A node in a collapsed folder: the user first opens each folder with a click on its plus sign (which the program skips).
        Dim path As New Stack(Of TreeNode)
        Dim a = n.Parent
        While a IsNot Nothing
            path.Push(a)
            a = a.Parent
        End While
        For Each a In path
            If Not a.IsExpanded Then MouseToggle(a) : MouseClick(a)
        Next
        MouseClick(n)
        Return n
    End Function

    ''' <summary>Opens or closes a node as a click on its plus or minus sign does: with the left button down (Mono's X11 driver holds it in MouseState).</summary>
    Friend Sub MouseToggle(n As TreeNode)
        Dim state = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("MouseState", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        state.SetValue(Nothing, MouseButtons.Left)
        n.Toggle()
        state.SetValue(Nothing, MouseButtons.None)
    End Sub

    Private Sub MouseClick(n As TreeNode)
        Raise(Main().TreeView_window, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(n, MouseButtons.Left, 1, 0, 0))
    End Sub

    ''' <summary>The program's form instances (default instances are per thread: call on the UI thread).</summary>
    Friend Function Pages() As Global.GARLEVEL.My.MyProject.MyForms
        Return Global.GARLEVEL.My.MyProject.Forms
    End Function

    ''' <summary>Types text into a box as the user does: the key goes through the box's KeyPress handler, then the text is set.</summary>
    Friend Sub Type(box As Control, text As String)
        Dim e As New KeyPressEventArgs(text(0))
        Raise(box, "OnKeyPress", e)
        If Not e.Handled Then box.Text = text
    End Sub

    Friend Function Value(sql As String) As Decimal
        Return CDec(Db.Scalar(sql))
    End Function
End Module
