''' <summary>
''' Main form whose two buttons each show one picker form through its default instance: Colorpicker
''' for one button and Boxpicker for the other.
''' </summary>
Public Class Gui
    Private Sub ColorButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorButton.Click
        Colorpicker.Show()
    End Sub

    Private Sub ColorBoxButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorBoxButton.Click
        Boxpicker.Show()
    End Sub
End Class
