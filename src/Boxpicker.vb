''' <summary>
''' Lets the user mix a color on three scroll bars, showing a preview and the channel values, and
''' writes it as a hex string with an FF alpha suffix to this form and to Gui.ColorBox, which load
''' resets to opaque black.
''' </summary>
Public Class Boxpicker
    Public Function RGB2PawnColor(ByVal R As Byte, ByVal G As Byte, ByVal B As Byte) As String
        On Error GoTo L0
        Dim cR, cG, cB

        cR = Hex(R)
        ' Hex omits leading zeros, so 10 becomes "A" and is padded to "0A".
        If Len(cR) < 2 Then cR = "0" & cR
        cG = Hex(G)
        If Len(cG) < 2 Then cG = "0" & cG
        cB = Hex(B)
        If Len(cB) < 2 Then cB = "0" & cB

        ' For example, R=255, G=16, B=0 gives "0xFF1000FF".
        RGB2PawnColor = "0x" & cR & cG & cB & "FF"
L0:
    End Function

    Private Sub sb_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles boxsbRed.Scroll, boxsbBlue.Scroll, boxsbGreen.Scroll
        BoxPreview.BackColor = Color.FromArgb(255, boxsbRed.Value, boxsbGreen.Value, boxsbBlue.Value)
        BoxRedlabel.Text = boxsbRed.Value
        BoxGreenlabel.Text = boxsbGreen.Value
        BoxBlueLabel.Text = boxsbBlue.Value
        Boxresult.Text = RGB2PawnColor(boxsbRed.Value, boxsbGreen.Value, boxsbBlue.Value)
        Gui.ColorBox.Text = RGB2PawnColor(boxsbRed.Value, boxsbGreen.Value, boxsbBlue.Value)
    End Sub

    Private Sub Boxpicker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Gui.ColorBox.Text = "0x000000FF"
    End Sub
End Class
