''' <summary>
''' MainForm as Main builds it, shown, its controls clicked as a user would. The tests reach its
''' private controls and its ft, the FishFa30 stand-in, by name, and play the device through ft.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New MainForm

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    Private Function Member(ByVal name As String) As Object
        Return GetType(MainForm).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)
    End Function

    Private Function Ft() As FishFace
        Return Member("ft")
    End Function

    Private Sub Click(ByVal buttonName As String)
        Member(buttonName).PerformClick()
    End Sub

    Private Sub Connect(ByVal portButton As String)
        Member(portButton).Checked = True
        Click("button1")
    End Sub

    ' Runs the form's message loop until the condition holds, for two seconds at the most.
    Private Function Polled(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(2)
        Do Until condition() OrElse DateTime.Now > deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    <Theory>
    <InlineData("com3", Port.COM3, "COM3")>
    <InlineData("lpt2", Port.LPT2, "LPT2")>
    Public Sub VerbindenOpensTheCheckedPortAndStartsPolling(ByVal portButton As String, ByVal port As Port, ByVal portName As String)
        Connect(portButton)
        Assert.Equal(port, Ft().OpenPort.Value)
        Assert.Equal(Color.Green, Member("status").BackColor)
        Assert.Equal("Verbindung zu " & portName & " OK!", Member("status").Text)
        Assert.True(Member("timer1").Enabled)
    End Sub

    <Fact>
    Public Sub VerbindenWithNoPortCheckedOpensNothingAndKeepsTheStatus()
        Member("com1").Checked = False
        Click("button1")
        Assert.Null(Ft().OpenPort)
        Assert.Equal(Color.Red, Member("status").BackColor)
        Assert.Equal("Keine Verbindung zum Interface hergestellt!", Member("status").Text)
    End Sub

    <Fact>
    Public Sub TrennenStopsPollingAndClosesTheInterface()
        Connect("com2")
        Click("trennen")
        ' Once disconnected, a motor button reaches the interface no more.
        Member("tabpage").SelectedTab = Member("interface")
        Click("m1links")
        Assert.Equal(Dir.Stop, Ft().MotorDir(1))
        Assert.False(Member("timer1").Enabled)
        Assert.Null(Ft().OpenPort)
        Assert.Equal(Color.Red, Member("status").BackColor)
        Assert.Equal("Keine Verbindung zum Interface hergestellt!", Member("status").Text)
    End Sub

    ' Connects, gives each motor's speed bar a value of its own, then clicks its L, R and S buttons.
    Private Sub CheckMotors(ByVal tab As String, ByVal first As Integer, ByVal left As String, ByVal right As String, ByVal stopButton As String)
        Connect("com1")
        Member("tabpage").SelectedTab = Member(tab)
        For motor As Integer = first To first + 3
            Dim speed As Integer = motor + 5
            Member("speedm" & motor).Value = speed
            Click(String.Format(left, motor))
            Assert.Equal(Dir.Left, Ft().MotorDir(motor))
            Assert.Equal(speed, Ft().MotorSpeed(motor))
            Click(String.Format(right, motor))
            Assert.Equal(Dir.Right, Ft().MotorDir(motor))
            Assert.Equal(speed, Ft().MotorSpeed(motor))
            Click(String.Format(stopButton, motor))
            Assert.Equal(Dir.Stop, Ft().MotorDir(motor))
        Next
    End Sub

    <Fact>
    Public Sub InterfaceButtonsRunAndStopM1ToM4()
        CheckMotors("interface", 1, "m{0}links", "m{0}rechts", "m{0}stop")
    End Sub

    <Fact>
    Public Sub ExtensionModulButtonsRunAndStopM5ToM8()
        CheckMotors("tabPage2", 5, "lm{0}", "rm{0}", "sm{0}")
    End Sub

    <Fact>
    Public Sub PollingMirrorsInputsAnalogValuesAndSpeeds()
        Ft().Analog(Nr.EX) = 512
        Ft().Analog(Nr.EY) = 7
        For motor As Integer = 1 To 8
            Member("speedm" & motor).Value = motor + 2
        Next
        Connect("com1")
        Assert.True(Polled(Function() Member("analogex").Text = "512"))
        Assert.Equal("7", Member("analogey").Text)
        For motor As Integer = 1 To 8
            Assert.Equal("Geschwindigkeit (" & (motor + 2) & ")", Member("anzspeedm" & motor).Text)
        Next
        ' One input at a time, so that each E box shows its own input and no other.
        For input As Integer = 1 To 16
            Array.Clear(Ft().Inputs, 0, Ft().Inputs.Length)
            Ft().Inputs(input) = True
            Dim box As Object = Member("e" & input)
            Assert.True(Polled(Function() box.Checked))
            For other As Integer = 1 To 16
                Assert.Equal(other = input, Member("e" & other).Checked)
            Next
        Next
    End Sub

    <Fact>
    Public Sub InterfaceeinstellungenShowsTheEinstellungenTab()
        Member("tabpage").SelectedTab = Member("interface")
        Member("prefs").PerformClick()
        Assert.Same(Member("preferences"), Member("tabpage").SelectedTab)
    End Sub
End Class
