' Drives Form1 as a user does: fill its boxes, click its buttons, read its labels.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test drives a fresh Form1, and Dispose
    ''' closes it afterwards.
    ''' </summary>
    Private ReadOnly Main As New Form1()

    Public Sub New()
        ' Showing the form puts it in Application.OpenForms, where ClickThroughMessages treats
        ' every other open form as a message box.
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because each Close removes a form from OpenForms while the
        ' loop runs.
        For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Open.Close()
        Next
    End Sub

    ' Clicks the button and closes each message box that the click raises; returns their titles.
    Private Function ClickThroughMessages(Button As Button) As List(Of String)
        Dim Titles As New List(Of String)
        ' This Windows Forms timer ticks only while messages are pumped, so during the synchronous
        ' PerformClick it fires only inside a modal loop, such as a shown box.
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick,
            Sub()
                ' Any open form other than Main counts, so an open Info window would also be
                ' recorded and closed.
                Dim Box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(Open) Open IsNot Main)
                If Box IsNot Nothing Then Titles.Add(Box.Text) : Box.Close()
            End Sub
        Closer.Start()
        Button.PerformClick()
        ' Disposing stops the timer, so it cannot close windows in later steps of the test.
        Closer.Dispose()
        Return Titles
    End Function

    <Fact>
    Public Sub ProgramDescriptionOpensInfoAgainAfterItIsClosed()
        ' Two rounds check that a closed Info can reopen; Single fails if none or two are open.
        For Click As Integer = 1 To 2
            Main.Button1.PerformClick()
            Dim Window As Info = Application.OpenForms.OfType(Of Info)().Single()
            Assert.Equal("Program Description", Window.Text)
            Assert.Contains("Coil Design", Window.TextBox1.Text)
            Window.Close()
        Next
    End Sub

    <Fact>
    Public Sub CoilDesignGivesWireTurnsInductanceAndLengths()
        Main.Lin1.Text = "1.5" : Main.Diain1.Text = "0.5" : Main.win.Text = "22"
        Main.Button2.PerformClick()
        ' The expected values agree with each other: 0.3288 is 12 × 0.0274, 18.84954 is 12 ×
        ' 3.14159 × 0.5, and 1.62513542795233 is 0.5² × 12² / (18 × 0.5 + 40 × 0.3288).
        Assert.Equal({"0.0274", "1.62513542795233", "12", "0.3288", "18.84954"},
                     {Main.wout.Text, Main.Lout1.Text, Main.Tout.Text, Main.Lenout.Text, Main.Wlenout.Text})
        Assert.Equal(Color.White, Main.Lout1.BackColor)
    End Sub

    <Fact>
    Public Sub CoilDesignRefusesACoilDiameterOfZero()
        Main.Lin1.Text = "1.5" : Main.Diain1.Text = "0" : Main.win.Text = "22"
        Assert.Equal({"Input Error"}, ClickThroughMessages(Main.Button2))
        Assert.Equal("", Main.Tout.Text)
    End Sub

    <Fact>
    Public Sub ClearAllInputsEmptiesEveryFieldAndGreysTheOutputs()
        Main.Lin1.Text = "1.5" : Main.Diain1.Text = "0.5" : Main.win.Text = "22"
        Main.Button2.PerformClick()
        Main.Diain2.Text = "1" : Main.Lenin.Text = "1" : Main.Tin.Text = "10"
        Main.Button4.PerformClick()
        Main.Lin2.Text = "2" : Main.Ohmin.Text = "3" : Main.Freqin.Text = "10"
        Main.Button5.PerformClick()
        Main.Button3.PerformClick()
        Dim Outputs As Label() = {Main.wout, Main.Lout1, Main.Tout, Main.Lenout, Main.Wlenout, Main.Lout2, Main.Ohmout, Main.Lout3}
        Dim Inputs As TextBox() = {Main.Lin1, Main.Diain1, Main.win, Main.Diain2, Main.Lenin, Main.Tin, Main.Lin2, Main.Ohmin, Main.Freqin}
        ' Comparing colour names lets one assertion cover text and colour of each label.
        Assert.All(Outputs, Sub(Output) Assert.Equal({"", Color.LightGray.Name}, {Output.Text, Output.BackColor.Name}))
        Assert.All(Inputs, Sub(Input) Assert.Equal("", Input.Text))
    End Sub

    <Fact>
    Public Sub CoilInductanceGivesTheInductance()
        Main.Diain2.Text = "1" : Main.Lenin.Text = "1" : Main.Tin.Text = "10"
        Main.Button4.PerformClick()
        ' 1.72413793103448 is 100/58, that is 1² × 10² / (18 × 1 + 40 × 1).
        Assert.Equal("1.72413793103448", Main.Lout2.Text)
    End Sub

    <Fact>
    Public Sub ReactanceTurnsInductanceIntoOhmsAndOhmsIntoInductance()
        Main.Lin2.Text = "2" : Main.Freqin.Text = "10"
        Main.Button5.PerformClick()
        ' With Ohmin empty, 0 is expected in it and 125.6636, which is 2 × 3.14159 × 10 × 2, in
        ' Ohmout.
        Assert.Equal({"0", "125.6636", "0"}, {Main.Ohmin.Text, Main.Ohmout.Text, Main.Lout3.Text})
        Main.Lin2.Text = "" : Main.Ohmin.Text = "125.6636"
        Main.Button5.PerformClick()
        ' Reversed, the empty Lin2 gets 0 and Lout3 returns 2.
        Assert.Equal({"0", "0", "2"}, {Main.Lin2.Text, Main.Ohmout.Text, Main.Lout3.Text})
    End Sub

    <Fact>
    Public Sub EmptyRequiredBoxShowsInputErrorAndCalculatesNothing()
        ' Each step leaves required boxes empty: Lin1 here, Tin below, then Freqin and Ohmin.
        Main.Diain1.Text = "0.5" : Main.win.Text = "22"
        Assert.Equal({"Input Error"}, ClickThroughMessages(Main.Button2))
        Main.Diain2.Text = "1" : Main.Lenin.Text = "1"
        Assert.Equal({"Input Error"}, ClickThroughMessages(Main.Button4))
        Main.Lin2.Text = "2"
        Assert.Equal({"Input Error"}, ClickThroughMessages(Main.Button5))
        Assert.Equal({"", "", ""}, {Main.Tout.Text, Main.Lout2.Text, Main.Ohmout.Text})
    End Sub

    <Theory>
    <InlineData("1a")>
    <InlineData("-1")>
    <InlineData("1/2")>
    <InlineData(".")>
    Public Sub TxtBxChkRefusesAllButDigitsAndPointAndEmptiesTheBox(Entry As String)
        ' Each entry holds a non-digit character or only a point.
        Main.Diain2.Text = Entry : Main.Lenin.Text = "1" : Main.Tin.Text = "10"
        Assert.Equal({"Input Error"}, ClickThroughMessages(Main.Button4))
        Assert.Equal({"", ""}, {Main.Diain2.Text, Main.Lout2.Text})
    End Sub

    <Theory>
    <InlineData("5")>
    <InlineData("41")>
    <InlineData("100")>
    Public Sub WireGageOutsideTheTableIsRefusedAndEmptied(Gage As String)
        Main.Lin1.Text = "1.5" : Main.Diain1.Text = "0.5" : Main.win.Text = Gage
        Assert.Equal({"Wire Gage Error"}, ClickThroughMessages(Main.Button2))
        Assert.Equal({"", "", ""}, {Main.win.Text, Main.wout.Text, Main.Tout.Text})
    End Sub

End Class
