Imports System.IO

''' <summary>
''' The axial depth-of-cut rows of the material library. They are kept in MaterialLibrary.xml beside
''' the library, read and written through a DataSet whose schema, AxialDOC.xsd, ships beside it;
''' the file is made on the first save.
''' </summary>
Public Class MaterialFeedSpeedService
    Private Shared ReadOnly Folder As String = Path.GetDirectoryName(GetType(MaterialFeedSpeedService).Assembly.Location)
    Private Shared ReadOnly DataFile As String = Path.Combine(Folder, "MaterialLibrary.xml")

    Private Shared Function Open() As DataSet
        Dim store As New DataSet()
        store.ReadXmlSchema(Path.Combine(Folder, "AxialDOC.xsd"))
        If File.Exists(DataFile) Then store.ReadXml(DataFile, XmlReadMode.IgnoreSchema)
        Return store
    End Function

    Private Shared Sub Save(ByVal store As DataSet)
        store.WriteXml(DataFile)
    End Sub

    ''' <summary>A DataSet whose first table holds the row of that ID, if there is one.</summary>
    Public Shared Function GetAxialDOC(ByVal axialMeasureID As Long) As DataSet
        Dim store As DataSet = Open()
        For Each row As DataRow In store.Tables("AxialDOC").Rows.Cast(Of DataRow)().ToList()
            If CLng(row("AxialMeasureID")) <> axialMeasureID Then row.Delete()
        Next
        store.AcceptChanges()
        Return store
    End Function

    Public Shared Sub AddAxialDOC(ByVal materialID As Long, ByVal toolNameID As Long, ByVal machineDutyID As Long, ByVal opID As Long, ByVal axialPercentBuried As Double, ByVal feedRatePercent As Double)
        Dim store As DataSet = Open()
        Dim table As DataTable = store.Tables("AxialDOC")
        table.Columns("AxialMeasureID").AutoIncrementSeed = If(table.Rows.Count = 0, 1, CLng(table.Compute("MAX(AxialMeasureID)", "")) + 1)
        table.Rows.Add(Nothing, materialID, toolNameID, machineDutyID, opID, axialPercentBuried, feedRatePercent)
        Save(store)
    End Sub

    Public Shared Sub UpdateAxialDOC(ByVal axialMeasureID As Long, ByVal materialID As Long, ByVal toolNameID As Long, ByVal machineDutyID As Long, ByVal opID As Long, ByVal axialPercentBuried As Double, ByVal feedRatePercent As Double)
        Dim store As DataSet = Open()
        Dim row As DataRow = store.Tables("AxialDOC").Rows.Find(axialMeasureID)
        row.ItemArray = New Object() {axialMeasureID, materialID, toolNameID, machineDutyID, opID, axialPercentBuried, feedRatePercent}
        Save(store)
    End Sub

    Public Shared Sub UpdateAxialDOC(ByVal axialMeasureID As Long, ByVal axialPercentBuried As Double, ByVal feedRatePercent As Double)
        Dim store As DataSet = Open()
        Dim row As DataRow = store.Tables("AxialDOC").Rows.Find(axialMeasureID)
        row("AxialPercentBuried") = axialPercentBuried
        row("FeedRatePercent") = feedRatePercent
        Save(store)
    End Sub
End Class
