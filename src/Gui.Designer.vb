<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gui
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Color = New System.Windows.Forms.TextBox()
        Me.ColorButton = New System.Windows.Forms.Button()
        Me.ColorBox = New System.Windows.Forms.TextBox()
        Me.ColorBoxButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Color
        '
        Me.Color.Location = New System.Drawing.Point(12, 14)
        Me.Color.Name = "Color"
        Me.Color.Size = New System.Drawing.Size(150, 20)
        Me.Color.TabIndex = 0
        '
        'ColorButton
        '
        Me.ColorButton.Location = New System.Drawing.Point(168, 12)
        Me.ColorButton.Name = "ColorButton"
        Me.ColorButton.Size = New System.Drawing.Size(90, 23)
        Me.ColorButton.TabIndex = 1
        Me.ColorButton.Text = "Colorpicker"
        '
        'ColorBox
        '
        Me.ColorBox.Location = New System.Drawing.Point(12, 43)
        Me.ColorBox.Name = "ColorBox"
        Me.ColorBox.Size = New System.Drawing.Size(150, 20)
        Me.ColorBox.TabIndex = 2
        '
        'ColorBoxButton
        '
        Me.ColorBoxButton.Location = New System.Drawing.Point(168, 41)
        Me.ColorBoxButton.Name = "ColorBoxButton"
        Me.ColorBoxButton.Size = New System.Drawing.Size(90, 23)
        Me.ColorBoxButton.TabIndex = 3
        Me.ColorBoxButton.Text = "Boxpicker"
        '
        'Gui
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(270, 76)
        Me.Controls.Add(Me.ColorBoxButton)
        Me.Controls.Add(Me.ColorBox)
        Me.Controls.Add(Me.ColorButton)
        Me.Controls.Add(Me.Color)
        Me.Name = "Gui"
        Me.Text = "Gui"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Color As System.Windows.Forms.TextBox
    Friend WithEvents ColorButton As System.Windows.Forms.Button
    Friend WithEvents ColorBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorBoxButton As System.Windows.Forms.Button
End Class
