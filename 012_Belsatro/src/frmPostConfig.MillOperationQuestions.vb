' Turns the checkbox choices for one milling operation into a block of tagged text lines and shows
' that block in a text box. The operation is picked by comparing MillOperQuestions against fixed
' keys. The four 2D operations (Pocket, Lace, Misc, Profile) write to txtMillCode, and the seven
' 3D operations write to txtMill3DCode. Each block is an :OPERID= header, then one :OPERLIST= line
' for each checked option in a fixed order, then an :OPEREND terminator, with every line ending in
' vbCrLf. Both boxes are cleared first, so after a call at most one box holds a block.
Option Strict Off
Option Explicit On
Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form
    Dim Misc As String
    Dim Lace As String
    Dim Pocket As String
    Dim Multiaxis As String
    Dim Freeform As String

#Region "Mill Operation Probes Questions"
    ''' <summary>
    ''' Rebuilds the output from scratch on every call, so calling it again after the selection or a
    ''' checkbox changes replaces the old block instead of adding to it. If MillOperQuestions
    ''' matches none of the eleven keys, both boxes stay empty. The If blocks are independent rather
    ''' than ElseIf, but the keys are distinct, so at most one block runs.
    ''' </summary>
    Sub MillOperationQuestions()
        ' Both boxes are cleared, not only the one about to be written. Otherwise a 2D block from
        ' an earlier selection would stay in txtMillCode after switching to a 3D operation, and
        ' the reverse.
        txtMillCode.Text = ""
        txtMill3DCode.Text = ""

        'Pockcut.. etc
        If MillOperQuestions = "Pocket" Then
            ' Plain assignment, not concatenation, starts the block. Example: with only Coolant
            ' and X tool position checked, the result is four lines: ":OPERID=MILL_POCKET",
            ' ":OPERLIST=coolant", ":OPERLIST=x tool change position", ":OPEREND".
            txtMillCode.Text = ":OPERID=MILL_POCKET" & vbCrLf
            ' Each option line is appended by reassigning the whole Text property. The order of
            ' these Ifs fixes the order of the OPERLIST lines, and all operations share the same
            ' six-option order.
            If chkPocketAbsInc.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkPocketWorkCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkPocketSubCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkPocketCoolant.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkPocketXToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkPocketYToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            ' The terminator is appended even when no option is checked, so the shortest block is
            ' the header followed by :OPEREND.
            txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
        End If

        'Lace
        If MillOperQuestions = "Lace" Then
            ' Lace follows the same pattern as Pocket; only the header and the checkbox set
            ' differ.
            txtMillCode.Text = ":OPERID=MILL_LACE" & vbCrLf
            If chkLaceAbsInc.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkLaceWorkCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkLaceSubCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkLaceCoolant.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkLaceXToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkLaceYToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
        End If

        'Misc
        If MillOperQuestions = "Misc" Then
            ' The Misc key uses the chkMillMisc* checkboxes and writes the MILL_MISC header.
            txtMillCode.Text = ":OPERID=MILL_MISC" & vbCrLf
            If chkMillMiscAbsInc.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkMillMiscWorkCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkMillMiscSubCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkMillMiscCoolant.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkMillMiscXToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkMillMiscYToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
        End If

        'Profiling
        If MillOperQuestions = "Profile" Then
            ' The selector key is "Profile" but the header written is MILL_PROFILING, so the
            ' header text cannot be derived from the key.
            txtMillCode.Text = ":OPERID=MILL_PROFILING" & vbCrLf
            ' Profile is the only operation with the two extra options, machine compensation and
            ' display tool offset. They are emitted before the six shared options, so a fully
            ' checked Profile block has ten lines.
            If chkMillProfileMachineComp.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=machine compensation" & vbCrLf
            If chkMillProfileToolDisplay.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=display tool offset" & vbCrLf
            If chkMillProfileAbsInc.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkMillProfileWorkCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkMillProfileSubCoord.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkMillProfileCoolant.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkMillProfileXToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkMillProfileYToolPos.Checked Then txtMillCode.Text = txtMillCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMillCode.Text = txtMillCode.Text & ":OPEREND" & vbCrLf
        End If

        '3D operations routine 
        'Slice clicut
        If MillOperQuestions = "Slicecut" Then
            ' From here on, each operation writes to txtMill3DCode instead of txtMillCode. The 2D
            ' box stays empty because it was cleared at the start.
            txtMill3DCode.Text = ":OPERID=MILL_SLICE_CUT" & vbCrLf
            ' The Slicecut options come from the chkSlice* checkboxes, not from the 2D operation
            ' checkboxes.
            If chkSliceAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkSliceWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkSliceSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkSliceCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkSliceXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkSliceYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

        'MultiAxis cut
        If MillOperQuestions = "Multiaxis" Then
            ' The selector key "Multiaxis" maps to the header MILL_UV_CUT, so the header name
            ' differs from the key.
            txtMill3DCode.Text = ":OPERID=MILL_UV_CUT" & vbCrLf
            If chkMultiaxisAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkMultiaxisWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkMultiaxisSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkMultiaxisCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkMultiaxisXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkMultiaxisYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            ' The terminator is written for every 3D block the same way as for the 2D blocks.
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf

        End If

        'Curve Cut
        If MillOperQuestions = "Curvecut" Then
            ' "Curvecut" emits MILL_CURVE_CUT and reads the chkCurve* checkboxes.
            txtMill3DCode.Text = ":OPERID=MILL_CURVE_CUT" & vbCrLf
            If chkCurveAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkCurveWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkCurveSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkCurveCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkCurveXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkCurveYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

        'Freeform cut
        If MillOperQuestions = "Freeform" Then
            ' "Freeform" emits MILL_FREEFORM_CUT and reads the chkFree* checkboxes.
            txtMill3DCode.Text = ":OPERID=MILL_FREEFORM_CUT" & vbCrLf
            If chkFreeAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkFreeWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkFreeSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkFreeCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkFreeXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkFreeYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

        'Rough cut
        If MillOperQuestions = "Roughcut" Then
            ' "Roughcut" reads the chkMillRough* checkboxes, and the header is MILL_ROUGH_CUT.
            txtMill3DCode.Text = ":OPERID=MILL_ROUGH_CUT" & vbCrLf
            If chkMillRoughAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkMillRoughWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkMillRoughSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkMillRoughCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkMillRoughXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkMillRoughYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

        'Topocut cut
        If MillOperQuestions = "Topocut" Then
            ' "Topocut" emits MILL_TOPO_CUT, with the same six-option order as the other 3D
            ' operations.
            txtMill3DCode.Text = ":OPERID=MILL_TOPO_CUT" & vbCrLf
            If chkTopoAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkTopoWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkTopoSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkTopoCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkTopoXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkTopoYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

        'Pencilcut
        If MillOperQuestions = "Pencilcut" Then
            ' "Pencilcut" is the last key checked. A fully checked block has eight lines: the
            ' header, six OPERLIST lines and :OPEREND.
            txtMill3DCode.Text = ":OPERID=MILL_PENCIL_CUT" & vbCrLf
            If chkPencilAbsInc.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=abs inc" & vbCrLf
            If chkPencilWorkCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=work coord" & vbCrLf
            If chkPencilSubCoord.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=sub work coord" & vbCrLf
            If chkPencilCoolant.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=coolant" & vbCrLf
            If chkPencilXToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=x tool change position" & vbCrLf
            If chkPencilYToolPos.Checked Then txtMill3DCode.Text = txtMill3DCode.Text & ":OPERLIST=y tool change position" & vbCrLf
            txtMill3DCode.Text = txtMill3DCode.Text & ":OPEREND" & vbCrLf
        End If

    End Sub
#End Region
End Class
