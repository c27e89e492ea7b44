Imports System.IO
Imports System.Xml.Linq

''' <summary>
''' The texts of one form from the translation store, Translations.xml beside the library. Exists
''' is True only when the store holds the form; a name the form lacks translates to itself.
''' </summary>
Public Class InterfaceTranslator
    Private ReadOnly texts As New Dictionary(Of String, String)
    Public ReadOnly Exists As Boolean

    Public Sub New(ByVal api As MaterialLibraryCOM.APIUtils, ByVal formName As String)
        Dim store As String = Path.Combine(Path.GetDirectoryName(GetType(InterfaceTranslator).Assembly.Location), "Translations.xml")
        If Not File.Exists(store) Then Exit Sub
        For Each form As XElement In XDocument.Load(store).Root.Elements("Form")
            If form.Attribute("Name").Value = formName Then
                Exists = True
                For Each text As XElement In form.Elements("Text")
                    texts(text.Attribute("Name").Value) = text.Value
                Next
            End If
        Next
    End Sub

    Public Function TranslateSingleValue(ByVal name As String) As String
        If texts.ContainsKey(name) Then Return texts(name)
        Return name
    End Function
End Class
