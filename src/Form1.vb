''' <summary>
''' Windows Forms calculator for air-core coils with three independent calculations. Button2_Click
''' finds the turns needed for a target inductance. Button4_Click gives inductance from diameter,
''' length and turns. Button5_Click converts between inductance and reactance at a frequency. Every
''' input box passes through TxtBxChk via the shared TxtBx field and is written back before use. The
''' turns path then runs in a fixed order: Button2_Click fills L, D and G, WireGage turns G into the
''' wire diameter W, and CalculatingLoop reads all four. Calculated outputs turn white, and
''' Button3_Click clears every box and greys the outputs again.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Untyped fields are Object, so all arithmetic and comparisons on them are late-bound
    ''' conversions of text.
    ''' </summary>
    Public L
    Public D
    Public G
    Public W
    ''' <summary>
    ''' TxtBx carries a text value into TxtBxChk and back out; an empty value on return means the
    ''' input was refused and the message already shown.
    ''' </summary>
    Public TxtBx

    Private Sub Button1_Click() Handles Button1.Click
        Info.Show()
    End Sub

    Private Sub Button2_Click() Handles Button2.Click
        ' Calculate number of turns
        ' Check input
        If Lin1.Text = "" Then MsgBox("There isn't an inductance input.", vbExclamation, "Input Error") : Exit Sub
        ' Each input is checked and written back before the next is read, so the empty test that
        ' follows stops on refused text without a second message.
        TxtBx = Lin1.Text
        Call TxtBxChk()
        Lin1.Text = TxtBx
        If Lin1.Text = "" Then Exit Sub
        If Diain1.Text = "" Then MsgBox("There isn't an coil diameter input.", vbExclamation, "Input Error") : Exit Sub
        TxtBx = Diain1.Text
        Call TxtBxChk()
        Diain1.Text = TxtBx
        If Diain1.Text = "" Then Exit Sub
        ' The comparison is numeric, so "0", "0.0" or "00" all stop here.
        If Diain1.Text = 0 Then MsgBox("The coil diameter must be more than zero.", vbExclamation, "Input Error") : Exit Sub
        If win.Text = "" Then MsgBox("There isn't a wire gage input!", vbExclamation, "Input Error") : wout.Text = "" : Exit Sub
        TxtBx = win.Text
        Call TxtBxChk()
        win.Text = TxtBx
        If win.Text = "" Then Exit Sub
        ' Assign characters to variable
        L = Lin1.Text
        D = Diain1.Text
        G = win.Text

        ' On a bad gage WireGage has already shown its message and emptied G, which is the only
        ' signal to stop before W is used.
        Call WireGage()
        If G = "" Then Exit Sub
        wout.Text = W
        Call CalculatingLoop()

    End Sub

