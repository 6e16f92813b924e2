' Stands in for FileListBox, DirListBox and DriveListBox of Microsoft.VisualBasic.Compatibility.VB6 (VB6 file-system controls).
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Friend Module PathText
        ' Full path with the platform's separator and no trailing one (except at a root).
        Function Full(ByVal p As String) As String
            If p Like "[A-Za-z]:*" Then p = "\" & p.Substring(2).TrimStart("\"c, "/"c) ' a drive ("C:") is this file system's root
            p = IO.Path.GetFullPath(p.Replace("\"c, IO.Path.DirectorySeparatorChar))
            Return If(p.Length > IO.Path.GetPathRoot(p).Length, p.TrimEnd(IO.Path.DirectorySeparatorChar), p)
        End Function
    End Module

    ' Lists the bare names of the files in Path that match one of the ";"-separated Pattern
    ' masks, ignoring case; a new Path raises PathChange.
    Public Class FileListBox
        Inherits ListBox
        Private pathValue As String = Full(IO.Directory.GetCurrentDirectory())
        Private patternValue As String = "*.*"
        Public Event PathChange As EventHandler

        Public Property Path As String
            Get
                Return pathValue
            End Get
            Set(ByVal v As String)
                v = Full(v)
                Fill(v)
                If v = pathValue Then Return
                pathValue = v
                RaiseEvent PathChange(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return patternValue
            End Get
            Set(ByVal v As String)
                patternValue = v
                Fill(pathValue)
            End Set
        End Property

        Private Sub Fill(ByVal dir As String)
            Dim masks = patternValue.ToLowerInvariant().Split(";"c).Select(Function(m) If(m.Trim() = "*.*", "*", m.Trim()))
            Dim names = IO.Directory.GetFiles(dir).Select(Function(f) IO.Path.GetFileName(f)).
                Where(Function(n) masks.Any(Function(m) n.ToLowerInvariant() Like m)).ToArray()
            Array.Sort(names, StringComparer.OrdinalIgnoreCase)
            Items.Clear()
            Items.AddRange(names)
        End Sub
    End Class

    ' Lists the subfolders of Path; a new Path raises Change.
    Public Class DirListBox
        Inherits ListBox
        Private pathValue As String
        Public Event Change As EventHandler

        Public Sub New()
            Path = IO.Directory.GetCurrentDirectory()
        End Sub

        Public Property Path As String
            Get
                Return pathValue
            End Get
            Set(ByVal v As String)
                v = Full(v)
                Dim dirs = IO.Directory.GetDirectories(v)
                Array.Sort(dirs, StringComparer.OrdinalIgnoreCase)
                Items.Clear()
                Items.AddRange(dirs)
                If v = pathValue Then Return
                pathValue = v
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ' Lists the file-system roots; Drive is the selected root, and setting it to any path
    ' selects that path's root.
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Items.AddRange(IO.Directory.GetLogicalDrives().Select(Function(d) IO.Path.GetPathRoot(d)).Distinct().ToArray())
            Drive = IO.Directory.GetCurrentDirectory()
        End Sub

        Public Property Drive As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(ByVal v As String)
                Dim root = IO.Path.GetPathRoot(Full(v))
                Dim i = FindStringExact(root)
                SelectedIndex = If(i < 0, Items.Add(root), i)
            End Set
        End Property
    End Class

End Namespace
