' A Windows Forms control panel for an interface reached through the FishFace object ft, which
' every handler shares. The user picks a COM or LPT port and connects, which opens ft and starts
' timer1. Each tick then copies sixteen digital inputs and two analog readings into the form and
' refreshes the eight speed labels. Motor buttons send left, right or stop commands for M1 to M8,
' each taking its speed from that motor's own track bar. Disconnecting stops the timer before
' closing ft and turns the status label red.
Imports FishFa30

Namespace DefaultNamespace
Public Class MainForm
    Inherits System.Windows.Forms.Form
    ' Initialisieren der Verbindung zum Control-Set
    Private ft As New FishFace(False, True, 0)

    <System.STAThread()> _
    Public Shared Sub Main()
        ' ShowDialog runs the form modally on this STA thread and returns only once the form
        ' closes, which then ends Main and the program.
        Dim FF As New MainForm
        FF.ShowDialog()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub VerbindenClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim portName As String = ""
        ' Options are tested in this order and only the first checked one is opened; with none
        ' checked, portName stays empty and no interface is opened.
        If com1.Checked Then
            ft.OpenInterface(Port.COM1)
            portName = "COM1"
        ElseIf com2.Checked Then
            ft.OpenInterface(Port.COM2)
            portName = "COM2"
        ElseIf com3.Checked Then
            ft.OpenInterface(Port.COM3)
            portName = "COM3"
        ElseIf com4.Checked Then
            ft.OpenInterface(Port.COM4)
            portName = "COM4"
        ElseIf lpt1.Checked Then
            ft.OpenInterface(Port.LPT1)
            portName = "LPT1"
        ElseIf lpt2.Checked Then
            ft.OpenInterface(Port.LPT2)
            portName = "LPT2"
        End If
        ' The status turns green only when a port was picked; if OpenInterface throws, this update
        ' and the timer start are both skipped.
        If portName.Length <> 0 Then
            Me.status.BackColor = System.Drawing.Color.Green
            Me.status.Text = "Verbindung zu " & portName & " OK!"
        End If
        ' This sits outside the port check, so polling starts even when no port was picked; only
        ' TrennenClick turns it off again.
        timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Runs on each timer1 tick, so the shown inputs, analog values and speed labels are only as
    ''' fresh as the timer interval and stay frozen after disconnecting.
    ''' </summary>
    Private Sub Timer1Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Eingangskontrolleinheiten E1-E16 "auffrischen"
        Me.e1.Checked = ft.GetInput(Nr.E1)
        Me.e2.Checked = ft.GetInput(Nr.E2)
        Me.e3.Checked = ft.GetInput(Nr.E3)
        Me.e4.Checked = ft.GetInput(Nr.E4)
        Me.e5.Checked = ft.GetInput(Nr.E5)
        Me.e6.Checked = ft.GetInput(Nr.E6)
        Me.e7.Checked = ft.GetInput(Nr.E7)
        Me.e8.Checked = ft.GetInput(Nr.E8)
        Me.e9.Checked = ft.GetInput(Nr.E9)
        Me.e10.Checked = ft.GetInput(Nr.E10)
        Me.e11.Checked = ft.GetInput(Nr.E11)
        Me.e12.Checked = ft.GetInput(Nr.E12)
        Me.e13.Checked = ft.GetInput(Nr.E13)
        Me.e14.Checked = ft.GetInput(Nr.E14)
        Me.e15.Checked = ft.GetInput(Nr.E15)
        Me.e16.Checked = ft.GetInput(Nr.E16)

        ' Analogen Koordinaten auffrischen
        Me.analogex.Text = CStr(ft.GetAnalogDirect(Nr.EX))
        ' GetAnalogDirect's result is shown as plain text through CStr, with no scaling applied
        ' here.
        Me.analogey.Text = CStr(ft.GetAnalogDirect(Nr.EY))
        ' Geschwindigkeiten anzeigen
        Me.anzspeedm1.Text = "Geschwindigkeit (" & Me.speedm1.Value.ToString() & ")"
        Me.anzspeedm2.Text = "Geschwindigkeit (" & Me.speedm2.Value.ToString() & ")"
        Me.anzspeedm3.Text = "Geschwindigkeit (" & Me.speedm3.Value.ToString() & ")"
        Me.anzspeedm4.Text = "Geschwindigkeit (" & Me.speedm4.Value.ToString() & ")"
        Me.anzspeedm5.Text = "Geschwindigkeit (" & Me.speedm5.Value.ToString() & ")"
        Me.anzspeedm6.Text = "Geschwindigkeit (" & Me.speedm6.Value.ToString() & ")"
        Me.anzspeedm7.Text = "Geschwindigkeit (" & Me.speedm7.Value.ToString() & ")"
        Me.anzspeedm8.Text = "Geschwindigkeit (" & Me.speedm8.Value.ToString() & ")"
    End Sub

