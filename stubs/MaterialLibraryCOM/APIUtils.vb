' Stand-in for the maker's material-library component (MaterialLibraryCOM.APIUtils). The dialog
' only creates it and hands it to its InterfaceTranslator, so it holds no more than its settings.
Public Class APIUtils
    Public ReadOnly DatabasePath As String
    Public ReadOnly ShowErrors As Boolean

    Public Sub New(ByVal databasePath As String, ByVal showErrors As Boolean)
        Me.DatabasePath = databasePath
        Me.ShowErrors = showErrors
    End Sub
End Class
