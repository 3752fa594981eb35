Imports System.Windows.Forms
Imports WindowsApplication2.My
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each test, so the constructor shows Gui before every test and
''' Dispose sets the three default form instances to Nothing, so the next test gets fresh forms from
''' MyProject.Forms.
''' </summary>
Public Class PickerTests
    Implements IDisposable

    Public Sub New()
        MyProject.Forms.Gui.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Colorpicker = Nothing
        MyProject.Forms.Boxpicker = Nothing
        MyProject.Forms.Gui = Nothing
    End Sub

    ' Sets a scroll bar's value and raises its Scroll event, as moving it by hand does.
    Private Shared Sub Move(ByVal bar As ScrollBar, ByVal value As Integer)
        bar.Value = value
        ' Setting Value alone does not raise Scroll, and OnScroll is protected, so it is found by
        ' reflection with the NonPublic and Instance flags and given a ThumbPosition event
        ' carrying the same value.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(bar, New Object() {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    <Fact>
    Public Sub ColorpickerWritesEachChannelToGuiColor()
        Dim picker = MyProject.Forms.Colorpicker
        picker.Show()
        ' Gui.Color must already read 0x000000FF once the picker is shown, before any bar moves.
        Assert.Equal("0x000000FF", MyProject.Forms.Gui.Color.Text)
        Move(picker.sbRed, 10)
        Move(picker.sbGreen, 255)
        Move(picker.sbBlue, 0)
        Assert.Equal({"10", "255", "0"}, {picker.Redlabel.Text, picker.Greenlabel.Text, picker.Bluelabel.Text})
        Assert.Equal(Drawing.Color.FromArgb(255, 10, 255, 0), picker.Preview.BackColor)
        ' Each channel becomes two uppercase hex digits, red then green then blue, with FF last:
        ' 10, 255 and 0 give 0A, FF and 00, so 0x0AFF00FF.
        Assert.Equal("0x0AFF00FF", picker.result.Text)
        Assert.Equal("0x0AFF00FF", MyProject.Forms.Gui.Color.Text)
    End Sub

    <Fact>
    Public Sub BoxpickerWritesEachChannelToGuiColorBox()
        Dim picker = MyProject.Forms.Boxpicker
        picker.Show()
        ' Same checks as the Colorpicker test, made against the Box-prefixed controls and
        ' Gui.ColorBox.
        Assert.Equal("0x000000FF", MyProject.Forms.Gui.ColorBox.Text)
        Move(picker.boxsbRed, 10)
        Move(picker.boxsbGreen, 255)
        Move(picker.boxsbBlue, 0)
        Assert.Equal({"10", "255", "0"}, {picker.BoxRedlabel.Text, picker.BoxGreenlabel.Text, picker.BoxBlueLabel.Text})
        Assert.Equal(Drawing.Color.FromArgb(255, 10, 255, 0), picker.BoxPreview.BackColor)
        Assert.Equal("0x0AFF00FF", picker.Boxresult.Text)
        Assert.Equal("0x0AFF00FF", MyProject.Forms.Gui.ColorBox.Text)
    End Sub

    <Fact>
    Public Sub GuiButtonsOpenThePickers()
        Dim main = MyProject.Forms.Gui
        ' PerformClick runs Gui's Click handler, which shows the default Colorpicker instance.
        main.ColorButton.PerformClick()
        Assert.True(MyProject.Forms.Colorpicker.Visible)
        Assert.Equal("0x000000FF", main.Color.Text)
        main.ColorBoxButton.PerformClick()
        Assert.True(MyProject.Forms.Boxpicker.Visible)
        Assert.Equal("0x000000FF", main.ColorBox.Text)
    End Sub
End Class
