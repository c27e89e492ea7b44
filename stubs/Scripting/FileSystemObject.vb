' Stand-in for the Windows script runtime's FileSystemObject (ProgId Scripting.FileSystemObject),
' which 009 Module1, 009 frmCompile and 005 frmCompiler make with CreateObject. Only the members
' they call: FileExists, and CopyFile for the .kin copy into the compiled-post folder.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    Public Function FileExists(ByVal fileSpec As String) As Boolean
        Return File.Exists(fileSpec)
    End Function

    ''' <summary>A destination ending in "\" is a folder: the copy keeps the source's name there.</summary>
    Public Sub CopyFile(ByVal source As String, ByVal destination As String, ByVal overWriteFiles As Boolean)
        If destination.EndsWith("\") Then destination &= source.Substring(source.LastIndexOfAny({"\"c, "/"c}) + 1)
        File.Copy(source, destination, overWriteFiles)
    End Sub
End Class
