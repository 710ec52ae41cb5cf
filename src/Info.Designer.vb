<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Info
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Inductance Math designs air-core coils and works out their inductance and reactance." & vbCrLf & vbCrLf & _
            "Coil Design: enter the desired inductance in microhenries, the coil diameter in inches and a wire gage (0, or 8 to 40), " & _
            "then click Calculate. The program shows the wire's diameter, the number of turns and the inductance that they reach, " & _
            "the coil's length and the length of wire needed, in inches." & vbCrLf & vbCrLf & _
            "Coil Inductance: enter the coil's diameter and length in inches and its number of turns, then click Calculate " & _
            "for its inductance in microhenries." & vbCrLf & vbCrLf & _
            "Reactance: enter a frequency in megahertz and click Calculate. An inductance in microhenries gives its reactance " & _
            "in ohms; ohms give the inductance that has that reactance. An empty inductance or ohms box is taken as 0." & vbCrLf & vbCrLf & _
            "Only the digits 0 to 9 and ""."" are accepted. Clear All Inputs empties every box."
        '
        'Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 440)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "Info"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Program Description"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
