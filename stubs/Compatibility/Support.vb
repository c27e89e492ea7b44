' Stand-in for the module Microsoft.VisualBasic.Compatibility.VB6.Support of the VB6 compatibility
' library: the members the upgraded forms call, as VB6.X or Support.X.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Enum MouseButtonConstants As Short
        LeftButton = 1
        RightButton = 2
        MiddleButton = 4
    End Enum

    Public Module Support
        ' VB6 measured forms in twips, 1440 to the inch, at 96 pixels to the inch.
        Private Const TwipsPerPixel As Double = 15

        Public Function FontChangeBold(ByVal CurrentFont As Font, ByVal Bold As Boolean) As Font
            Return FontChangeStyle(CurrentFont, FontStyle.Bold, Bold)
        End Function

        Public Function FontChangeItalic(ByVal CurrentFont As Font, ByVal Italic As Boolean) As Font
            Return FontChangeStyle(CurrentFont, FontStyle.Italic, Italic)
        End Function

        Private Function FontChangeStyle(ByVal CurrentFont As Font, ByVal Style As FontStyle, ByVal Value As Boolean) As Font
            Dim NewStyle As FontStyle = If(Value, CurrentFont.Style Or Style, CurrentFont.Style And Not Style)
            Return New Font(CurrentFont, NewStyle)
        End Function

        Public Function FontChangeSize(ByVal CurrentFont As Font, ByVal Size As Single) As Font
            Return New Font(CurrentFont.FontFamily, Size, CurrentFont.Style, CurrentFont.Unit, CurrentFont.GdiCharSet)
        End Function

        Public Function FontChangeName(ByVal CurrentFont As Font, ByVal Name As String) As Font
            Return New Font(Name, CurrentFont.Size, CurrentFont.Style, CurrentFont.Unit, CurrentFont.GdiCharSet)
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel
        End Function

        Public Function GetItemString(ByVal Combo As ComboBox, ByVal Index As Integer) As String
            Return Combo.GetItemText(Combo.Items(Index))
        End Function

        ' Context help mode: the form shows the help cursor until the program puts it back.
        Public Sub WhatsThisMode(ByVal Form As Form)
            Form.Cursor = Cursors.Help
        End Sub

    End Module

End Namespace