#Region "Wire Gage"
    Private Sub WireGage()
        ' Wire Gage in Diameters (inches)
        ' W stays Nothing for a gage that is not in the table.
        W = Nothing

        'Wire Gage Range 1 and smaller
        If G = "0" Then W = 0.25
        ' Gages 1 to 7 are refused, and G and W are emptied along with the box so Button2_Click
        ' stops.
        If G = "1" Then MsgBox("1 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "2" Then MsgBox("2 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "3" Then MsgBox("3 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "4" Then MsgBox("4 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "5" Then MsgBox("5 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "6" Then MsgBox("6 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "7" Then MsgBox("7 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub

        'Wire Gages from 8 to 40
        If G = "8" Then W = 0.1318 : G = "08"
        If G = "9" Then W = 0.1176 : G = "09"
        If G = "10" Then W = 0.105
        If G = "11" Then W = 0.0937
        If G = "12" Then W = 0.0837
        If G = "13" Then W = 0.0748
        If G = "14" Then W = 0.0673
        If G = "15" Then W = 0.0601
        If G = "16" Then W = 0.0537
        If G = "17" Then W = 0.0481
        If G = "18" Then W = 0.0429
        If G = "19" Then W = 0.0384
        If G = "20" Then W = 0.0343
        If G = "21" Then W = 0.0307
        If G = "22" Then W = 0.0274
        If G = "23" Then W = 0.0246
        If G = "24" Then W = 0.022
        If G = "25" Then W = 0.0197
        If G = "26" Then W = 0.0176
        If G = "27" Then W = 0.0158
        If G = "28" Then W = 0.0142
        If G = "29" Then W = 0.0128
        If G = "30" Then W = 0.0114
        If G = "31" Then W = 0.0102
        If G = "32" Then W = 0.0092
        If G = "33" Then W = 0.0082
        If G = "34" Then W = 0.0073
        If G = "35" Then W = 0.0065
        If G = "36" Then W = 0.0058
        If G = "37" Then W = 0.0053
        If G = "38" Then W = 0.0047
        If G = "39" Then W = 0.0041
        If G = "40" Then W = 0.0037
        ' A text comparison: "41" to "99" are caught here, but three-digit values such as "100"
        ' sort below "40" and fall through to the Nothing check.
        If G > "40" Then MsgBox("Greater than 40 is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        ' Any text not matched above, such as "100", "00" or "12.5", leaves W as Nothing.
        If W Is Nothing Then MsgBox(G & " is not a valid Wire gage!", vbExclamation, "Wire Gage Error") : win.Text = "" : G = "" : W = "" : Exit Sub
        If G = "08" Then G = "8"
        If G = "09" Then G = "9"
    End Sub
#End Region

    Private Sub Button3_Click() Handles Button3.Click
        ' Set All Inputs and Outputs to null values
        Lin1.Text = ""
        Diain1.Text = ""
        win.Text = ""
        wout.Text = ""
        Lout1.Text = ""
        Tout.Text = ""
        Lenout.Text = ""
        Wlenout.Text = ""
        Lin2.Text = ""
        Ohmout.Text = ""
        Diain2.Text = ""
        Lenin.Text = ""
        Tin.Text = ""
        Lout2.Text = ""
        Lout3.Text = ""
        Ohmin.Text = ""
        Freqin.Text = ""
        ' Grey marks results as stale; each calculation turns only its own outputs white.
        wout.BackColor = Color.LightGray
        Lout1.BackColor = Color.LightGray
        Tout.BackColor = Color.LightGray
        Lenout.BackColor = Color.LightGray
        Wlenout.BackColor = Color.LightGray
        Ohmout.BackColor = Color.LightGray
        Lout2.BackColor = Color.LightGray
        Lout3.BackColor = Color.LightGray
    End Sub

#Region "Calculating Loop"
    Private Sub CalculatingLoop()
        ' Calculate the number of turns for the desired inductance
        ' Loop Calculation
        ' Outgoing variable is T
        Dim I As Object
        Dim T As Object

        ' Turns Guess

        T = 1

        ' Starting guess, where later lines override earlier ones, so their order matters.
        ' Example: D = 0.5 with G = "20" gives 2 at D < 0.7, then 1 at G > 12, 3 at D < 0.57, 5 at
        ' G > 13 and finally 8 at G > 16.
        If D < 1 Then T = 1
        If D < 0.7 Then T = 2
        If G > 12 Then T = 1
        If D < 0.57 Then T = 3
        If D < 0.425 Then T = 3
        If D < 0.375 Then T = 4
        If D < 0.325 Then T = 5
        If D < 0.28 Then T = 6
        If G > 13 Then T = 5
        If D < 0.173 Then T = 9
        If G > 16 Then T = 8
        If D < 0.125 Then T = 10
        If G > 21 Then T = 9

        ' Desired inductance as a number
        L = Lin1.Text + 80 - 80
        I = 0
        ' T is raised before each evaluation, so the first count tried is the guess plus one. The
        ' loop ends at the first T whose inductance reaches L. For L of zero or less the body
        ' never runs, and the outputs keep their old text while still turning white.
        Do While L > I
            ' Add a turn
            T = T + 1

            ' Calculate the output for this values
            I = ((D / 2) ^ 2 * T ^ 2) / (9 * (D / 2) + 10 * (T * W))

            Lout1.Text = I
            Tout.Text = T
            Lenout.Text = (T * W)
            ' Each turn uses one circumference of wire, 3.14159 × D.
            Wlenout.Text = (T * (3.14159 * D))

        Loop

        ' Change background color of output
        wout.BackColor = Color.White
        Lout1.BackColor = Color.White
        Tout.BackColor = Color.White
        Lenout.BackColor = Color.White
        Wlenout.BackColor = Color.White

    End Sub
#End Region

    Private Sub Button4_Click() Handles Button4.Click
        ' Calculate inductance
        ' Check input
        If Diain2.Text = "" Then MsgBox("There isn't a coil diameter input.", vbExclamation, "Input Error") : Exit Sub
        TxtBx = Diain2.Text
        Call TxtBxChk()
        Diain2.Text = TxtBx
        If Diain2.Text = "" Then Exit Sub
        If Lenin.Text = "" Then MsgBox("There isn't a coil length input.", vbExclamation, "Input Error") : Exit Sub
        TxtBx = Lenin.Text
        Call TxtBxChk()
        Lenin.Text = TxtBx
        If Lenin.Text = "" Then Exit Sub
        If Tin.Text = "" Then MsgBox("There isn't a turns input.", vbExclamation, "Input Error") : Exit Sub
        TxtBx = Tin.Text
        Call TxtBxChk()
        Tin.Text = TxtBx
        If Tin.Text = "" Then Exit Sub
        ' Radius is half the diameter. Example: diameter 1, length 1 and 10 turns give 0.25 × 100
        ' / (4.5 + 10) ≈ 1.724.
        Lout2.Text = (Diain2.Text / 2) ^ 2 * Tin.Text ^ 2 / (9 * (Diain2.Text / 2) + 10 * Lenin.Text)
        Lout2.BackColor = Color.White
    End Sub

    Private Sub Button5_Click() Handles Button5.Click
        ' Calculate Reactance and Inductance
        ' Reactance in Ohms = L * (6.28318 * Frequency in Mhz)
        ' Inductance in microhenries = Ohms/(6.28318 * in Mhz frequency)

        If Lin2.Text = "" Then Lin2.Text = 0
        TxtBx = Lin2.Text
        Call TxtBxChk()
        Lin2.Text = TxtBx
        If Lin2.Text = "" Then Exit Sub
        If Ohmin.Text = "" Then Ohmin.Text = "0"
        TxtBx = Ohmin.Text
        Call TxtBxChk()
        Ohmin.Text = TxtBx
        If Ohmin.Text = "" Then Exit Sub
        If Freqin.Text = "" Then MsgBox("You must enter a frequency!", vbExclamation, "Input Error") : Exit Sub
        TxtBx = Freqin.Text
        Call TxtBxChk()
        Freqin.Text = TxtBx
        If Freqin.Text = "" Then Exit Sub
        ' Example: at 10 MHz, 1 µH gives 62.8318 ohms, and entering 62.8318 ohms at 10 MHz gives
        ' back 1.
        Ohmout.Text = 6.28318 * Freqin.Text * Lin2.Text
        Lout3.Text = Ohmin.Text / (6.28318 * Freqin.Text)
        Ohmout.BackColor = Color.White
        Lout3.BackColor = Color.White
    End Sub

#Region "Text Box Checking"
    ''' <summary>
    ''' Only '.' and the digits 0 to 9 pass, since they are the only characters between "-" and ":"
    ''' apart from "/", and the whole text must then read as a number. TxtBx is both input and
    ''' output and is set to "" on rejection.
    ''' </summary>
    Private Sub TxtBxChk()
        ' Check the inputs for invalid characters
        Dim J As Object
        Dim K As Object
        ' J counts the characters still to check, and K is the 1-based position read by Mid.
        J = Len(TxtBx)
        K = 0
        Do
            J = J - 1
            K = K + 1
            Dim C As Object = Mid(TxtBx, K, 1)
            ' The first refused character ends the check with a message and an empty TxtBx, so
            ' signs, spaces and exponents can never be entered.
            If C <= "-"c Then
                MsgBox("You must enter a number.", vbOKCancel + vbQuestion + vbCritical, "Input Error")
                TxtBx = ""
                Exit Sub
            ElseIf C = "/"c Then
                MsgBox("You must enter a number.", vbOKCancel + vbQuestion + vbCritical, "Input Error")
                TxtBx = ""
                Exit Sub
            ElseIf C >= ":"c Then
                MsgBox("You must enter a number.", vbOKCancel + vbQuestion + vbCritical, "Input Error")
                TxtBx = ""
                Exit Sub
            End If
        Loop While J <> 0
        ' A lone "." or a second "." passes the loop above, but is not a number.
        If Not IsNumeric(TxtBx) Then MsgBox("You must enter a number.", vbOKCancel + vbQuestion + vbCritical, "Input Error") : TxtBx = ""
    End Sub
#End Region

End Class
