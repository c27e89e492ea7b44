''' <summary>
''' Opens the axial depth-of-cut dialog as a calling program would: first for a new, first entry of
''' material 1, tool 1, machine duty 1, operation 9 (with the default row offered), then for editing
''' the row that save made.
''' </summary>
Module AxialEditExample
    Sub Main()
        Application.EnableVisualStyles()
        Using addNew As New Material_Library.frmFeedsSpeedsAxialEdit(0, 1, 1, 1, 9, True)
            addNew.ShowDialog()
        End Using
        Using edit As New Material_Library.frmFeedsSpeedsAxialEdit(1, 1, 1, 1, 9)
            edit.ShowDialog()
        End Using
    End Sub
End Module
