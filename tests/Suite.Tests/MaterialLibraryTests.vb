Imports System.IO
Imports Material_Library

''' <summary>
''' The axial depth-of-cut dialog as a calling program opens it, saving through its own Save into
''' the store beside the library.
''' </summary>
Public Class MaterialLibraryTests
    Implements IDisposable

    ''' <summary>
    ''' Deleted before and after each test, so every test starts with an empty store and the first
    ''' saved row gets ID 1.
    ''' </summary>
    Private ReadOnly store As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "MaterialLibrary.xml")

    Public Sub New()
        File.Delete(store)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(store)
    End Sub

    ''' <summary>Opens the dialog, sets both boxes, presses Save; returns the store's rows.</summary>
    Private Function Save(dialog As frmFeedsSpeedsAxialEdit, buried As Decimal, feed As Decimal) As List(Of String)
        ' Showing the form first lets it load its values; the boxes are set after that, so these
        ' values win.
        dialog.Show()
        CType(dialog.Controls.Find("nudAxialPercentBuried", True)(0), NumericUpDown).Value = buried
        CType(dialog.Controls.Find("nudFeedRatePercent", True)(0), NumericUpDown).Value = feed
        CType(dialog.Controls.Find("btnSave", True)(0), Button).PerformClick()
        Return Rows()
    End Function

    ''' <summary>
    ''' Reads IDs 1 to 9 and joins each row's fields with spaces: ID 1, the four IDs passed to the
    ''' dialog (5 6 7 8), buried 40 and feed 80 give "1 5 6 7 8 40 80".
    ''' </summary>
    Private Function Rows() As List(Of String)
        Dim all As New List(Of String)
        For id = 1 To 9
            For Each row As DataRow In MaterialFeedSpeedService.GetAxialDOC(id).Tables(0).Rows
                all.Add(String.Join(" ", row.ItemArray))
            Next
        Next
        Return all
    End Function

    <Fact>
    Public Sub AddsARowAndTheDefaultRowForAFirstEntry()
        ' A first entry with the default box left on adds the typed row plus a default row of 150
        ' buried and 100 feed for the same IDs.
        Assert.Equal({"1 5 6 7 8 40 80", "2 5 6 7 8 150 100"}, Save(New frmFeedsSpeedsAxialEdit(0, 5, 6, 7, 8, True), 40, 80))
    End Sub

    <Fact>
    Public Sub AddsOneRowWhenNotAFirstEntryOrTheBoxIsCleared()
        Assert.Equal({"1 5 6 7 8 40 80"}, Save(New frmFeedsSpeedsAxialEdit(0, 5, 6, 7, 8, False), 40, 80))
        ' This dialog is also a first entry, but clearing cbAddDefault stops the default row, so
        ' only row 2 is added.
        Dim first As New frmFeedsSpeedsAxialEdit(0, 5, 6, 7, 9, True)
        CType(first.Controls.Find("cbAddDefault", True)(0), CheckBox).Checked = False
        Assert.Equal({"1 5 6 7 8 40 80", "2 5 6 7 9 30 60"}, Save(first, 30, 60))
    End Sub

    <Fact>
    Public Sub EditsTheRowItWasOpenedWith()
        Save(New frmFeedsSpeedsAxialEdit(0, 5, 6, 7, 8, True), 40, 80)
        ' Opened with ID 2, the dialog loads that stored row, so the buried box shows the default
        ' row's 150 before the edit.
        Dim edit As New frmFeedsSpeedsAxialEdit(2, 5, 6, 7, 8)
        edit.Show()
        Assert.Equal(150D, CType(edit.Controls.Find("nudAxialPercentBuried", True)(0), NumericUpDown).Value)
        Assert.Equal({"1 5 6 7 8 40 80", "2 5 6 7 8 120 90"}, Save(edit, 120, 90))
        ' Opened without the material, tool and duty, the row keeps its IDs and takes the values.
        Assert.Equal({"1 5 6 7 8 45 80", "2 5 6 7 8 120 90"}, Save(New frmFeedsSpeedsAxialEdit(1), 45, 80))
    End Sub

    <Fact>
    Public Sub RefusesAZeroAndKeepsTheDialogOpen()
        Dim dialog As New frmFeedsSpeedsAxialEdit(0, 5, 6, 7, 8, True)
        ' The watcher answers the refusal message with OK, and Last holds the text that was shown.
        Using w As New DialogWatcher("OK")
            ' A feed of 0 is refused, so nothing is written and the store has no rows.
            Assert.Empty(Save(dialog, 40, 0))
            Assert.Equal("MaterialLibrary: You cannot define a ''0'' for these values", w.Last)
        End Using
        ' The refused save leaves the dialog shown for another try.
        Assert.True(dialog.Visible)
    End Sub
End Class
