' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility), which this
' machine cannot have: the drive, folder and file lists, over this machine's file system.

''' <summary>The folders under Path, with ".." for the one above; a double-click opens one.</summary>
Public Class DirListBox
    Inherits ListBox
    Public Event Change As EventHandler
    Private CurrentPath As String = IO.Directory.GetCurrentDirectory()

    Public Sub New()
        ListFolders()
    End Sub

    Public Property Path() As String
        Get
            Return CurrentPath
        End Get
        Set(ByVal Value As String)
            Value = IO.Path.GetFullPath(Value)
            If Value = CurrentPath Then Return
            CurrentPath = Value
            ListFolders()
            RaiseEvent Change(Me, EventArgs.Empty)
        End Set
    End Property

    Private Sub ListFolders()
        Items.Clear()
        If IO.Directory.GetParent(CurrentPath) IsNot Nothing Then Items.Add("..")
        Dim Folders As String() = IO.Directory.GetDirectories(CurrentPath)
        Array.Sort(Folders, StringComparer.OrdinalIgnoreCase)
        For Each Folder As String In Folders
            Items.Add(IO.Path.GetFileName(Folder))
        Next
    End Sub

    Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
        MyBase.OnDoubleClick(e)
        If SelectedItem IsNot Nothing Then Path = IO.Path.Combine(CurrentPath, CStr(SelectedItem))
    End Sub
End Class

''' <summary>The files in Path whose names match Pattern, case aside as on Windows.</summary>
Public Class FileListBox
    Inherits ListBox
    Private CurrentPath As String = IO.Directory.GetCurrentDirectory()
    Private CurrentPattern As String = "*.*"

    Public Property Path() As String
        Get
            Return CurrentPath
        End Get
        Set(ByVal Value As String)
            CurrentPath = Value
            ListFiles()
        End Set
    End Property

    Public Property Pattern() As String
        Get
            Return CurrentPattern
        End Get
        Set(ByVal Value As String)
            CurrentPattern = Value
            ListFiles()
        End Set
    End Property

    Public ReadOnly Property FileName() As String
        Get
            Return If(SelectedItem Is Nothing, "", CStr(SelectedItem))
        End Get
    End Property

    Private Sub ListFiles()
        Items.Clear()
        Dim Files As String() = IO.Directory.GetFiles(CurrentPath)
        Array.Sort(Files, StringComparer.OrdinalIgnoreCase)
        For Each File As String In Files
            Dim Name As String = IO.Path.GetFileName(File)
            ' Pattern is matched whole with Like, so a list such as *.txt;*.mem matches nothing
            ' here, whereas the library's FileListBox accepts several patterns split by
            ' semicolons.
            If UCase(Name) Like UCase(CurrentPattern) Then Items.Add(Name)
        Next
    End Sub
End Class

''' <summary>The machine's drives: here the roots of its file systems.</summary>
Public Class DriveListBox
    Inherits ComboBox

    Public Sub New()
        DropDownStyle = ComboBoxStyle.DropDownList
        Dim Here As String = IO.Directory.GetCurrentDirectory()
        For Each Root As String In IO.Directory.GetLogicalDrives()
            Items.Add(Root)
            If Here.StartsWith(Root) AndAlso (SelectedItem Is Nothing OrElse Root.Length > CStr(SelectedItem).Length) Then SelectedItem = Root
        Next
    End Sub

    Public ReadOnly Property Drive() As String
        Get
            ' Gives the root as listed, such as C:\, whereas the library's DriveListBox gives the
            ' drive letter with its volume label.
            Return CStr(SelectedItem)
        End Get
    End Property
End Class
