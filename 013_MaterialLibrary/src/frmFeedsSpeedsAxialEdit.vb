' Dialog for adding or editing one axial row (percent buried and feed-rate percent) for a
' material, tool, machine duty and operation. The constructor stores the IDs, translates the
' captions and shows the default checkbox only on a first entry. Load fills the spinners when an
' existing ID is given. Save rejects zeros, then adds or updates through MaterialFeedSpeedService
' and closes.
Imports MaterialLibraryCOM

Public Class frmFeedsSpeedsAxialEdit
    Private MessageWarningNoZero As String = "You cannot define a ''0'' for these values"
    Public axialMeasureID As Long = 0
    Public MaterialID As Long = 0
    Public ToolNameID As Long = 0
    Public MachineDutyID As Long = 0
    Public OpID As Long = 0
    ''' <summary>
    ''' Decides whether cbAddDefault is shown and whether Save may add the extra default row.
    ''' </summary>
    Public IsFirstEntry As Boolean = False

    ''' <summary>
    ''' Passed to InterfaceTranslator so the captions can be translated.
    ''' </summary>
    Private api As New MaterialLibraryCOM.APIUtils("", False)

    Sub New(Optional ByVal passAxialMeasureID As Long = 0, Optional ByVal passMaterialID As Long = 0, Optional ByVal passToolNameID As Long = 0, Optional ByVal passMachineDutyID As Long = 0,
            Optional ByVal passOpID As Long = 9, Optional passIsFirstEntry As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        TranslateInterface()
        ' Add any initialization after the InitializeComponent() call.
        axialMeasureID = passAxialMeasureID
        MaterialID = passMaterialID
        ToolNameID = passToolNameID
        MachineDutyID = passMachineDutyID
        OpID = passOpID
        IsFirstEntry = passIsFirstEntry

        ' Hidden unless this is the first entry, so a default row can only be added then.
        If IsFirstEntry = False Then
            cbAddDefault.Visible = False
        End If
    End Sub

    Private Sub TranslateInterface()

        Dim gTranslate As New InterfaceTranslator(api, "FeedsSpeedsAxialEdit")
        ' When no translation exists, the designer captions and the English warning in
        ' MessageWarningNoZero stay as they are.
        If gTranslate.Exists Then
            Me.Text = gTranslate.TranslateSingleValue("FormTitle")

            ' LABELS
            lblAxialPercentBuried.Text = gTranslate.TranslateSingleValue("lblAxialPercentBuried.Text")
            lblFeedRatePercent.Text = gTranslate.TranslateSingleValue("lblFeedRatePercent.Text")

            ' BUTTONS
            btnCancel.Text = gTranslate.TranslateSingleValue("btnCancel.Text")
            btnSave.Text = gTranslate.TranslateSingleValue("btnSave.Text")
            ' CHECKBOX
            cbAddDefault.Text = gTranslate.TranslateSingleValue("cbAddDefault.Text")

            ' TEXT
            MessageWarningNoZero = gTranslate.TranslateSingleValue("MessageWarningNoZero")
        End If

    End Sub

    Private Sub frmFeedsSpeedsAxialEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A positive ID means edit mode. The values come from the first row of the first table and
        ' are converted to Decimal through their string form. Assigning a Value outside a
        ' NumericUpDown's Minimum–Maximum range throws.
        If axialMeasureID > 0 Then ' Editing mode
            Dim axialDS As DataSet = MaterialFeedSpeedService.GetAxialDOC(axialMeasureID)
            Me.nudAxialPercentBuried.Value = CDec(axialDS.Tables(0).Rows(0)("AxialPercentBuried").ToString)
            Me.nudFeedRatePercent.Value = CDec(axialDS.Tables(0).Rows(0)("FeedRatePercent").ToString)
            ' Put the selector on the first item for editing.
            Me.nudAxialPercentBuried.Select()
            Me.nudAxialPercentBuried.Select(0, Me.nudAxialPercentBuried.ToString.Length)
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry lets typed digits replace the old value instead of being
    ''' added to it.
    ''' </summary>
    Private Sub nudAxialPercentBuried_Enter(sender As Object, e As EventArgs) Handles nudAxialPercentBuried.Enter
        nudAxialPercentBuried.Select()
        nudAxialPercentBuried.Select(0, Me.nudAxialPercentBuried.Text.Length)
    End Sub
    Private Sub nudFeedRatePercent_Enter(sender As Object, e As EventArgs) Handles nudFeedRatePercent.Enter
        nudFeedRatePercent.Select()
        nudFeedRatePercent.Select(0, Me.nudFeedRatePercent.Text.Length)
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Make sure they aren't putting in a ''0'' value
        If Me.nudAxialPercentBuried.Value = 0 Or Me.nudFeedRatePercent.Value = 0 Then
            MsgBox(MessageWarningNoZero)
            Exit Sub
        End If

        Dim axialPercentBuried As Decimal = Me.nudAxialPercentBuried.Value
        Dim feedRatePercent As Decimal = Me.nudFeedRatePercent.Value


        ' An ID of zero adds a new row. A negative ID matches neither branch, so nothing is
        ' written before the form closes.
        If axialMeasureID = 0 Then ' New entry, add it to the database
            MaterialFeedSpeedService.AddAxialDOC(MaterialID, ToolNameID, MachineDutyID, OpID, CDbl(axialPercentBuried), CDbl(feedRatePercent))
            ' When both apply, a second row with 150 and 100 and the same four keys is added after
            ' the user's row.
            If IsFirstEntry = True And cbAddDefault.Checked Then
                MaterialFeedSpeedService.AddAxialDOC(MaterialID, ToolNameID, MachineDutyID, OpID, 150.0, 100.0)
            End If
        ElseIf axialMeasureID > 0 Then ' Update the database according to the ID passed.
            ' The keys are rewritten only when all three IDs are nonzero. Otherwise only the two
            ' percentages are updated by ID.
            If MaterialID <> 0 And ToolNameID <> 0 And MachineDutyID <> 0 Then
                MaterialFeedSpeedService.UpdateAxialDOC(axialMeasureID, MaterialID, ToolNameID, MachineDutyID, OpID, CDbl(axialPercentBuried), CDbl(feedRatePercent))
            Else
                MaterialFeedSpeedService.UpdateAxialDOC(axialMeasureID, CDbl(axialPercentBuried), CDbl(feedRatePercent))
            End If
        End If
        ' Reached after every add or update path. Only the zero check above leaves the form open.
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles cbAddDefault.CheckedChanged

    End Sub

End Class
