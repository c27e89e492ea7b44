Partial Public Class frmPostConfig
    Inherits System.Windows.Forms.Form

    ' Start of the frmPostConfig sub-class
    Public Sub ApplyFonts()
        ' Gives every G-code box the same saved font name, size, colours and style, one block per
        ' box. FontChangeSize, FontChangeName, FontChangeBold and FontChangeItalic each return a
        ' new Font built from the one passed in, so every line must read the box's current Font to
        ' keep the change made by the line before it. SaveFontSize must be a positive point size,
        ' because System.Drawing.Font rejects zero or less.
        txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtMachCode.Font, SaveFontSize)
        ' FontChangeName keeps the size and style of the Font it is given, so the size set on the
        ' line above survives the name change. If SaveFont names a family that is not installed,
        ' System.Drawing substitutes a default family rather than raising, so the box shows
        ' another typeface with no error.
        txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtMachCode.Font, SaveFont)
        ' QBColor takes a colour index from 0 to 15 and raises an error for anything outside that
        ' range. CInt rounds a fractional value to the nearest whole number first, with halves
        ' going to the even number, so 7.5 becomes 8. QBColor returns the colour with red in the
        ' low byte, which is the order FromOle reads. For example, QBColor(9) gives &HFF0000,
        ' which FromOle turns into pure blue (R 0, G 0, B 255), and QBColor(15) gives &HFFFFFF,
        ' which is white.
        txtMachCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        ' The fore and back colours are separate indices, so equal values hide the text:
        ' SaveBackColor 15 with SaveForeColor 15 gives white on white. SaveForeColor 0 gives
        ' QBColor(0), which is 0 and reads as black.
        txtMachCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        ' SaveFontStyle codes: 0 is regular, 1 is italic, 2 is bold and 3 is bold italic. Any
        ' other value matches no case, so the box keeps whatever bold and italic it already had,
        ' including the style from an earlier call.
        Select Case SaveFontStyle
            ' Within each case Bold is set before Italic, and each call changes only its own flag,
            ' so the pair leaves exactly the requested combination whatever the box had before.
            ' For example, code 2 on a font that is already bold italic keeps bold on the first
            ' call and drops italic on the second, which leaves plain bold.
            Case 0
                ' Clearing both flags leaves any underline or strikeout on the box's font as it
                ' was, since neither call touches those flags.
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMachCode.Font, False)
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMachCode.Font, False)
            Case 1
                ' Code 1 on a bold font: the first call clears bold, giving regular, and the
                ' second adds italic, giving italic only.
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMachCode.Font, False)
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMachCode.Font, True)
            Case 2
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMachCode.Font, True)
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMachCode.Font, False)
            Case 3
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMachCode.Font, True)
                txtMachCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMachCode.Font, True)
        End Select
        ' Same steps as the txtMachCode block. A code box added to the form gets the saved font
        ' and colours only when a block like this is added for it; otherwise it keeps its designer
        ' settings.
        txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtHeaderCode.Font, SaveFontSize)
        ' Each box's calls start from that box's own current Font. Boxes whose designer fonts
        ' differ in underline or strikeout end with the same size, name, colours, bold and italic,
        ' but they keep those differences.
        txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtHeaderCode.Font, SaveFont)
        txtHeaderCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtHeaderCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtHeaderCode.Font, False)
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtHeaderCode.Font, False)
            Case 1
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtHeaderCode.Font, False)
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtHeaderCode.Font, True)
            Case 2
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtHeaderCode.Font, True)
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtHeaderCode.Font, False)
            Case 3
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtHeaderCode.Font, True)
                txtHeaderCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtHeaderCode.Font, True)
        End Select
        ' Worked example that holds for every box: SaveBackColor 1 and SaveForeColor 14 give
        ' QBColor values &H800000 and &H00FFFF. FromOle reads these as dark blue (R 0, G 0, B 128)
        ' for the background and yellow (R 255, G 255, B 0) for the text.
        txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtMiscCode.Font, SaveFontSize)
        txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtMiscCode.Font, SaveFont)
        txtMiscCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtMiscCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMiscCode.Font, False)
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMiscCode.Font, False)
            Case 1
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMiscCode.Font, False)
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMiscCode.Font, True)
            Case 2
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMiscCode.Font, True)
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMiscCode.Font, False)
            Case 3
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMiscCode.Font, True)
                txtMiscCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMiscCode.Font, True)
        End Select
        ' An out-of-range colour stops the method at the line where it is met. SaveBackColor 15.6
        ' rounds to 16 and QBColor raises, so this box keeps the size and name already set but not
        ' its colours or style, the boxes below keep their old look, and the boxes above are
        ' already changed. There is no handler in this method, so the error goes to the caller.
        ' When the caller is frmPostConfig_Load, its On Error GoTo L0 catches it and sets
        ' Preferences to English even though univ.ini was read.
        txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtTurningCode.Font, SaveFontSize)
        txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtTurningCode.Font, SaveFont)
        txtTurningCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtTurningCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtTurningCode.Font, False)
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtTurningCode.Font, False)
            Case 1
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtTurningCode.Font, False)
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtTurningCode.Font, True)
            Case 2
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtTurningCode.Font, True)
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtTurningCode.Font, False)
            Case 3
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtTurningCode.Font, True)
                txtTurningCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtTurningCode.Font, True)
        End Select
        ' Negative values round before the range check: SaveBackColor -0.4 becomes 0 and gives
        ' black, while -0.6 becomes -1, which QBColor rejects.
        txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtSpecialCode.Font, SaveFontSize)
        txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtSpecialCode.Font, SaveFont)
        txtSpecialCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtSpecialCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSpecialCode.Font, False)
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSpecialCode.Font, False)
            Case 1
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSpecialCode.Font, False)
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSpecialCode.Font, True)
            Case 2
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSpecialCode.Font, True)
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSpecialCode.Font, False)
            Case 3
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSpecialCode.Font, True)
                txtSpecialCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSpecialCode.Font, True)
        End Select
        ' ApplyFonts stores nothing of its own and reads the Save values as they stand when it
        ' runs. Calling it again after those values change restyles the boxes, and calling it
        ' twice with the same values gives the same look.
        txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtOptionalCode.Font, SaveFontSize)
        txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtOptionalCode.Font, SaveFont)
        txtOptionalCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtOptionalCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOptionalCode.Font, False)
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOptionalCode.Font, False)
            Case 1
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOptionalCode.Font, False)
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOptionalCode.Font, True)
            Case 2
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOptionalCode.Font, True)
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOptionalCode.Font, False)
            Case 3
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOptionalCode.Font, True)
                txtOptionalCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOptionalCode.Font, True)
        End Select
        ' SaveFontSize sets an absolute point size, not a change relative to the designer size. A
        ' box designed at 8 points and one designed at 12 points both end at SaveFontSize, for
        ' example 10.
        txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtMillCode.Font, SaveFontSize)
        txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtMillCode.Font, SaveFont)
        txtMillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtMillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillCode.Font, False)
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillCode.Font, False)
            Case 1
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillCode.Font, False)
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillCode.Font, True)
            Case 2
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillCode.Font, True)
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillCode.Font, False)
            Case 3
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillCode.Font, True)
                txtMillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillCode.Font, True)
        End Select
        ' Nothing here changes the size of a box, so a box laid out for its designer font can show
        ' more or fewer characters per line once a larger or smaller SaveFontSize is applied.
        txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtMill3DCode.Font, SaveFontSize)
        txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtMill3DCode.Font, SaveFont)
        txtMill3DCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtMill3DCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMill3DCode.Font, False)
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMill3DCode.Font, False)
            Case 1
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMill3DCode.Font, False)
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMill3DCode.Font, True)
            Case 2
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMill3DCode.Font, True)
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMill3DCode.Font, False)
            Case 3
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMill3DCode.Font, True)
                txtMill3DCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMill3DCode.Font, True)
        End Select
        ' Because each FontChange call keeps every attribute except the one it sets, and the
        ' colour lines do not touch Font, the size and name pair, the colour pair and the style
        ' Select would give the same result in any order.
        txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtDrillCode.Font, SaveFontSize)
        txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtDrillCode.Font, SaveFont)
        txtDrillCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtDrillCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtDrillCode.Font, False)
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtDrillCode.Font, False)
            Case 1
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtDrillCode.Font, False)
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtDrillCode.Font, True)
            Case 2
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtDrillCode.Font, True)
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtDrillCode.Font, False)
            Case 3
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtDrillCode.Font, True)
                txtDrillCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtDrillCode.Font, True)
        End Select
        ' Bold and italic are set even when the font already has them, so each case replaces the
        ' box's Font with a new object even when nothing visible changes.
        txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtBoreCode.Font, SaveFontSize)
        txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtBoreCode.Font, SaveFont)
        txtBoreCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtBoreCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtBoreCode.Font, False)
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtBoreCode.Font, False)
            Case 1
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtBoreCode.Font, False)
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtBoreCode.Font, True)
            Case 2
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtBoreCode.Font, True)
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtBoreCode.Font, False)
            Case 3
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtBoreCode.Font, True)
                txtBoreCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtBoreCode.Font, True)
        End Select
        txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtOperationCode.Font, SaveFontSize)
        txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtOperationCode.Font, SaveFont)
        txtOperationCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtOperationCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOperationCode.Font, False)
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOperationCode.Font, False)
            Case 1
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOperationCode.Font, False)
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOperationCode.Font, True)
            Case 2
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOperationCode.Font, True)
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOperationCode.Font, False)
            Case 3
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtOperationCode.Font, True)
                txtOperationCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtOperationCode.Font, True)
        End Select
        ' txtAbsolutePreset is declared Friend rather than Public, but it receives the same font,
        ' colours and style as the other boxes.
        txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtAbsolutePreset.Font, SaveFontSize)
        txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtAbsolutePreset.Font, SaveFont)
        txtAbsolutePreset.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtAbsolutePreset.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtAbsolutePreset.Font, False)
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtAbsolutePreset.Font, False)
            Case 1
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtAbsolutePreset.Font, False)
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtAbsolutePreset.Font, True)
            Case 2
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtAbsolutePreset.Font, True)
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtAbsolutePreset.Font, False)
            Case 3
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtAbsolutePreset.Font, True)
                txtAbsolutePreset.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtAbsolutePreset.Font, True)
        End Select
        txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtSetupCode.Font, SaveFontSize)
        txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtSetupCode.Font, SaveFont)
        txtSetupCode.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtSetupCode.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSetupCode.Font, False)
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSetupCode.Font, False)
            Case 1
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSetupCode.Font, False)
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSetupCode.Font, True)
            Case 2
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSetupCode.Font, True)
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSetupCode.Font, False)
            Case 3
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtSetupCode.Font, True)
                txtSetupCode.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtSetupCode.Font, True)
        End Select
        txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtWindow.Font, SaveFontSize)
        txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtWindow.Font, SaveFont)
        txtWindow.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtWindow.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtWindow.Font, False)
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtWindow.Font, False)
            Case 1
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtWindow.Font, False)
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtWindow.Font, True)
            Case 2
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtWindow.Font, True)
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtWindow.Font, False)
            Case 3
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtWindow.Font, True)
                txtWindow.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtWindow.Font, True)
        End Select
        ' txtMillSections is the last box styled. When ApplyFonts returns without error, every box
        ' in this method has the same size, name and colours, and for codes 0 to 3 the same bold
        ' and italic.
        txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeSize(txtMillSections.Font, SaveFontSize)
        txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeName(txtMillSections.Font, SaveFont)
        txtMillSections.BackColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveBackColor)))
        txtMillSections.ForeColor = System.Drawing.ColorTranslator.FromOle(QBColor(CInt(SaveForeColor)))
        Select Case SaveFontStyle
            Case 0
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillSections.Font, False)
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillSections.Font, False)
            Case 1
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillSections.Font, False)
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillSections.Font, True)
            Case 2
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillSections.Font, True)
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillSections.Font, False)
            Case 3
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeBold(txtMillSections.Font, True)
                txtMillSections.Font = Microsoft.VisualBasic.Compatibility.VB6.FontChangeItalic(txtMillSections.Font, True)
        End Select
    End Sub

    ''' <summary>
    ''' Loads the post template name, the control name and the working directory into shared
    ''' variables from postinfo in the program folder. Any runtime error in the reads shows a
    ''' message box instead of raising to the caller.
    ''' </summary>
    Public Sub GetTemplates()
        '  Procedure Used to Initialize the Post Templates
        '  The application path has no \ at the end, so it is added before the file name.
        Direct = My.Application.Info.DirectoryPath
        ' Keeps only the first two characters of the program folder, for a path such as
        ' C:\Tools\Post this is C:, and Direct holds that value unless the file's third line is
        ' read below.
        Direct = Microsoft.VisualBasic.Left(Direct, 2)
        ' The handler is set only after Direct is assigned, so it covers the open and the three
        ' reads. Any error from here on, such as a missing postinfo, ends at FileError.
        On Error GoTo FileError
        ' File number 1 is fixed, so no other file may be open on number 1 when this runs, or
        ' FileOpen raises an error and the handler is taken. The file is named postinfo with no
        ' extension and sits in the program folder.
        FileOpen(1, My.Application.Info.DirectoryPath & "\postinfo", OpenMode.Input)
        ' The three lines are read in a fixed order (template, control, directory), so postinfo
        ' must hold them in that order, one value per line. A file shorter than three lines raises
        ' an end-of-file error on the first missing read.
        Template = LineInput(1)
        ' LineInput returns the line without its line break, and a blank line gives an empty
        ' string rather than an error, so an empty second line leaves Control empty.
        Control = LineInput(1)
        ' On a full read this replaces the drive letter set above with the directory given in the
        ' file.
        Direct = LineInput(1)
        ' Releasing number 1 matters to frmPostConfig_Load, which later opens univ.ini on the same
        ' number. If this file were left open, that FileOpen would fail and send Load to its L0
        ' branch.
        FileClose(1)
        ' Without this exit, the success path would run on into the handler, show the error
        ' message and close the file a second time.
        Exit Sub
' Values read before the failing line stay set. With a two-line postinfo, Template and Control
' hold the file's lines, and Direct keeps the two-character drive from above.
FileError:
        ' The message box is modal, so the caller waits until it is dismissed. In
        ' frmPostConfig_Load it appears after the splash is hidden and before the format lists are
        ' filled.
        MsgBox("File Error", MsgBoxStyle.Exclamation, "Editor")
        ' After the message the remaining reads are skipped and the file is closed if it was opened.
        FileClose(1)
    End Sub
End Class
' End of the frmPostConfig sub-class
