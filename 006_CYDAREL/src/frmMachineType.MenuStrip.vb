' Dispatches the machine-type form's main menu by the clicked item's caption: "New" unlocks the
' machine and controller inputs for entry, "Open" calls OpenFile, "Delete" shows frmDelete and
' "Help" enters what's-this mode.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmMachineType
	Inherits System.Windows.Forms.Form
	
	Private Sub MainMenu1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MainMenu1.ItemClicked

		' A changed caption silently stops its case from running, and unmatched items do nothing.
		Select Case e.ClickedItem.ToString 
			Case "New"
				fraMachine.Enabled = True
				fraControllerType.Enabled = True
				fraControllerName.Enabled = True
				fraControllerName.Text = "Controller Name"
				optTypeMill.Enabled = True
				' The lathe option is unlocked only when LatheFlag is 1; otherwise it keeps its
				' current state.
				If LatheFlag = 1 Then
					optTypeLathe.Enabled = True
				End If
				txtMachType.Enabled = True
				lblMachineType.Enabled = True
				lstControllerType.Enabled = True
				lstController.Enabled = True
				optTypeMill.Focus() 
			Case "Open"
				OpenFile()
			Case "Delete"
				frmDelete.Show()
			Case "Help"
				Support.WhatsThisMode(Me)
		End Select
	End Sub
	
	Private Sub Preferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pref.Click
	
	End Sub
	
	Private Sub Compile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Compile.Click

	End Sub
End Class
