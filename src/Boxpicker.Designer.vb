<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Boxpicker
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
        Me.BoxPreview = New System.Windows.Forms.PictureBox
        Me.BoxLabel4 = New System.Windows.Forms.Label
        Me.BoxLabel5 = New System.Windows.Forms.Label
        Me.BoxLabel6 = New System.Windows.Forms.Label
        Me.boxsbRed = New System.Windows.Forms.HScrollBar
        Me.boxsbGreen = New System.Windows.Forms.HScrollBar
        Me.boxsbBlue = New System.Windows.Forms.HScrollBar
        Me.BoxRedlabel = New System.Windows.Forms.Label
        Me.BoxGreenlabel = New System.Windows.Forms.Label
        Me.BoxBlueLabel = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Boxresult = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'BoxPreview
        '
        Me.BoxPreview.BackColor = System.Drawing.Color.Black
        Me.BoxPreview.Location = New System.Drawing.Point(31, 15)
        Me.BoxPreview.Name = "BoxPreview"
        Me.BoxPreview.Size = New System.Drawing.Size(236, 65)
        Me.BoxPreview.TabIndex = 0
        Me.BoxPreview.TabStop = False
        '
        'BoxLabel4
        '
        Me.BoxLabel4.AutoSize = True
        Me.BoxLabel4.Location = New System.Drawing.Point(18, 102)
        Me.BoxLabel4.Name = "BoxLabel4"
        Me.BoxLabel4.Size = New System.Drawing.Size(27, 13)
        Me.BoxLabel4.TabIndex = 1
        Me.BoxLabel4.Text = "Red"
        '
        'BoxLabel5
        '
        Me.BoxLabel5.AutoSize = True
        Me.BoxLabel5.Location = New System.Drawing.Point(9, 123)
        Me.BoxLabel5.Name = "BoxLabel5"
        Me.BoxLabel5.Size = New System.Drawing.Size(36, 13)
        Me.BoxLabel5.TabIndex = 2
        Me.BoxLabel5.Text = "Green"
        '
        'BoxLabel6
        '
        Me.BoxLabel6.AutoSize = True
        Me.BoxLabel6.Location = New System.Drawing.Point(17, 144)
        Me.BoxLabel6.Name = "BoxLabel6"
        Me.BoxLabel6.Size = New System.Drawing.Size(28, 13)
        Me.BoxLabel6.TabIndex = 3
        Me.BoxLabel6.Text = "Blue"
        '
        'boxsbRed
        '
        Me.boxsbRed.Location = New System.Drawing.Point(48, 94)
        Me.boxsbRed.Maximum = 264
        Me.boxsbRed.Name = "boxsbRed"
        Me.boxsbRed.Size = New System.Drawing.Size(210, 21)
        Me.boxsbRed.TabIndex = 4
        '
        'boxsbGreen
        '
        Me.boxsbGreen.Location = New System.Drawing.Point(48, 115)
        Me.boxsbGreen.Maximum = 264
        Me.boxsbGreen.Name = "boxsbGreen"
        Me.boxsbGreen.Size = New System.Drawing.Size(210, 21)
        Me.boxsbGreen.TabIndex = 4
        '
        'boxsbBlue
        '
        Me.boxsbBlue.Location = New System.Drawing.Point(48, 136)
        Me.boxsbBlue.Maximum = 264
        Me.boxsbBlue.Name = "boxsbBlue"
        Me.boxsbBlue.Size = New System.Drawing.Size(210, 21)
        Me.boxsbBlue.TabIndex = 4
        '
        'BoxRedlabel
        '
        Me.BoxRedlabel.AutoSize = True
        Me.BoxRedlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.BoxRedlabel.Location = New System.Drawing.Point(261, 98)
        Me.BoxRedlabel.Name = "BoxRedlabel"
        Me.BoxRedlabel.Size = New System.Drawing.Size(14, 13)
        Me.BoxRedlabel.TabIndex = 5
        Me.BoxRedlabel.Text = "0"
        '
        'BoxGreenlabel
        '
        Me.BoxGreenlabel.AutoSize = True
        Me.BoxGreenlabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.BoxGreenlabel.Location = New System.Drawing.Point(261, 119)
        Me.BoxGreenlabel.Name = "BoxGreenlabel"
        Me.BoxGreenlabel.Size = New System.Drawing.Size(14, 13)
        Me.BoxGreenlabel.TabIndex = 5
        Me.BoxGreenlabel.Text = "0"
        '
        'BoxBlueLabel
        '
        Me.BoxBlueLabel.AutoSize = True
        Me.BoxBlueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.BoxBlueLabel.Location = New System.Drawing.Point(261, 140)
        Me.BoxBlueLabel.Name = "BoxBlueLabel"
        Me.BoxBlueLabel.Size = New System.Drawing.Size(14, 13)
        Me.BoxBlueLabel.TabIndex = 5
        Me.BoxBlueLabel.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(77, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Result:"
        '
        'Boxresult
        '
        Me.Boxresult.AutoSize = True
        Me.Boxresult.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(186, Byte))
        Me.Boxresult.Location = New System.Drawing.Point(123, 170)
        Me.Boxresult.Name = "Boxresult"
        Me.Boxresult.Size = New System.Drawing.Size(76, 13)
        Me.Boxresult.TabIndex = 7
        Me.Boxresult.Text = "0x000000FF"
        '
        'Boxpicker
        '
        Me.ClientSize = New System.Drawing.Size(287, 198)
        Me.Controls.Add(Me.Boxresult)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.BoxBlueLabel)
        Me.Controls.Add(Me.BoxGreenlabel)
        Me.Controls.Add(Me.BoxRedlabel)
        Me.Controls.Add(Me.boxsbBlue)
        Me.Controls.Add(Me.boxsbGreen)
        Me.Controls.Add(Me.boxsbRed)
        Me.Controls.Add(Me.BoxLabel6)
        Me.Controls.Add(Me.BoxLabel5)
        Me.Controls.Add(Me.BoxLabel4)
        Me.Controls.Add(Me.BoxPreview)
        Me.Name = "Boxpicker"
        Me.Text = "Colorfan's Colorpicker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sbGreen As System.Windows.Forms.HScrollBar
    Friend WithEvents sbBlue As System.Windows.Forms.HScrollBar
    Friend WithEvents sbRed As System.Windows.Forms.HScrollBar
    Friend WithEvents Preview As System.Windows.Forms.PictureBox
    Friend WithEvents Redlabel As System.Windows.Forms.Label
    Friend WithEvents Greenlabel As System.Windows.Forms.Label
    Friend WithEvents Bluelabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents result As System.Windows.Forms.Label
    Friend WithEvents BoxPreview As System.Windows.Forms.PictureBox
    Friend WithEvents BoxLabel4 As System.Windows.Forms.Label
    Friend WithEvents BoxLabel5 As System.Windows.Forms.Label
    Friend WithEvents BoxLabel6 As System.Windows.Forms.Label
    Friend WithEvents boxsbRed As System.Windows.Forms.HScrollBar
    Friend WithEvents boxsbGreen As System.Windows.Forms.HScrollBar
    Friend WithEvents boxsbBlue As System.Windows.Forms.HScrollBar
    Friend WithEvents BoxRedlabel As System.Windows.Forms.Label
    Friend WithEvents BoxGreenlabel As System.Windows.Forms.Label
    Friend WithEvents BoxBlueLabel As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Boxresult As System.Windows.Forms.Label
End Class
