''' <summary>
''' Three scroll bars each repaint a fully opaque preview swatch, show their own value in a label,
''' and write the combined color as text to this form's result box and to the Color box on the Gui
''' form. Loading the form resets that Gui box to black.
''' </summary>
Public Class Colorpicker
    ''' <summary>
    ''' Builds "0x", then two hex digits per channel, then a fixed "FF" alpha; for example R=10,
    ''' G=255, B=0 gives "0x0AFF00FF".
    ''' </summary>
    Public Function RGB2PawnColor(ByVal R As Byte, ByVal G As Byte, ByVal B As Byte) As String
        On Error GoTo L0
        Dim strR, strG, strB
        strR = Hex(R)
        ' Hex gives one digit for values under 16, so padding keeps every channel two characters
        ' wide.
        If Len(strR) < 2 Then strR = "0" & strR
        strG = Hex(G)
        If Len(strG) < 2 Then strG = "0" & strG
        strB = Hex(B)
        If Len(strB) < 2 Then strB = "0" & strB

        Return "0x" & strR & strG & strB & "FF"
' On any error, control lands here and the function returns Nothing.
L0:
    End Function

    Private Sub sbRed_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbRed.Scroll
        Preview.BackColor = Color.FromArgb(255, sbRed.Value, sbGreen.Value, sbBlue.Value)
        Redlabel.Text = sbRed.Value
        ' Each handler reads all three bars, so the text matches the current values whichever bar
        ' moved.
        result.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
        My.Forms.Gui.Color.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
    End Sub

    Private Sub sbGreen_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbGreen.Scroll
        Preview.BackColor = Color.FromArgb(255, sbRed.Value, sbGreen.Value, sbBlue.Value)
        Greenlabel.Text = sbGreen.Value
        result.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
        My.Forms.Gui.Color.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
    End Sub

    Private Sub sbBlue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles sbBlue.Scroll
        Preview.BackColor = Color.FromArgb(255, sbRed.Value, sbGreen.Value, sbBlue.Value)
        Bluelabel.Text = sbBlue.Value
        result.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
        My.Forms.Gui.Color.Text = RGB2PawnColor(sbRed.Value, sbGreen.Value, sbBlue.Value)
    End Sub

    Private Sub Colorpicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Matches what RGB2PawnColor(0, 0, 0) returns.
        My.Forms.Gui.Color.Text = "0x000000FF"
    End Sub
End Class
