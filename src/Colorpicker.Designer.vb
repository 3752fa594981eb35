<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Colorpicker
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
        Me.result = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Bluelabel = New System.Windows.Forms.Label()
        Me.Greenlabel = New System.Windows.Forms.Label()
        Me.Redlabel = New System.Windows.Forms.Label()
        Me.Preview = New System.Windows.Forms.PictureBox()
        Me.sbRed = New System.Windows.Forms.HScrollBar()
        Me.sbBlue = New System.Windows.Forms.HScrollBar()
        Me.sbGreen = New System.Windows.Forms.HScrollBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'result
        '
        Me.result.AutoSize = True
        Me.result.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.result.Location = New System.Drawing.Point(123, 170)
        Me.result.Name = "result"
        Me.result.Size = New System.Drawing.Size(76, 13)
        Me.result.TabIndex = 17
        Me.result.Text = "0x000000FF"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(77, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Result:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Blue"
        '
        'Bluelabel
        '
        Me.Bluelabel.AutoSize = True
        Me.Bluelabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Bluelabel.Location = New System.Drawing.Point(261, 140)
        Me.Bluelabel.Name = "Bluelabel"
        Me.Bluelabel.Size = New System.Drawing.Size(14, 13)
        Me.Bluelabel.TabIndex = 12
        Me.Bluelabel.Text = "0"
        '
        'Greenlabel
        '
        Me.Greenlabel.AutoSize = True
        Me.Greenlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Greenlabel.Location = New System.Drawing.Point(261, 119)
        Me.Greenlabel.Name = "Greenlabel"
        Me.Greenlabel.Size = New System.Drawing.Size(14, 13)
        Me.Greenlabel.TabIndex = 10
        Me.Greenlabel.Text = "0"
        '
        'Redlabel
        '
        Me.Redlabel.AutoSize = True
        Me.Redlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Redlabel.Location = New System.Drawing.Point(261, 98)
        Me.Redlabel.Name = "Redlabel"
        Me.Redlabel.Size = New System.Drawing.Size(14, 13)
        Me.Redlabel.TabIndex = 11
        Me.Redlabel.Text = "0"
        '
        'Preview
        '
        Me.Preview.BackColor = System.Drawing.Color.Black
        Me.Preview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Preview.Location = New System.Drawing.Point(31, 15)
        Me.Preview.Name = "Preview"
        Me.Preview.Size = New System.Drawing.Size(236, 65)
        Me.Preview.TabIndex = 9
        Me.Preview.TabStop = False
        '
        'sbRed
        '
        Me.sbRed.Location = New System.Drawing.Point(48, 94)
        Me.sbRed.Maximum = 264
        Me.sbRed.Name = "sbRed"
        Me.sbRed.Size = New System.Drawing.Size(210, 21)
        Me.sbRed.TabIndex = 6
        '
        'sbBlue
        '
        Me.sbBlue.Location = New System.Drawing.Point(48, 136)
        Me.sbBlue.Maximum = 264
        Me.sbBlue.Name = "sbBlue"
        Me.sbBlue.Size = New System.Drawing.Size(210, 21)
        Me.sbBlue.TabIndex = 7
        '
        'sbGreen
        '
        Me.sbGreen.Location = New System.Drawing.Point(48, 115)
        Me.sbGreen.Maximum = 264
        Me.sbGreen.Name = "sbGreen"
        Me.sbGreen.Size = New System.Drawing.Size(210, 21)
        Me.sbGreen.TabIndex = 8
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Red"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 123)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Green"
        '
        'Colorpicker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 198)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Bluelabel)
        Me.Controls.Add(Me.Greenlabel)
        Me.Controls.Add(Me.Redlabel)
        Me.Controls.Add(Me.Preview)
        Me.Controls.Add(Me.sbRed)
        Me.Controls.Add(Me.sbBlue)
        Me.Controls.Add(Me.sbGreen)
        Me.Name = "Colorpicker"
        Me.Text = "Vandor's Colorpicker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents result As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Bluelabel As System.Windows.Forms.Label
    Friend WithEvents Greenlabel As System.Windows.Forms.Label
    Friend WithEvents Redlabel As System.Windows.Forms.Label
    Friend WithEvents Preview As System.Windows.Forms.PictureBox
    Friend WithEvents sbRed As System.Windows.Forms.HScrollBar
    Friend WithEvents sbBlue As System.Windows.Forms.HScrollBar
    Friend WithEvents sbGreen As System.Windows.Forms.HScrollBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
