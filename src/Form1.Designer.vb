<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Lin1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Diain1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.win = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.wout = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Lout1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tout = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lenout = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Wlenout = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Diain2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Lenin = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tin = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Lout2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Lin2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Ohmout = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Freqin = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Ohmin = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Lout3 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Label1.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Label1.Location = New System.Drawing.Point(136, 7)
        Label1.Margin = New System.Windows.Forms.Padding(0)
        Label1.MaximumSize = New System.Drawing.Size(150, 31)
        Label1.MinimumSize = New System.Drawing.Size(150, 31)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(150, 31)
        Label1.TabIndex = 1
        Label1.Text = "Coil Design"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.MaximumSize = New System.Drawing.Size(430, 385)
        Me.TableLayoutPanel1.MinimumSize = New System.Drawing.Size(430, 385)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 81.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 19.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(430, 385)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(18, 48)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.MaximumSize = New System.Drawing.Size(154, 21)
        Me.Label2.MinimumSize = New System.Drawing.Size(154, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(154, 21)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Desired Inductance"
        '
        'Lin1
        '
        Me.Lin1.BackColor = System.Drawing.Color.White
        Me.Lin1.Location = New System.Drawing.Point(175, 45)
        Me.Lin1.Margin = New System.Windows.Forms.Padding(0)
        Me.Lin1.MaximumSize = New System.Drawing.Size(70, 29)
        Me.Lin1.MaxLength = 5
        Me.Lin1.MinimumSize = New System.Drawing.Size(70, 29)
        Me.Lin1.Name = "Lin1"
        Me.Lin1.Size = New System.Drawing.Size(70, 29)
        Me.Lin1.TabIndex = 2
        Me.Lin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lin1.WordWrap = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(250, 48)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.MaximumSize = New System.Drawing.Size(129, 21)
        Me.Label3.MinimumSize = New System.Drawing.Size(129, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 21)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "in MicroHenries"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(18, 85)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.MaximumSize = New System.Drawing.Size(112, 21)
        Me.Label4.MinimumSize = New System.Drawing.Size(112, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 21)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Coil Diameter"
        '
        'Diain1
        '
        Me.Diain1.BackColor = System.Drawing.Color.White
        Me.Diain1.Location = New System.Drawing.Point(133, 82)
        Me.Diain1.Margin = New System.Windows.Forms.Padding(0)
        Me.Diain1.MaximumSize = New System.Drawing.Size(70, 29)
        Me.Diain1.MaxLength = 6
        Me.Diain1.MinimumSize = New System.Drawing.Size(70, 29)
        Me.Diain1.Name = "Diain1"
        Me.Diain1.Size = New System.Drawing.Size(70, 29)
        Me.Diain1.TabIndex = 3
        Me.Diain1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Diain1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(210, 85)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.MaximumSize = New System.Drawing.Size(75, 21)
        Me.Label5.MinimumSize = New System.Drawing.Size(75, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 21)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "in inches"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(18, 123)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.MaximumSize = New System.Drawing.Size(90, 21)
        Me.Label6.MinimumSize = New System.Drawing.Size(90, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 21)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Wire Gage"
        '
        'win
        '
        Me.win.BackColor = System.Drawing.Color.White
        Me.win.Location = New System.Drawing.Point(115, 120)
        Me.win.Margin = New System.Windows.Forms.Padding(0)
        Me.win.MaximumSize = New System.Drawing.Size(30, 29)
        Me.win.MaxLength = 3
        Me.win.MinimumSize = New System.Drawing.Size(30, 29)
        Me.win.Name = "win"
        Me.win.Size = New System.Drawing.Size(30, 29)
        Me.win.TabIndex = 4
        Me.win.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.win.WordWrap = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(150, 123)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.MaximumSize = New System.Drawing.Size(117, 21)
        Me.Label7.MinimumSize = New System.Drawing.Size(117, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 21)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Wire Diameter"
        '
        'wout
        '
        Me.wout.AutoSize = True
        Me.wout.BackColor = System.Drawing.Color.LightGray
        Me.wout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.wout.ForeColor = System.Drawing.Color.Magenta
        Me.wout.Location = New System.Drawing.Point(265, 123)
        Me.wout.Margin = New System.Windows.Forms.Padding(0)
        Me.wout.MaximumSize = New System.Drawing.Size(66, 23)
        Me.wout.MinimumSize = New System.Drawing.Size(66, 23)
        Me.wout.Name = "wout"
        Me.wout.Size = New System.Drawing.Size(66, 23)
        Me.wout.TabIndex = 8
        Me.wout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(335, 125)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.MaximumSize = New System.Drawing.Size(75, 21)
        Me.Label8.MinimumSize = New System.Drawing.Size(75, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 21)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "in inches"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(18, 160)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.MaximumSize = New System.Drawing.Size(175, 21)
        Me.Label9.MinimumSize = New System.Drawing.Size(175, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(175, 21)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Calculated Inductance"
        '
        'Lout1
        '
        Me.Lout1.AutoSize = True
        Me.Lout1.BackColor = System.Drawing.Color.LightGray
        Me.Lout1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lout1.ForeColor = System.Drawing.Color.Magenta
        Me.Lout1.Location = New System.Drawing.Point(195, 160)
        Me.Lout1.Margin = New System.Windows.Forms.Padding(0)
        Me.Lout1.MaximumSize = New System.Drawing.Size(217, 23)
        Me.Lout1.MinimumSize = New System.Drawing.Size(217, 23)
        Me.Lout1.Name = "Lout1"
        Me.Lout1.Size = New System.Drawing.Size(217, 23)
        Me.Lout1.TabIndex = 11
        Me.Lout1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(18, 195)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.MaximumSize = New System.Drawing.Size(140, 21)
        Me.Label10.MinimumSize = New System.Drawing.Size(140, 21)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(140, 21)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Number of Turns"
        '
        'Tout
        '
        Me.Tout.AutoSize = True
        Me.Tout.BackColor = System.Drawing.Color.LightGray
        Me.Tout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Tout.ForeColor = System.Drawing.Color.Magenta
        Me.Tout.Location = New System.Drawing.Point(160, 195)
        Me.Tout.Margin = New System.Windows.Forms.Padding(0)
        Me.Tout.MaximumSize = New System.Drawing.Size(57, 23)
        Me.Tout.MinimumSize = New System.Drawing.Size(57, 23)
        Me.Tout.Name = "Tout"
        Me.Tout.Size = New System.Drawing.Size(57, 23)
        Me.Tout.TabIndex = 13
        Me.Tout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(18, 235)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.MaximumSize = New System.Drawing.Size(97, 21)
        Me.Label11.MinimumSize = New System.Drawing.Size(97, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 21)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Coil Length"
        '
        'Lenout
        '
        Me.Lenout.AutoSize = True
        Me.Lenout.BackColor = System.Drawing.Color.LightGray
        Me.Lenout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lenout.ForeColor = System.Drawing.Color.Magenta
        Me.Lenout.Location = New System.Drawing.Point(115, 235)
        Me.Lenout.Margin = New System.Windows.Forms.Padding(0)
        Me.Lenout.MaximumSize = New System.Drawing.Size(192, 23)
        Me.Lenout.MinimumSize = New System.Drawing.Size(192, 23)
        Me.Lenout.Name = "Lenout"
        Me.Lenout.Size = New System.Drawing.Size(192, 23)
        Me.Lenout.TabIndex = 15
        Me.Lenout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(313, 235)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.MaximumSize = New System.Drawing.Size(75, 21)
        Me.Label12.MinimumSize = New System.Drawing.Size(75, 21)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 21)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "in inches"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(18, 275)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.MaximumSize = New System.Drawing.Size(184, 21)
        Me.Label13.MinimumSize = New System.Drawing.Size(184, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(184, 21)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Length of wire required"
        '
        'Wlenout
        '
        Me.Wlenout.AutoSize = True
        Me.Wlenout.BackColor = System.Drawing.Color.LightGray
        Me.Wlenout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Wlenout.ForeColor = System.Drawing.Color.Magenta
        Me.Wlenout.Location = New System.Drawing.Point(202, 274)
        Me.Wlenout.Margin = New System.Windows.Forms.Padding(0)
        Me.Wlenout.MaximumSize = New System.Drawing.Size(125, 23)
        Me.Wlenout.MinimumSize = New System.Drawing.Size(125, 23)
        Me.Wlenout.Name = "Wlenout"
        Me.Wlenout.Size = New System.Drawing.Size(125, 23)
        Me.Wlenout.TabIndex = 18
        Me.Wlenout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(335, 275)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.MaximumSize = New System.Drawing.Size(75, 21)
        Me.Label14.MinimumSize = New System.Drawing.Size(75, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 21)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "in inches"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(10, 324)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 55)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Program Description"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(150, 324)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 55)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Calculate"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(290, 324)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.MaximumSize = New System.Drawing.Size(135, 55)
        Me.Button3.MinimumSize = New System.Drawing.Size(135, 55)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(135, 55)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Clear All Inputs"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(435, 3)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.MaximumSize = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel2.MinimumSize = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel2.TabIndex = 20
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(435, 195)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.MaximumSize = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel3.MinimumSize = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 190.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(410, 192)
        Me.TableLayoutPanel3.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(560, 7)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.MaximumSize = New System.Drawing.Size(200, 31)
        Me.Label15.MinimumSize = New System.Drawing.Size(200, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 31)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "Coil Inductance"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(448, 48)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.MaximumSize = New System.Drawing.Size(109, 21)
        Me.Label16.MinimumSize = New System.Drawing.Size(109, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 21)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Coil diameter"
        '
        'Diain2
        '
        Me.Diain2.BackColor = System.Drawing.Color.White
        Me.Diain2.Location = New System.Drawing.Point(557, 45)
        Me.Diain2.Margin = New System.Windows.Forms.Padding(0)
        Me.Diain2.MaximumSize = New System.Drawing.Size(70, 29)
        Me.Diain2.MaxLength = 6
        Me.Diain2.MinimumSize = New System.Drawing.Size(70, 29)
        Me.Diain2.Name = "Diain2"
        Me.Diain2.Size = New System.Drawing.Size(70, 29)
        Me.Diain2.TabIndex = 6
        Me.Diain2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Diain2.WordWrap = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(630, 48)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.MaximumSize = New System.Drawing.Size(97, 21)
        Me.Label17.MinimumSize = New System.Drawing.Size(97, 21)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 21)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Coil Length"
        '
        'Lenin
        '
        Me.Lenin.BackColor = System.Drawing.Color.White
        Me.Lenin.Location = New System.Drawing.Point(730, 45)
        Me.Lenin.Margin = New System.Windows.Forms.Padding(0)
        Me.Lenin.MaximumSize = New System.Drawing.Size(90, 29)
        Me.Lenin.MaxLength = 9
        Me.Lenin.MinimumSize = New System.Drawing.Size(90, 29)
        Me.Lenin.Name = "Lenin"
        Me.Lenin.Size = New System.Drawing.Size(90, 29)
        Me.Lenin.TabIndex = 7
        Me.Lenin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lenin.WordWrap = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(448, 85)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.MaximumSize = New System.Drawing.Size(133, 21)
        Me.Label18.MinimumSize = New System.Drawing.Size(133, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 21)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Number of turns"
        '
        'Tin
        '
        Me.Tin.BackColor = System.Drawing.Color.White
        Me.Tin.Location = New System.Drawing.Point(585, 82)
        Me.Tin.Margin = New System.Windows.Forms.Padding(0)
        Me.Tin.MaximumSize = New System.Drawing.Size(60, 29)
        Me.Tin.MaxLength = 7
        Me.Tin.MinimumSize = New System.Drawing.Size(60, 29)
        Me.Tin.Name = "Tin"
        Me.Tin.Size = New System.Drawing.Size(60, 29)
        Me.Tin.TabIndex = 8
        Me.Tin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tin.WordWrap = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Location = New System.Drawing.Point(690, 83)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.MaximumSize = New System.Drawing.Size(100, 29)
        Me.Button4.MinimumSize = New System.Drawing.Size(100, 29)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 29)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Calculate"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(448, 125)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.MaximumSize = New System.Drawing.Size(92, 21)
        Me.Label19.MinimumSize = New System.Drawing.Size(92, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 21)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Inductance"
        '
        'Lout2
        '
        Me.Lout2.AutoSize = True
        Me.Lout2.BackColor = System.Drawing.Color.LightGray
        Me.Lout2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lout2.ForeColor = System.Drawing.Color.Magenta
        Me.Lout2.Location = New System.Drawing.Point(540, 125)
        Me.Lout2.Margin = New System.Windows.Forms.Padding(0)
        Me.Lout2.MaximumSize = New System.Drawing.Size(231, 23)
        Me.Lout2.MinimumSize = New System.Drawing.Size(231, 23)
        Me.Lout2.Name = "Lout2"
        Me.Lout2.Size = New System.Drawing.Size(231, 23)
        Me.Lout2.TabIndex = 27
        Me.Lout2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(448, 160)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.MaximumSize = New System.Drawing.Size(349, 21)
        Me.Label20.MinimumSize = New System.Drawing.Size(349, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(349, 21)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "All measurements in inches and MicroHenries"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(585, 202)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.MaximumSize = New System.Drawing.Size(134, 31)
        Me.Label21.MinimumSize = New System.Drawing.Size(134, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(134, 31)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Reactance"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(448, 235)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.MaximumSize = New System.Drawing.Size(92, 21)
        Me.Label22.MinimumSize = New System.Drawing.Size(92, 21)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 21)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Inductance"
        '
        'Lin2
        '
        Me.Lin2.BackColor = System.Drawing.Color.White
        Me.Lin2.Location = New System.Drawing.Point(540, 232)
        Me.Lin2.Margin = New System.Windows.Forms.Padding(0)
        Me.Lin2.MaximumSize = New System.Drawing.Size(100, 29)
        Me.Lin2.MaxLength = 16
        Me.Lin2.MinimumSize = New System.Drawing.Size(100, 29)
        Me.Lin2.Name = "Lin2"
        Me.Lin2.Size = New System.Drawing.Size(100, 29)
        Me.Lin2.TabIndex = 10
        Me.Lin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Lin2.WordWrap = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(645, 235)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.MaximumSize = New System.Drawing.Size(75, 21)
        Me.Label23.MinimumSize = New System.Drawing.Size(75, 21)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 21)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "to Ohms"
        '
        'Ohmout
        '
        Me.Ohmout.AutoSize = True
        Me.Ohmout.BackColor = System.Drawing.Color.LightGray
        Me.Ohmout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Ohmout.ForeColor = System.Drawing.Color.Magenta
        Me.Ohmout.Location = New System.Drawing.Point(720, 235)
        Me.Ohmout.Margin = New System.Windows.Forms.Padding(0)
        Me.Ohmout.MaximumSize = New System.Drawing.Size(105, 23)
        Me.Ohmout.MinimumSize = New System.Drawing.Size(105, 23)
        Me.Ohmout.Name = "Ohmout"
        Me.Ohmout.Size = New System.Drawing.Size(105, 23)
        Me.Ohmout.TabIndex = 32
        Me.Ohmout.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(448, 270)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.MaximumSize = New System.Drawing.Size(193, 21)
        Me.Label25.MinimumSize = New System.Drawing.Size(193, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(193, 21)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Frequency in MegaHertz"
        '
        'Freqin
        '
        Me.Freqin.BackColor = System.Drawing.Color.White
        Me.Freqin.Location = New System.Drawing.Point(645, 267)
        Me.Freqin.Margin = New System.Windows.Forms.Padding(0)
        Me.Freqin.MaximumSize = New System.Drawing.Size(183, 29)
        Me.Freqin.MaxLength = 20
        Me.Freqin.MinimumSize = New System.Drawing.Size(183, 29)
        Me.Freqin.Name = "Freqin"
        Me.Freqin.Size = New System.Drawing.Size(183, 29)
        Me.Freqin.TabIndex = 11
        Me.Freqin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Freqin.WordWrap = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(448, 308)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.MaximumSize = New System.Drawing.Size(55, 21)
        Me.Label24.MinimumSize = New System.Drawing.Size(55, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 21)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Ohms"
        '
        'Ohmin
        '
        Me.Ohmin.BackColor = System.Drawing.Color.White
        Me.Ohmin.Location = New System.Drawing.Point(503, 304)
        Me.Ohmin.Margin = New System.Windows.Forms.Padding(0)
        Me.Ohmin.MaximumSize = New System.Drawing.Size(100, 29)
        Me.Ohmin.MaxLength = 8
        Me.Ohmin.MinimumSize = New System.Drawing.Size(100, 29)
        Me.Ohmin.Name = "Ohmin"
        Me.Ohmin.Size = New System.Drawing.Size(100, 29)
        Me.Ohmin.TabIndex = 12
        Me.Ohmin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ohmin.WordWrap = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(605, 308)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.MaximumSize = New System.Drawing.Size(112, 21)
        Me.Label26.MinimumSize = New System.Drawing.Size(112, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(112, 21)
        Me.Label26.TabIndex = 35
        Me.Label26.Text = "to Inductance"
        '
        'Lout3
        '
        Me.Lout3.AutoSize = True
        Me.Lout3.BackColor = System.Drawing.Color.LightGray
        Me.Lout3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lout3.ForeColor = System.Drawing.Color.Magenta
        Me.Lout3.Location = New System.Drawing.Point(715, 308)
        Me.Lout3.Margin = New System.Windows.Forms.Padding(0)
        Me.Lout3.MaximumSize = New System.Drawing.Size(111, 23)
        Me.Lout3.MinimumSize = New System.Drawing.Size(111, 23)
        Me.Lout3.Name = "Lout3"
        Me.Lout3.Size = New System.Drawing.Size(111, 23)
        Me.Lout3.TabIndex = 36
        Me.Lout3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(448, 350)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.MaximumSize = New System.Drawing.Size(224, 21)
        Me.Label27.MinimumSize = New System.Drawing.Size(224, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(224, 21)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Inductance in MicroHeneries"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(690, 345)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.MaximumSize = New System.Drawing.Size(100, 29)
        Me.Button5.MinimumSize = New System.Drawing.Size(100, 29)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 29)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Calculate"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 390)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Lout3)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Ohmin)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Freqin)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Ohmout)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Lin2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Lout2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Tin)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Lenin)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Diain2)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Wlenout)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Lenout)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Tout)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Lout1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.wout)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.win)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Diain1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Lin1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(856, 424)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(856, 424)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inductance Math"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lin1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Diain1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents win As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents wout As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Lout1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Tout As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Lenout As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Wlenout As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Diain2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Lenin As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Tin As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Lout2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Lin2 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Ohmout As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Freqin As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Ohmin As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Lout3 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button

End Class
