' Edits five-axis machine settings that live in shared variables outside this form, such as
' AxisType, CoordType, the three direction arrays, the base point, the rotary limits and
' MachineSimulator. Each time the form becomes visible, it fills its controls either with fixed
' defaults or with the stored values when KinFile is 1. It also fills the simulator list from
' machsim.ini in the application folder. OK writes the controls back into the shared variables and
' hides the form, and Cancel only hides it. The form is hidden rather than closed, so the same
' instance and its controls persist between showings.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmCAMWorksMultiAxis
	Inherits System.Windows.Forms.Form

	Protected WithEvents _optFiveAxisType_6 As System.Windows.Forms.RadioButton
	Protected WithEvents _optFiveAxisType_5 As System.Windows.Forms.RadioButton
	
    ''' <summary>
    ''' Nothing is copied back, so the shared variables keep their earlier values, and the next
    ''' showing refills the controls from them or from the defaults.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
        Call Me.Hide()
    End Sub
    
	''' <summary>
	''' Each stored string starts with the value that the show handler later reads back by position.
	''' For example, a Z spindle box holding "1.000000" is stored as "1.000000 * Spindle Direction
	''' Z", and Left(…, 8) recovers "1.000000" on the next showing.
	''' </summary>
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
		' Buttons 1 to 6 map to codes 0 to 5. If no button is checked, AxisType keeps whatever it
		' held before.
		If optFiveAxisType(1).Checked = True Then AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		If optFiveAxisType(2).Checked = True Then AxisType = "1 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		If optFiveAxisType(3).Checked = True Then AxisType = "2 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		If optFiveAxisType(4).Checked = True Then AxisType = "3 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		If optFiveAxisType(5).Checked = True Then AxisType = "4 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		If optFiveAxisType(6).Checked = True Then AxisType = "5* 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"
		
		If optCoord(1).Checked = True Then CoordType = "0 * XYZ Coordinate Type 0-Part , 1-Machine"
		If optCoord(2).Checked = True Then CoordType = "1 * XYZ Coordinate Type 0-Part , 1-Machine"
        ' Text is stored as typed, with no numeric check here. On a later showing only 8 or 9
        ' characters are taken back, so "0.7071068" would reappear as "0.706106" trimmed to
        ' "0.707106".
        SpindleDir(1) = Me.txtXSpindleDirection.Text & " * Spindle Direction X"
        SpindleDir(2) = Me.txtYSpindleDirection.Text & " * Spindle Direction Y"
        SpindleDir(3) = Me.txtZSpindleDirection.Text & " * Spindle Direction Z"

        FirstRotaryDir(1) = Me.txtXFirstRotaryDirection.Text & " * 1st Rotary Axis Direction X"
        FirstRotaryDir(2) = Me.txtYFirstRotaryDirection.Text & " * 1st Rotary Axis Direction Y"
        FirstRotaryDir(3) = Me.txtZFirstRotaryDirection.Text & " * 1st Rotary Axis Direction Z"

        SecondRotaryDir(1) = Me.txtXSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction X"
        SecondRotaryDir(2) = Me.txtYSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction Y"
        SecondRotaryDir(3) = Me.txtZSecondRotaryDirection.Text & " * 2nd Rotary Axis Direction Z"

        ' Base point and limit values carry no label and are restored whole.
        BasePointX = Me.txtBasePointX.Text
        BasePointY = Me.txtBasePointY.Text
        BasePointZ = Me.txtBasePointZ.Text

        FirstRotaryMin = Me.txtFirstMin.Text
        FirstRotaryMax = Me.txtFirstMax.Text

        SecondRotaryMin = Me.txtSecondMin.Text
        SecondRotaryMax = Me.txtSecondMax.Text

        ' This takes the combo's text, which can be a name that is not in the list. The KinFile 1
        ' branch appends such a name when it shows the form again.
        MachineSimulator = Me.cboMachSim.Text
        Call Me.Hide()
    End Sub
    
	''' <summary>
	''' Fills the controls on every showing. None of the three branches runs for other Template or
	''' KinFile values (for example KinFile 2), and then the controls keep what they showed last
	''' time.
	''' </summary>
	Private Sub frmCAMWorksMultiAxis_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.VisibleChanged
		Dim i As Integer
        Dim Item_VB As String
		Dim n, j As Short
		' This runs each time the form is shown, so the controls are refilled from the stored values
		' or the defaults then, and not when the form only regains focus.
		If Not Me.Visible Then Exit Sub
		' Called before any control is filled, on each showing.
		Call Load_Language()
        'Tools, Options, Post Parameters had been used to modify the .  Get CAMWorks defaults from TEMPLATE.TBL
        If Template = "TEMPLATE" Then
            optFiveAxisType(1).Checked = True
            ' AxisType and CoordType receive their defaults at once, so they hold them even if the
            ' user cancels. The text box defaults only reach the shared variables when OK is
            ' pressed.
            AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"

            optCoord(1).Checked = True
            CoordType = "0 * XYZ Coordinate Type 0-Part , 1-Machine"

            ' The defaults put the spindle along Z, the first rotary axis along X and the second
            ' along Y. They also put the base point at the origin and set both rotary ranges to
            ' -10000 to 10000.
            txtXSpindleDirection.Text = "0.000000"
            txtYSpindleDirection.Text = "0.000000"
            txtZSpindleDirection.Text = "1.000000"

            txtXFirstRotaryDirection.Text = "1.000000"
            txtYFirstRotaryDirection.Text = "0.000000"
            txtZFirstRotaryDirection.Text = "0.000000"

            txtXSecondRotaryDirection.Text = "0.000000"
            txtYSecondRotaryDirection.Text = "1.000000"
            txtZSecondRotaryDirection.Text = "0.000000"

            txtBasePointX.Text = "0.000000"
            txtBasePointY.Text = "0.000000"
            txtBasePointZ.Text = "0.000000"

            txtFirstMin.Text = "-10000.000000"
            txtFirstMax.Text = "10000.000000"

            txtSecondMin.Text = "-10000.000000"
            txtSecondMax.Text = "10000.000000"

            ' The list is cleared before reloading so repeated showings do not duplicate
            ' entries.
            cboMachSim.Items.Clear()
            ' Any stored simulator name is replaced here, whatever it was.
            MachineSimulator = "TableTable"

            Dim mchsimpath As String
            mchsimpath = My.Application.Info.DirectoryPath & "\machsim.ini"
            ' Each line of machsim.ini becomes one list entry, in file order. If the file is
            ' missing, FileOpen raises an error and the handler stops with the list empty.
            FileOpen(1, mchsimpath, OpenMode.Input)
            Do While Not EOF(1)
                Item_VB = LineInput(1)
                cboMachSim.Items.Add(Item_VB)
            Loop
            FileClose(1)

            ' When the file has no lines, n is -1, the loop does not run and nothing is selected.
            n = cboMachSim.Items.Count - 1
            For i = 0 To n
                ' Only an exact match is selected. If "TableTable" is not in the file, no item is
                ' selected and the combo text can stay empty, which OK would then store.
                If VB6.GetItemString(cboMachSim, i) = MachineSimulator Then
                    cboMachSim.SelectedIndex = i
                    Exit For
                End If
            Next i
		ElseIf (Template = "EXTERNAL_TEMPLATE" Or Template = "NO_TEMPLATE") And KinFile = 0 Then 'Tools, Options, Post Parameters NOT used to modify the .  Get CAMWorks defaults from TEMPLATE.TBL
            optFiveAxisType(1).Checked = True
            AxisType = "0 * 5 Axis Type 0-TABLE_TABLE,1-HEAD_HEAD,2-HEAD_TABLE, 3-TABLE_TABLE_TOOLCOMP, 4-HEAD_HEAD_NOTOOLCOMP, 5-HEAD_TABLE_NOTOOLCOMP"

            optCoord(1).Checked = True
            CoordType = "0 * XYZ Coordinate Type 0-Part , 1-Machine"

            txtXSpindleDirection.Text = "0.000000"
            txtYSpindleDirection.Text = "0.000000"
            txtZSpindleDirection.Text = "1.000000"

            txtXFirstRotaryDirection.Text = "1.000000"
            txtYFirstRotaryDirection.Text = "0.000000"
            txtZFirstRotaryDirection.Text = "0.000000"

            txtXSecondRotaryDirection.Text = "0.000000"
            txtYSecondRotaryDirection.Text = "1.000000"
            txtZSecondRotaryDirection.Text = "0.000000"

            txtBasePointX.Text = "0.000000"
            txtBasePointY.Text = "0.000000"
            txtBasePointZ.Text = "0.000000"

            txtFirstMin.Text = "-10000.000000"
            txtFirstMax.Text = "10000.000000"

            txtSecondMin.Text = "-10000.000000"
            txtSecondMax.Text = "10000.000000"

            cboMachSim.Items.Clear()
            MachineSimulator = "TableTable"

            Dim mchsimpath As String
            mchsimpath = My.Application.Info.DirectoryPath & "\machsim.ini"
            FileOpen(1, mchsimpath, OpenMode.Input)
            Do While Not EOF(1)
                Item_VB = LineInput(1)
                cboMachSim.Items.Add(Item_VB)
            Loop
            FileClose(1)

            n = cboMachSim.Items.Count - 1
            For i = 0 To n
                If VB6.GetItemString(cboMachSim, i) = MachineSimulator Then
                    cboMachSim.SelectedIndex = i
                    Exit For
                End If
            Next i
		ElseIf KinFile = 1 Then
            ' All buttons are cleared first so a choice left from an earlier showing cannot
            ' survive when the stored type matches none of them.
            optFiveAxisType(1).Checked = False
            optFiveAxisType(2).Checked = False
            optFiveAxisType(3).Checked = False
            optFiveAxisType(4).Checked = False
            optFiveAxisType(5).Checked = False
            optFiveAxisType(6).Checked = False
            optCoord(1).Checked = False
            optCoord(2).Checked = False

            ' Only the first character is read, so "3 * …" checks button 4. An empty or unexpected
            ' AxisType leaves every button cleared.
            If VB.Left(AxisType, 1) = "0" Then optFiveAxisType(1).Checked = True
            If VB.Left(AxisType, 1) = "1" Then optFiveAxisType(2).Checked = True
            If VB.Left(AxisType, 1) = "2" Then optFiveAxisType(3).Checked = True
            If VB.Left(AxisType, 1) = "3" Then optFiveAxisType(4).Checked = True
            If VB.Left(AxisType, 1) = "4" Then optFiveAxisType(5).Checked = True
            If VB.Left(AxisType, 1) = "5" Then optFiveAxisType(6).Checked = True

            If VB.Left(CoordType, 1) = "0" Then optCoord(1).Checked = True
            If VB.Left(CoordType, 1) = "1" Then optCoord(2).Checked = True

            ' A negative value keeps 9 characters and any other keeps 8. "-1.000000" and
            ' "0.000000" are both recovered without the " * label" suffix, which assumes one
            ' integer digit and six decimals.
            If VB.Left(SpindleDir(1), 1) = "-" Then txtXSpindleDirection.Text = VB.Left(SpindleDir(1), 9) Else txtXSpindleDirection.Text = VB.Left(SpindleDir(1), 8)
            If VB.Left(SpindleDir(2), 1) = "-" Then txtYSpindleDirection.Text = VB.Left(SpindleDir(2), 9) Else txtYSpindleDirection.Text = VB.Left(SpindleDir(2), 8)
            If VB.Left(SpindleDir(3), 1) = "-" Then txtZSpindleDirection.Text = VB.Left(SpindleDir(3), 9) Else txtZSpindleDirection.Text = VB.Left(SpindleDir(3), 8)

            If VB.Left(FirstRotaryDir(1), 1) = "-" Then txtXFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(1), 9) Else txtXFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(1), 8)
            If VB.Left(FirstRotaryDir(2), 1) = "-" Then txtYFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(2), 9) Else txtYFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(2), 8)
            If VB.Left(FirstRotaryDir(3), 1) = "-" Then txtZFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(3), 9) Else txtZFirstRotaryDirection.Text = VB.Left(FirstRotaryDir(3), 8)

            If VB.Left(SecondRotaryDir(1), 1) = "-" Then txtXSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(1), 9) Else txtXSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(1), 8)
            If VB.Left(SecondRotaryDir(2), 1) = "-" Then txtYSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(2), 9) Else txtYSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(2), 8)
            If VB.Left(SecondRotaryDir(3), 1) = "-" Then txtZSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(3), 9) Else txtZSecondRotaryDirection.Text = VB.Left(SecondRotaryDir(3), 8)

            ' These were stored without a suffix, so they are shown as they are.
            txtBasePointX.Text = BasePointX
            txtBasePointY.Text = BasePointY
            txtBasePointZ.Text = BasePointZ

            txtFirstMin.Text = FirstRotaryMin
            txtFirstMax.Text = FirstRotaryMax

            txtSecondMin.Text = SecondRotaryMin
            txtSecondMax.Text = SecondRotaryMax

            cboMachSim.Items.Clear()
            ' Unlike the default branches, a stored simulator name is kept here, and only an empty
            ' one falls back to "TableTable".
            If MachineSimulator = "" Then MachineSimulator = "TableTable"

            Dim mchsimpath As String
            mchsimpath = My.Application.Info.DirectoryPath & "\machsim.ini"
            FileOpen(1, mchsimpath, OpenMode.Input)
            Do While Not EOF(1)
                Item_VB = LineInput(1)
                cboMachSim.Items.Add(Item_VB)
            Loop
            FileClose(1)

            n = cboMachSim.Items.Count - 1
            ' j records whether the stored name was found in the list.
            j = 0
            For i = 0 To n
                If VB6.GetItemString(cboMachSim, i) = MachineSimulator Then
                    cboMachSim.SelectedIndex = i
                    j = 1
                    Exit For
                End If
            Next i
            ' A stored name missing from machsim.ini is appended and selected, so the saved choice
            ' still shows. The list is cleared on the next showing, so it is never appended twice.
            If j = 0 Then
                cboMachSim.Items.Add(MachineSimulator)
                n = cboMachSim.Items.Count - 1
                cboMachSim.SelectedIndex = n
            End If
        End If
	End Sub
End Class
