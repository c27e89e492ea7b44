Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.IO

Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    'Our temp variables

#Region "Template Commands"
    '-------------------------------------------------------------------------------------------------------------
    'Template Commands section
    '-------------------------------------------------------------------------------------------------------------
    Private Sub cmdTemplateCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTemplateCommand.Click
        'This subprocedure is for the commands at the top of the tree
        'Nothing fancy here, just add the command to the end of the template.
        StoreText()
        ' Unlike the bracketed tags in this file, :T: uses colons as its delimiters. No option is
        ' read, so it goes in whichever of optModal or optNoneModal is checked, and also when
        ' neither is.
        txtWindow.AppendText(":T:")
    End Sub
    ''' <summary>
    ''' StoreText runs first and then &lt;N&gt; is appended at the end of txtWindow. Nothing checks
    ''' what the text already ends with, so three clicks give &lt;N&gt;&lt;N&gt;&lt;N&gt;.
    ''' </summary>
    Private Sub cmdSeqNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSeqNumber.Click
        StoreText()
        txtWindow.AppendText("<N>")

    End Sub
    ''' <summary>
    ''' Two clicks in a row give &lt;EOL&gt;, a line break, &lt;EOL&gt; and another line break, so
    ''' the caret ends on a fresh empty line ready for the next tag.
    ''' </summary>
    Private Sub cmdEOL_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEOL.Click
        StoreText()
        ' Only this button adds a real line break (vbCrLf) after its tag, so the next tag starts
        ' on a new line in txtWindow. Every other button appends on the same line.
        txtWindow.AppendText("<EOL>" & vbCrLf)

    End Sub
    ''' <summary>
    ''' &lt;BLANK&gt; carries no break of its own, so a following click on the sequence number
    ''' button gives &lt;BLANK&gt;&lt;N&gt; on one line of the editor.
    ''' </summary>
    Private Sub cmdBlankLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBlankLine.Click
        StoreText()
        txtWindow.AppendText("<BLANK>")

    End Sub
    ''' <summary>
    ''' The letter O is plain text in front of the tag. The format string and program_number field
    ''' are written out again in the colon button, so a change to one must be copied to the other to
    ''' keep the two buttons alike.
    ''' </summary>
    Private Sub cmdOProgramNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOProgramNumber.Click
        'To build the Program Number "O:1234"
        StoreText()
        ' With the Chr(34) quotes the appended text is O<"%4LT":program_number>. The quotes wrap
        ' only the format part before the colon.
        txtWindow.AppendText("O<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>")
    End Sub
    ''' <summary>
    ''' The two literals "&lt;COLON&gt;" and "&lt;" are joined into one string before the single
    ''' AppendText call, so one StoreText call covers both tags.
    ''' </summary>
    Private Sub cmdColonProgramNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdColonProgramNumber.Click
        'To build the Program Number ":1234"
        StoreText()
        ' Appends <COLON><"%4LT":program_number>, the same number tag as the O form with <COLON>
        ' in place of the bare O.
        txtWindow.AppendText("<COLON>" & "<" & Chr(34) & "%4LT" & Chr(34) & ":program_number>")

    End Sub
    ''' <summary>
    ''' No option test is made here, so the tag goes in even when neither option is checked. cmdT
    ''' only assigns its tool text when one of the two options is checked.
    ''' </summary>
    Private Sub cmdToolSeq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdToolSeq.Click
        'Calls out the tool number for a tool change
        '(chr(34) is the ASCII number for the " character)
        StoreText()
        ' Appends T<"%2LT":TOOL>. The T is bare text here, whereas cmdT wraps the letter as a <T>
        ' tag that follows the modal choice.
        txtWindow.AppendText("T<" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>")


    End Sub
    ''' <summary>
    ''' Only the fixed tag text &lt;PROGRAM_NAME&gt; is added. This handler reads no other control,
    ''' so no actual file name is written into the template here.
    ''' </summary>
    Private Sub cmdProgramName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdProgramName.Click
        'Puts in the name of the NCI file
        StoreText()
        txtWindow.AppendText("<PROGRAM_NAME>")

    End Sub
#End Region
    ''' <summary>
    ''' The job-detail tags have no '!' form and ignore optModal and optNoneModal, unlike the S_
    ''' tags in the code section such as S_REVISION.
    ''' </summary>
    Private Sub cmdPartNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartNumber.Click
        ' These job-detail buttons use the same two steps as the top commands, StoreText first and
        ' then a fixed tag appended at the end of txtWindow, with no option test.
        StoreText()
        txtWindow.AppendText("<S_PART_NUMBER>")

    End Sub
    ''' <summary>
    ''' Appends &lt;S_PART_NAME&gt;. The tag is fixed text, so repeated clicks add one copy per
    ''' click.
    ''' </summary>
    Private Sub cmdPartName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartName.Click
        StoreText()
        txtWindow.AppendText("<S_PART_NAME>")
    End Sub
    ''' <summary>
    ''' Appends &lt;S_PROGRAMMER&gt; in the same way as the part name button, with no '!' variant.
    ''' </summary>
    Private Sub cmdProgrammer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdProgrammer.Click
        StoreText()
        txtWindow.AppendText("<S_PROGRAMMER>")

    End Sub
    ''' <summary>
    ''' Appends &lt;S_CUSTOMER_NAME&gt;, again with no option test before StoreText.
    ''' </summary>
    Private Sub cmdCustomerName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCustomerName.Click
        StoreText()
        txtWindow.AppendText("<S_CUSTOMER_NAME>")

    End Sub
    ''' <summary>
    ''' This tag has the S_ prefix and no '!' form. It is a separate tag from the
    ''' &lt;OPR_COMMENT&gt; inserted by cmdOperationName.
    ''' </summary>
    Private Sub cmdOperationNumber_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOperationNumber.Click
        StoreText()
        txtWindow.AppendText("<S_OPERATION_NUMBER>")


    End Sub
    ''' <summary>
    ''' Only the tag text &lt;S_DATE&gt; goes in. The handler does not read the clock, so no date
    ''' value is written into the template here.
    ''' </summary>
    Private Sub cmdDate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDate.Click
        StoreText()
        txtWindow.AppendText("<S_DATE>")

    End Sub

    '-------------------------------------------------------------------------------------------------------------
    'Code Template Commands section
    '-------------------------------------------------------------------------------------------------------------
#Region "Code Template Commands"
    ''' <summary>
    ''' When optModal is checked the plain tag goes in, and optNoneModal puts '!' after the letter,
    ''' giving &lt;Z!:z_preset&gt;. Each option is tested separately, so with neither checked the
    ''' click does nothing, and StoreText is not called either.
    ''' </summary>
    Private Sub cmdRear1ZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear1ZPreset.Click
        If optModal.Checked = True Then
            ' StoreText runs before txtWindow.Text changes, so it sees the template as it stood
            ' before this click.
            StoreText()
            ' Assigning Text replaces the whole string with old text plus tag, so the tag always
            ' lands at the end, whatever the caret or selection.
            txtWindow.AppendText("<Z:z_preset>")
        End If
        ' This test is separate from the first rather than an Else. If both options were checked,
        ' one click would call StoreText twice and append <Z:z_preset> followed by <Z!:z_preset>.
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:z_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the rear Z button with X as the letter and x_preset as the value name. The '!' goes
    ''' right after the letter and before the colon, as in &lt;X!:x_preset&gt;.
    ''' </summary>
    Private Sub cmdRear1XPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear1XPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:x_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:x_preset>")
        End If
    End Sub

    ''' <summary>
    ''' The front buttons put w_preset under Z and u_preset under X, while the rear pair uses z_ and
    ''' x_. Only the value name after the colon differs.
    ''' </summary>
    Private Sub cmdFront1ZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront1ZPreset.Click
        ' Each branch calls StoreText and then AppendText, in the same order as the rear buttons.
        ' With neither option checked, neither call is made.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:w_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:w_preset>")
        End If
    End Sub

    ''' <summary>
    ''' The front X button gives &lt;X:u_preset&gt; or &lt;X!:u_preset&gt;. u_preset is its value
    ''' name, where the matching rear button uses x_preset.
    ''' </summary>
    Private Sub cmdFront1XPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront1XPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:u_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:u_preset>")
        End If
    End Sub

    ''' <summary>
    ''' The sub buttons keep the same letter as the main ones and add sub_ in front of the value
    ''' name, so z_preset becomes sub_z_preset and the tag is &lt;Z:sub_z_preset&gt;.
    ''' </summary>
    Private Sub cmdRear1SubZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear1SubZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:sub_z_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:sub_z_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;X:sub_x_preset&gt; when modal and &lt;X!:sub_x_preset&gt; when optNoneModal is
    ''' checked.
    ''' </summary>
    Private Sub cmdRear1SubXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear1SubXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:sub_x_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:sub_x_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Both naming rules apply here. The front rule puts w in place of z and the sub rule adds
    ''' sub_, which gives sub_w_preset under the Z letter.
    ''' </summary>
    Private Sub cmdFront1SubZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront1SubZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:sub_w_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:sub_w_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Likewise u takes the place of x and sub_ goes in front, giving &lt;X:sub_u_preset&gt; or its
    ''' '!' form.
    ''' </summary>
    Private Sub cmdFront1SubXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront1SubXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:sub_u_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:sub_u_preset>")
        End If
    End Sub

    ''' <summary>
    ''' The second set puts rear2_ in front of the value name. The main rear2 Z button gives
    ''' &lt;Z:rear2_z_preset&gt;, with no main_ part in the value name.
    ''' </summary>
    Private Sub cmdRear2MainZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear2MainZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:rear2_z_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:rear2_z_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;X:rear2_x_preset&gt;, or &lt;X!:rear2_x_preset&gt; under the non-modal option.
    ''' </summary>
    Private Sub cmdRear2MainXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear2MainXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:rear2_x_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:rear2_x_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Front2 keeps the front w naming after the front2_ prefix, giving &lt;Z:front2_w_preset&gt;.
    ''' </summary>
    Private Sub cmdFront2MainZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront2MainZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:front2_w_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:front2_w_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;X:front2_u_preset&gt;, the X letter with the u value name as on the first front X
    ''' button.
    ''' </summary>
    Private Sub cmdFront2MainXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront2MainXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:front2_u_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:front2_u_preset>")
        End If
    End Sub

    ''' <summary>
    ''' The prefixes go rear2_ then sub_, as in &lt;Z:rear2_sub_z_preset&gt;. No handler in this
    ''' file produces the reverse order sub_rear2_.
    ''' </summary>
    Private Sub cmdRear2SubZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear2SubZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:rear2_sub_z_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:rear2_sub_z_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;X:rear2_sub_x_preset&gt;, with the same prefix order as the rear2 sub Z button.
    ''' </summary>
    Private Sub cmdRear2SubXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRear2SubXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:rear2_sub_x_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:rear2_sub_x_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;Z:front2_sub_w_preset&gt;, built from front2_, then sub_, then the w value name.
    ''' </summary>
    Private Sub cmdFront2SubZPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront2SubZPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z:front2_sub_w_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<Z!:front2_sub_w_preset>")
        End If
    End Sub

    ''' <summary>
    ''' Gives &lt;X:front2_sub_u_preset&gt;, or &lt;X!:front2_sub_u_preset&gt; when optNoneModal is
    ''' checked.
    ''' </summary>
    Private Sub cmdFront2SubXPreset_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFront2SubXPreset.Click
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X:front2_sub_u_preset>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<X!:front2_sub_u_preset>")
        End If
    End Sub

    ''' <summary>
    ''' This group never writes to txtWindow itself. It only leaves the tag in Insertedtxt and then
    ''' calls StoreText, so Insertedtxt is set first and the call sees this click's tag.
    ''' </summary>
    Private Sub cmdF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdF.Click
        If optModal.Checked = True Then
            Insertedtxt = "<F>"
        End If
        ' The two Ifs are independent tests. If both options were checked, this assignment runs
        ' last and Insertedtxt ends as <F!> when StoreText is called.
        If optNoneModal.Checked = True Then
            Insertedtxt = "<F!>"
        End If
        ' StoreText is called whatever the options say. If neither is checked, Insertedtxt is
        ' empty (StoreText empties it) and nothing goes in.
        StoreText()
    End Sub

    ''' <summary>
    ''' Same shape as cmdF. When neither option is checked, this handler assigns nothing, so
    ''' Insertedtxt still holds whatever it held on entry at the moment StoreText runs.
    ''' </summary>
    Private Sub cmdI_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdI.Click
        If optModal.Checked = True Then
            Insertedtxt = "<I>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<I!>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' The tag is the bare letter, &lt;K&gt; or &lt;K!&gt;, with no colon and no value name, unlike
    ''' the preset buttons.
    ''' </summary>
    Private Sub cmdK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdK.Click
        If optModal.Checked = True Then
            Insertedtxt = "<K>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<K!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdP.Click
        ' Both branches set the same text. The option only decides whether Insertedtxt is set at
        ' all.
        If optModal.Checked = True Then
            ' A bare P is followed by the bracketed tag, so either option gives P<%:dwell>. This
            ' button has no '!' form.
            Insertedtxt = "P<%:dwell>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "P<%:dwell>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' Gives &lt;R&gt; or &lt;R!&gt;. The text reaches the template only through the StoreText call
    ''' at the end.
    ''' </summary>
    Private Sub cmdR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdR.Click
        If optModal.Checked = True Then
            Insertedtxt = "<R>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<R!>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' Gives &lt;S&gt; or &lt;S!&gt;. The max RPM button is separate and inserts
    ''' S&lt;"%4T":maximum_rpm&gt; with a leading space.
    ''' </summary>
    Private Sub cmdS_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdS.Click
        If optModal.Checked = True Then
            Insertedtxt = "<S>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdT_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdT.Click
        If optModal.Checked = True Then
            ' Gives <T><"%2LT":TOOL>, or <T!><"%2LT":TOOL> when optNoneModal is checked. Only the
            ' letter tag carries the '!', and the tool number part is the same either way.
            Insertedtxt = "<T><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"
        End If

        ' This test comes after the modal one, so with both options checked the '!' form is the
        ' one left in Insertedtxt, as in the other Insertedtxt handlers.
        If optNoneModal.Checked = True Then
            Insertedtxt = "<T!><" & Chr(34) & "%2LT" & Chr(34) & ":TOOL>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' Gives the plain letter tag, &lt;X&gt; or &lt;X!&gt;, without the x_preset value that the
    ''' preset buttons add.
    ''' </summary>
    Private Sub cmdX_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdX.Click
        If optModal.Checked = True Then
            Insertedtxt = "<X>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<X!>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' Gives the plain letter tag, &lt;Z&gt; or &lt;Z!&gt;, the Z counterpart of cmdX.
    ''' </summary>
    Private Sub cmdZ_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZ.Click
        If optModal.Checked = True Then
            Insertedtxt = "<Z>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<Z!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdPercent_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPercent.Click
        ' Same text in both branches, so the options only matter when neither is checked.
        If optModal.Checked = True Then
            ' A lone % character with no brackets around it. It is the only text this handler can
            ' set.
            Insertedtxt = "%"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "%"
        End If
        StoreText()
    End Sub

    Private Sub cmdZZero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZZero.Click
        ' The leading space is part of the inserted text, so it sits apart from what came before.
        ' Most tags carry no spacing of their own. Both branches are the same.
        If optModal.Checked = True Then
            ' After a template that ends in <X>, a click here leaves Insertedtxt as " Z0", so the
            ' text reads <X> Z0 once it is added.
            Insertedtxt = " Z0"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = " Z0"
        End If
        StoreText()
    End Sub

    Private Sub cmdXZero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdXZero.Click
        ' Same leading space and identical branches as the Z0 button.
        If optModal.Checked = True Then
            ' Gives " X0". A following Z0 click makes the pair read X0 Z0, each with its own
            ' leading space.
            Insertedtxt = " X0"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = " X0"
        End If
        StoreText()
    End Sub

    Private Sub cmdWZero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdWZero.Click
        ' Same leading space and identical branches as the Z0 button.
        If optModal.Checked = True Then
            ' This is literal text, not a bracketed tag, so it has no '!' form and the same three
            ' characters go in under either option.
            Insertedtxt = " W0"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = " W0"
        End If
        StoreText()
    End Sub

    Private Sub cmdUZero_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUZero.Click
        ' Same leading space and identical branches as the Z0 button.
        If optModal.Checked = True Then
            ' " U0" follows the same literal pattern as the other zero buttons, with U as the
            ' letter.
            Insertedtxt = " U0"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = " U0"
        End If
        StoreText()
    End Sub

    Private Sub cmdPSeq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPSeq.Click
        If optModal.Checked = True Then
            ' With no colon in the tag, the '!' goes just before the closing bracket, as in
            ' <P_SEQ!>. Tags that have a colon put the '!' before the colon instead, as in
            ' <T!:NEXT_TOOL>.
            Insertedtxt = "<P_SEQ>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<P_SEQ!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdQSeq_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQSeq.Click
        ' Gives <Q_SEQ> or <Q_SEQ!>, the same pattern as the P sequence button.
        If optModal.Checked = True Then
            Insertedtxt = "<Q_SEQ>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<Q_SEQ!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdTaper_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTaper.Click
        ' A named tag with no value part, so the '!' follows the whole name: <TAPER!>.
        If optModal.Checked = True Then
            Insertedtxt = "<TAPER>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<TAPER!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdSubPeck_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSubPeck.Click
        ' Gives <SUB_PECK> or <SUB_PECK!>. The underscore is part of the tag name.
        If optModal.Checked = True Then
            Insertedtxt = "<SUB_PECK>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<SUB_PECK!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdCutAmount_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCutAmount.Click
        ' Gives <CUT_AMOUNT> or <CUT_AMOUNT!>, set into Insertedtxt ahead of StoreText.
        If optModal.Checked = True Then
            Insertedtxt = "<CUT_AMOUNT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<CUT_AMOUNT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdThreadFirstCut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdThreadFirstCut.Click
        ' Gives <THREAD_FIRST_CUT> or <THREAD_FIRST_CUT!>.
        If optModal.Checked = True Then
            Insertedtxt = "<THREAD_FIRST_CUT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<THREAD_FIRST_CUT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdThreadHeight_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdThreadHeight.Click
        ' Gives <THREAD_HEIGHT> or <THREAD_HEIGHT!>, in the same pattern as the other thread tags.
        If optModal.Checked = True Then
            Insertedtxt = "<THREAD_HEIGHT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<THREAD_HEIGHT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdInfeedAngle_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInfeedAngle.Click
        ' Gives <INFEED_ANGLE> or <INFEED_ANGLE!>.
        If optModal.Checked = True Then
            Insertedtxt = "<INFEED_ANGLE>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<INFEED_ANGLE!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdZFinish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdZFinish.Click
        ' Z_FINISH is one whole tag name, separate from the <Z> letter tag, and its '!' form is
        ' <Z_FINISH!>.
        If optModal.Checked = True Then
            Insertedtxt = "<Z_FINISH>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<Z_FINISH!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdXFinish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdXFinish.Click
        ' Gives <X_FINISH> or <X_FINISH!>, the X counterpart of the Z finish button.
        If optModal.Checked = True Then
            Insertedtxt = "<X_FINISH>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<X_FINISH!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarZPullout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarZPullout.Click
        ' The bar tags carry the S_ prefix like the job-detail tags. Unlike those, they have a '!'
        ' form and depend on the option buttons.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_PULLOUT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_PULLOUT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarZRapid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarZRapid.Click
        ' Gives <S_BAR_Z_RAPID> or <S_BAR_Z_RAPID!>.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_RAPID>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_RAPID!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarZDepth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarZDepth.Click
        ' Gives <S_BAR_Z_DEPTH> or <S_BAR_Z_DEPTH!>.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_DEPTH>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_Z_DEPTH!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarXDepth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarXDepth.Click
        ' Gives <S_BAR_X_DEPTH> or <S_BAR_X_DEPTH!>, the X counterpart of the Z depth button.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_X_DEPTH>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_X_DEPTH!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarXRapid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarXRapid.Click
        ' Gives <S_BAR_X_RAPID> or <S_BAR_X_RAPID!>.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_X_RAPID>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_X_RAPID!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdBarFeed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBarFeed.Click
        ' Gives <S_BAR_FEED> or <S_BAR_FEED!>. This bar tag names no axis letter.
        If optModal.Checked = True Then
            Insertedtxt = "<S_BAR_FEED>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_BAR_FEED!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdNextTool_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNextTool.Click
        ' The '!' goes on the T letter before the colon, giving <T!:NEXT_TOOL>, and the value name
        ' after the colon is the same in both forms.
        If optModal.Checked = True Then
            Insertedtxt = "<T:NEXT_TOOL>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<T!:NEXT_TOOL>"
        End If
        StoreText()
    End Sub

    Private Sub cmdLastTool_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLastTool.Click
        ' Gives <T:LAST_TOOL> or <T!:LAST_TOOL>, in the same shape as the next tool button.
        If optModal.Checked = True Then
            Insertedtxt = "<T:LAST_TOOL>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<T!:LAST_TOOL>"
        End If
        StoreText()
    End Sub

    Private Sub cmdFirstTool_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFirstTool.Click
        ' Gives <T:FIRST_TOOL> or <T!:FIRST_TOOL>.
        If optModal.Checked = True Then
            Insertedtxt = "<T:FIRST_TOOL>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<T!:FIRST_TOOL>"
        End If
        StoreText()
    End Sub

    Private Sub cmdPartsCatcherIn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartsCatcherIn.Click
        ' Gives <PARTS_IN> or <PARTS_IN!>.
        If optModal.Checked = True Then
            Insertedtxt = "<PARTS_IN>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<PARTS_IN!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdPartsCatcherOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPartsCatcherOut.Click
        ' Gives <PARTS_OUT> or <PARTS_OUT!>, paired with the parts catcher in button.
        If optModal.Checked = True Then
            Insertedtxt = "<PARTS_OUT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<PARTS_OUT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdToolComment_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdToolComment.Click
        ' Gives <TOOL_COMMENT> or <TOOL_COMMENT!>.
        If optModal.Checked = True Then
            Insertedtxt = "<TOOL_COMMENT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<TOOL_COMMENT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdOperationName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOperationName.Click
        ' The tag inserted is <OPR_COMMENT>, not a name built from this handler's own name.
        If optModal.Checked = True Then
            Insertedtxt = "<OPR_COMMENT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<OPR_COMMENT!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdRevision_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdRevision.Click
        ' S_REVISION has a '!' form and needs an option checked before Insertedtxt is set, unlike
        ' the part number and other S_ job-detail tags.
        If optModal.Checked = True Then
            Insertedtxt = "<S_REVISION>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<S_REVISION!>"
        End If
        StoreText()
    End Sub

    Private Sub cmdMaxRPM_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMaxRPM.Click
        ' Inserts S<"%4T":maximum_rpm> with a leading space in both branches. The format here is
        ' %4T, not the %4LT used for the program number.
        If optModal.Checked = True Then
            Insertedtxt = " S<" & Chr(34) & "%4T" & Chr(34) & ":maximum_rpm>"
        End If
        ' This branch is identical to the modal one, so the option only decides whether
        ' Insertedtxt is assigned before StoreText runs.
        If optNoneModal.Checked = True Then
            Insertedtxt = " S<" & Chr(34) & "%4T" & Chr(34) & ":maximum_rpm>"
        End If
        StoreText()
    End Sub

    Private Sub cmdMiscGCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMiscGCode.Click
        If optModal.Checked = True Then
            ' txtCode.Text goes in as typed. An empty box gives <G:>, and typing 96 gives <G:96>
            ' or <G!:96>.
            Insertedtxt = "<G:" & txtCode.Text & ">"
        End If
        ' txtCode.Text is read again here and goes in untrimmed, so typing 96 followed by a space
        ' gives <G!:96 >.
        If optNoneModal.Checked = True Then
            Insertedtxt = "<G!:" & txtCode.Text & ">"
        End If
        StoreText()
    End Sub

    Private Sub cmdMiscMCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMiscMCode.Click
        If optModal.Checked = True Then
            ' Same rule as the misc G button: an empty box gives <M:>, and typing 21 gives <M:21>
            ' or <M!:21>.
            Insertedtxt = "<M:" & txtCode.Text & ">"
        End If
        ' This button shares txtCode with the misc G button, so one typed number serves whichever
        ' of the two buttons is clicked.
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:" & txtCode.Text & ">"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' The code is kept as two-character text, so the leading zero in 00 is what goes into the tag.
    ''' </summary>
    Private Sub cmdM00_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM00.Click
        ' The fixed M buttons never read txtCode. Their number is hard-coded, so whatever is typed
        ' in the box makes no difference here.
        If optModal.Checked = True Then
            Insertedtxt = "<M:00>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:00>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM01_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM01.Click
        ' Gives <M:01> or <M!:01>, keeping the leading zero in the same way as M00.
        If optModal.Checked = True Then
            Insertedtxt = "<M:01>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:01>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM02_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM02.Click
        ' Gives <M:02> or <M!:02>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:02>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:02>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM03_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM03.Click
        ' Gives <M:03> or <M!:03>. The combined M03M04 button inserts a named tag instead.
        If optModal.Checked = True Then
            Insertedtxt = "<M:03>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:03>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM04_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM04.Click
        ' Gives <M:04> or <M!:04>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:04>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:04>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM05_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM05.Click
        ' Gives <M:05> or <M!:05>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:05>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:05>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM06_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM06.Click
        ' Gives <M:06> or <M!:06>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:06>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:06>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM07_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM07.Click
        ' Gives <M:07> or <M!:07>. The combined coolant button is a separate handler.
        If optModal.Checked = True Then
            Insertedtxt = "<M:07>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:07>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM08_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM08.Click
        ' Gives <M:08> or <M!:08>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:08>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:08>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM09_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM09.Click
        ' Gives <M:09> or <M!:09>, the last of the buttons whose code has a leading zero.
        If optModal.Checked = True Then
            Insertedtxt = "<M:09>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:09>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM13.Click
        ' Gives <M:13> or <M!:13>. Two digits with no padding are needed.
        If optModal.Checked = True Then
            Insertedtxt = "<M:13>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:13>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM14.Click
        ' Gives <M:14> or <M!:14>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:14>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:14>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM19.Click
        ' Gives <M:19> or <M!:19>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:19>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:19>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM30.Click
        ' Gives <M:30> or <M!:30>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:30>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:30>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM98_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM98.Click
        ' Gives <M:98> or <M!:98>.
        If optModal.Checked = True Then
            Insertedtxt = "<M:98>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:98>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM99_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM99.Click
        ' Gives <M:99> or <M!:99>, the highest fixed M code in this file.
        If optModal.Checked = True Then
            Insertedtxt = "<M:99>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:99>"
        End If
        StoreText()
    End Sub

    ''' <summary>
    ''' Inserts a named tag rather than a fixed code, unlike the separate M03 and M04 buttons.
    ''' </summary>
    Private Sub cmdM03M04_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM03M04.Click
        ' SPINDLE_DIR sits after the colon, where the numbered buttons put 03 or 04.
        If optModal.Checked = True Then
            Insertedtxt = "<M:SPINDLE_DIR>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:SPINDLE_DIR>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM07M08M09_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM07M08M09.Click
        ' One named tag, <M:COOLANT_TYPE>, goes in where the 07, 08 and 09 buttons each insert a
        ' fixed code.
        If optModal.Checked = True Then
            Insertedtxt = "<M:COOLANT_TYPE>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:COOLANT_TYPE>"
        End If
        StoreText()
    End Sub

    Private Sub cmdM13M14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdM13M14.Click
        ' Gives <M:SPINDLE_COOLANT> or <M!:SPINDLE_COOLANT>, a named tag in place of the fixed 13
        ' and 14 codes.
        If optModal.Checked = True Then
            Insertedtxt = "<M:SPINDLE_COOLANT>"
        End If
        If optNoneModal.Checked = True Then
            Insertedtxt = "<M!:SPINDLE_COOLANT>"
        End If
        StoreText()
    End Sub

    Private Sub cmdG00ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG00ABC.Click
        ' The G buttons go back to the direct pattern: StoreText, then AppendText inside each
        ' branch. They do not use the Insertedtxt route taken by the M buttons.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:00>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:00>")
        End If

    End Sub

    Private Sub cmdG01ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG01ABC.Click
        ' Gives <G:01> or <G!:01>. With neither option checked, neither call in this handler runs.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:01>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:01>")
        End If
    End Sub

    Private Sub cmdG02G03ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG02G03ABC.Click

        ' ARC_DIR is a named tag in the place where the fixed buttons put a number.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:ARC_DIR>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:ARC_DIR>")
        End If
    End Sub

    Private Sub cmdG04ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG04ABC.Click
        ' Gives <G:04> or <G!:04>, with the zero kept as text.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:04>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:04>")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the same ENGMET tag as cmdG20G21AB. Editing one handler leaves the other unchanged.
    ''' </summary>
    Private Sub cmdG70G71C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG70G71C.Click
        ' When both options are checked, two tags are appended one after the other, modal first:
        ' <G:ENGMET><G!:ENGMET>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:ENGMET>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:ENGMET>")
        End If
    End Sub

    Private Sub cmdG20AB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG20AB.Click
        ' Gives <G:20> or <G!:20>, appended at the end of txtWindow after StoreText.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:20>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:20>")
        End If
    End Sub

    Private Sub cmdG21AB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG21AB.Click
        ' Gives <G:21> or <G!:21>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:21>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:21>")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the same ENGMET tag as cmdG70G71C. Editing one handler leaves the other unchanged.
    ''' </summary>
    Private Sub cmdG20G21AB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG20G21AB.Click
        ' The branch bodies are the same as in cmdG70G71C, so this click gives the same result as
        ' a click on that button.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:ENGMET>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:ENGMET>")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the same &lt;G:70&gt; tag as cmdG70FinishAB, through a separate handler.
    ''' </summary>
    Private Sub cmdG70C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG70C.Click
        ' Gives <G:70> or <G!:70>, the same result as cmdG70FinishAB.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:70>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:70>")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the same &lt;G:71&gt; tag as cmdG71ODRoughAB, through a separate handler.
    ''' </summary>
    Private Sub cmdG71C_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG71C.Click
        ' Gives <G:71> or <G!:71>, the same result as cmdG71ODRoughAB.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:71>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:71>")
        End If
    End Sub

    Private Sub cmdG28ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG28ABC.Click
        ' Gives <G:28> or <G!:28>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:28>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:28>")
        End If
    End Sub

    Private Sub cmdG30ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG30ABC.Click
        ' Gives <G:30> or <G!:30>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:30>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:30>")
        End If
    End Sub

    Private Sub cmdG40ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG40ABC.Click
        ' Gives <G:40> or <G!:40>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:40>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:40>")
        End If
    End Sub

    Private Sub cmdG41ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG41ABC.Click
        ' Gives <G:41> or <G!:41>. The combined G41G42 button inserts the COMP tag instead.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:41>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:41>")
        End If
    End Sub

    Private Sub cmdG42ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG42ABC.Click
        ' Gives <G:42> or <G!:42>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:42>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:42>")
        End If
    End Sub

    Private Sub cmdG32A_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG32A.Click
        ' Gives <G:32> or <G!:32>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:32>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:32>")
        End If
    End Sub

    Private Sub cmdG33BC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG33BC.Click
        ' Gives <G:33> or <G!:33>, a separate handler from the G32 button.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:33>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:33>")
        End If
    End Sub

    Private Sub cmdG41G42ABC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG41G42ABC.Click
        ' COMP is a named tag, set apart from the fixed 41 and 42 buttons.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:COMP>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:COMP>")
        End If
    End Sub

    Private Sub cmdG50PresetA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG50PresetA.Click
        ' Gives <G:50> or <G!:50>.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:50>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:50>")
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to cmdG92PresetBC.Click and inserts G92, whatever its own name says.
    ''' </summary>
    Private Sub cmdG90PresetBC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG92PresetBC.Click
        If optModal.Checked = True Then
            ' The tag text is 92, matching the control in the Handles clause rather than the 90 in
            ' the method name.
            StoreText()
            txtWindow.AppendText("<G:92>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:92>")
        End If
    End Sub

    Private Sub cmdG70FinishAB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG70FinishAB.Click
        ' Gives <G:70> or <G!:70>, the same output as cmdG70C.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:70>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:70>")
        End If
    End Sub

    ''' <summary>
    ''' Inserts the same &lt;G:72&gt; tag as cmdG72FaceRoughAB, through a separate handler.
    ''' </summary>
    Private Sub cmdG72FinishC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG72FinishC.Click
        If optModal.Checked = True Then
            ' Gives <G:72> or <G!:72>. A change to the tag here leaves the face rough button
            ' untouched.
            StoreText()
            txtWindow.AppendText("<G:72>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:72>")
        End If
    End Sub

    Private Sub cmdG71ODRoughAB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG71ODRoughAB.Click
        ' Gives <G:71> or <G!:71>, matching cmdG71C.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:71>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:71>")
        End If
    End Sub

    Private Sub cmdG73ODRoughC_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG73ODRoughC.Click
        ' Gives <G:73> or <G!:73>. This is the only handler in this file that inserts 73.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:73>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:73>")
        End If
    End Sub

    Private Sub cmdG72FaceRoughAB_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdG72FaceRoughAB.Click
        ' Gives <G:72> or <G!:72>, the same output as cmdG72FinishC.
        If optModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G:72>")
        End If
        If optNoneModal.Checked = True Then
            StoreText()
            txtWindow.AppendText("<G!:72>")
        End If
    End Sub
#End Region


End Class
