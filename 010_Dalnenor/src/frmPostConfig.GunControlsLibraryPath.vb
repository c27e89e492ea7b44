' Sets NewGeneralLibPath to the MasterLibraryFiles\MILL.LIB path under the application directory.
' The path is made relative to the folder of NewSavePostPath when both paths start with the same
' drive letter; otherwise it is absolute. Each call also adds ".\" to the front of NewPostLibPath.
Partial Friend Class frmPostConfig
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

    Public WithEvents chkProbeWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkGunYToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkGunXToolChangePos As System.Windows.Forms.CheckBox
    Public WithEvents chkGunAbsInc As System.Windows.Forms.CheckBox
    Public WithEvents chkGunWorkCoord As System.Windows.Forms.CheckBox
    Public WithEvents chkGunCoolant As System.Windows.Forms.CheckBox
    Public WithEvents txtMaxArcRadius As System.Windows.Forms.TextBox
    Public WithEvents lblMaxArcRadius As System.Windows.Forms.Label
    Public WithEvents chkMaxArcRadius As System.Windows.Forms.CheckBox

#End Region

    Public Sub ConvertLibraryPath()
        Dim i As Integer
        Dim NewSavePath As String
        Dim TempChar As String
        Dim NewLibPath As String
        Dim PathLen As Short
        Dim CheckElement As String
        Dim NewPathSaveChar As String
        Dim LibPathSaveChar As String
        Dim NumSlashs As Short

        ' Only the first character, the drive letter, is compared.
        NewPathSaveChar = Strings.Left(My.Application.Info.DirectoryPath, 1)
        LibPathSaveChar = Strings.Left(NewSavePostPath, 1)
        NewPostLibPath = ".\" & NewPostLibPath

        PathLen = Len(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB")

        ' Dropping three characters removes the drive root, for example
        ' "C:\App\MasterLibraryFiles\MILL.LIB" becomes "App\MasterLibraryFiles\MILL.LIB".
        NewLibPath = Strings.Right(My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB", PathLen - 3)

        If NewPathSaveChar <> LibPathSaveChar Then
            NewGeneralLibPath = My.Application.Info.DirectoryPath & "\MasterLibraryFiles\MILL.LIB"
        Else
            PathLen = Len(NewSavePostPath)
            NumSlashs = 0

            For i = 1 To PathLen
                TempChar = Mid(NewSavePostPath, i, 1)
                If TempChar = "\" Then
                    NumSlashs = NumSlashs + 1
                End If
            Next i

            ' The drive root's backslash needs no climb. For example, "C:\Posts\a.pst" has two
            ' backslashes, so one "..\" is added, giving "..\App\MasterLibraryFiles\MILL.LIB".
            NumSlashs = NumSlashs - 1

            CheckElement = ""

            For i = 1 To NumSlashs
                CheckElement = CheckElement & "..\"
            Next i
            ' A save path directly under the drive root yields no "..\", so the path is anchored
            ' with ".\" instead.
            If CheckElement = "" Then
                CheckElement = ".\" & NewLibPath
            Else
                CheckElement = CheckElement & NewLibPath
            End If

            NewGeneralLibPath = CheckElement

        End If

    End Sub

End Class
