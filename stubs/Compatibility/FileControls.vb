' Stand-in for the VB6 file system controls of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility.VB6.DriveListBox, DirListBox, FileListBox): lists of the
' real drives, folders and files.
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>The drives; Drive picks the drive by its first character, as VB6 did.</summary>
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            ' The items here are the drive roots as Directory.GetLogicalDrives returns them, such
            ' as C:\, not the lowercase letter and volume label shown by the library's
            ' DriveListBox, so Drive also returns a root path.
            Items.AddRange(Directory.GetLogicalDrives())
            Drive = Directory.GetCurrentDirectory()
        End Sub

        Public Property Drive As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(ByVal Value As String)
                For i As Integer = 0 To Items.Count - 1
                    If String.Compare(Strings.Left(CStr(Items(i)), 1), Strings.Left(Value, 1), True) = 0 Then
                        SelectedIndex = i
                        Exit For
                    End If
                Next
            End Set
        End Property
    End Class

    ''' <summary>The folders above Path, Path itself (selected) and the folders in it; a double
    ''' click opens a folder. Setting Path to another folder raises Change.</summary>
    Public Class DirListBox
        Inherits ListBox

        Public Event Change As EventHandler
        Private ReadOnly Folders As New List(Of String)
        Private CurrentPath As String

        Public Sub New()
            Path = Directory.GetCurrentDirectory()
        End Sub

        Public Property Path As String
            Get
                Return CurrentPath
            End Get
            Set(ByVal Value As String)
                Dim NewPath As String = FolderPath(Value)
                If NewPath = CurrentPath Then Exit Property
                CurrentPath = NewPath
                Fill()
                RaiseEvent Change(Me, EventArgs.Empty)
            End Set
        End Property

        Private Sub Fill()
            Dim Chain As New List(Of String)
            Dim p As String = CurrentPath
            Do While Not String.IsNullOrEmpty(p)
                Chain.Insert(0, p)
                p = IO.Path.GetDirectoryName(p)
            Loop
            Dim Subfolders As New List(Of String)
            For Each d As String In Directory.GetDirectories(CurrentPath)
                If (File.GetAttributes(d) And FileAttributes.Hidden) = 0 Then Subfolders.Add(d)
            Next
            Subfolders.Sort(StringComparer.OrdinalIgnoreCase)
            BeginUpdate()
            Items.Clear()
            Folders.Clear()
            For i As Integer = 0 To Chain.Count - 1
                Add(Chain(i), i)
            Next
            For Each d As String In Subfolders
                Add(d, Chain.Count)
            Next
            EndUpdate()
            SelectedIndex = Chain.Count - 1
        End Sub

        ''' <summary>The folder as the file system spells it: the programs write Windows paths
        ''' (backslashes, any case), which name the folder on Windows whatever their case.</summary>
        Friend Shared Function FolderPath(ByVal Value As String) As String
            ' An empty path is the current folder, as VB6's list boxes take it.
            If String.IsNullOrEmpty(Value) Then Value = CurDir()
            Dim Sep As Char = IO.Path.DirectorySeparatorChar
            Dim Parts As String() = Value.Replace("\"c, Sep).Split(Sep)
            Dim Result As String = Parts(0) & Sep
            For i As Integer = 1 To Parts.Length - 1
                If Parts(i) = "" Then Continue For
                Dim Found As String = IO.Path.Combine(Result, Parts(i))
                If Not Directory.Exists(Found) AndAlso Directory.Exists(Result) Then
                    For Each d As String In Directory.GetDirectories(Result)
                        If String.Compare(IO.Path.GetFileName(d), Parts(i), True) = 0 Then Found = d
                    Next
                End If
                Result = Found
            Next
            If Not Directory.Exists(Result) Then Throw New DirectoryNotFoundException("Path not found: " & Value)
            Return Result
        End Function

        Private Sub Add(ByVal Folder As String, ByVal Depth As Integer)
            Dim Name As String = IO.Path.GetFileName(Folder)
            If Name = "" Then Name = Folder
            Folders.Add(Folder)
            Items.Add(New String(" "c, 2 * Depth) & Name)
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If SelectedIndex >= 0 Then Path = Folders(SelectedIndex)
        End Sub
    End Class

    ''' <summary>The files in Path that match Pattern (patterns parted by ";"), without hidden
    ''' files. Refresh reads the folder again.</summary>
    Public Class FileListBox
        Inherits ListBox

        Private CurrentPath As String = Directory.GetCurrentDirectory()
        Private CurrentPattern As String = "*.*"

        Public Property Path As String
            Get
                Return CurrentPath
            End Get
            Set(ByVal Value As String)
                ' Setting Path or Pattern here only refills the list, whereas the library's
                ' FileListBox also raises PathChange and PatternChange events, which this stub
                ' does not declare.
                CurrentPath = DirListBox.FolderPath(Value)
                Fill()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return CurrentPattern
            End Get
            Set(ByVal Value As String)
                CurrentPattern = Value
                Fill()
            End Set
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedIndex < 0, "", CStr(SelectedItem))
            End Get
        End Property

        Public Overrides Sub Refresh()
            Fill()
            MyBase.Refresh()
        End Sub

        Private Sub Fill()
            Dim Names As New List(Of String)
            For Each f As String In Directory.GetFiles(CurrentPath)
                If (File.GetAttributes(f) And FileAttributes.Hidden) <> 0 Then Continue For
                Dim Name As String = IO.Path.GetFileName(f)
                For Each p As String In CurrentPattern.Split(";"c)
                    p = Trim(p)
                    If p = "*.*" Then p = "*"
                    If LCase(Name) Like LCase(p) Then
                        Names.Add(Name)
                        Exit For
                    End If
                Next
            Next
            Names.Sort(StringComparer.OrdinalIgnoreCase)
            BeginUpdate()
            Items.Clear()
            Items.AddRange(Names.ToArray())
            EndUpdate()
        End Sub
    End Class

End Namespace