#Region "Motoren"
#Region "M1"
    ''' <summary>
    ''' Each motor has left, stop and right handlers; left and right read the speed from that
    ''' motor's own track bar at click time, so moving the bar does not change a running motor until
    ''' the next click.
    ''' </summary>
    Private Sub M1linksClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Speed is the track-bar value, which its Minimum and Maximum keep within 1 to 15.
        ft.SetMotor(Nr.M1, Dir.Left, Me.speedm1.Value)
    End Sub

    Private Sub M1stopClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stop passes no speed.
        ft.SetMotor(Nr.M1, Dir.Stop)
    End Sub

    Private Sub M1rechtsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M1, Dir.Right, Me.speedm1.Value)
    End Sub
#End Region

#Region "M2"
    Private Sub M2linksClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M2, Dir.Left, Me.speedm2.Value)
    End Sub
    Private Sub M2stopClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M2, Dir.Stop)
    End Sub
    Private Sub M2rechtsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M2, Dir.Right, Me.speedm2.Value)
    End Sub
#End Region

#Region "M3"
    Private Sub M3linksClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M3, Dir.Left, Me.speedm3.Value)
    End Sub
    Private Sub M3stopClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M3, Dir.Stop)
    End Sub
    Private Sub M3rechtsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M3, Dir.Right, Me.speedm3.Value)
    End Sub
#End Region

#Region "M4"
    Private Sub M4linksClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M4, Dir.Left, Me.speedm4.Value)
    End Sub
    Private Sub M4stopClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M4, Dir.Stop)
    End Sub
    Private Sub M4rechtsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ft.SetMotor(Nr.M4, Dir.Right, Me.speedm4.Value)
    End Sub
#End Region

#Region "M5"
    ''' <summary>
    ''' From M5 on the handlers use shorter names but keep the same pairing, here Nr.M5 with
    ''' speedm5.
    ''' </summary>
    Private Sub Lm5Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M5, Dir.Left, Me.speedm5.Value)
    End Sub
    Private Sub Rm5Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M5, Dir.Right, Me.speedm5.Value)
    End Sub
    Private Sub Sm5Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M5, Dir.Stop)
    End Sub
#End Region

#Region "M6"
    Private Sub Lm6Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M6, Dir.Left, Me.speedm6.Value)
    End Sub
    Private Sub Sm6Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M6, Dir.Stop)
    End Sub
    Private Sub Rm6Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M6, Dir.Right, Me.speedm6.Value)
    End Sub
#End Region

#Region "M7"
    Private Sub Sm7Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M7, Dir.Stop)
    End Sub
    Private Sub Lm7Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M7, Dir.Left, Me.speedm7.Value)
    End Sub
    Private Sub Rm7Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M7, Dir.Right, Me.speedm7.Value)
    End Sub
#End Region

#Region "M8"
    Private Sub Lm8Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M8, Dir.Left, Me.speedm8.Value)
    End Sub
    Private Sub Sm8Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M8, Dir.Stop)
    End Sub
    Private Sub Rm8Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.ft.SetMotor(Nr.M8, Dir.Right, Me.speedm8.Value)
    End Sub
#End Region

    Private Sub MenuItem2Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MessageBox.Show("ftControl - Ein Programm von Max Mustermann")
    End Sub
#End Region

    ''' <summary>
    ''' Only switches the tab control to the preferences page; nothing is saved or applied here.
    ''' </summary>
    Private Sub PrefsClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.tabpage.SelectedTab = Me.preferences
    End Sub

    Private Sub MainFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' End halts the program at once, so form closing events do not run and, unlike TrennenClick,
    ''' neither timer1 nor the interface is stopped beforehand.
    ''' </summary>
    Private Sub EndeClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub TrennenClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The timer is stopped first so that no tick reads inputs from ft after CloseInterface has
        ' run.
        timer1.Enabled = False
        ft.CloseInterface()
        Me.status.BackColor = System.Drawing.Color.Red
        Me.status.Text = "Keine Verbindung zum Interface hergestellt!"
    End Sub
End Class
End Namespace
