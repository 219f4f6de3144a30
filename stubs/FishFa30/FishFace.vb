' Stand-in for the FishFa30 driver and the device it drives: the fischertechnik Intelligent
' Interface with its extension module on COM1-COM4 or LPT1-LPT2, which this machine lacks.
' It keeps the interface's state in memory and writes each motor command that reaches it, while a
' port is open, to standard output.
' Its device side (Inputs and Analog to set, OpenPort, MotorDir and MotorSpeed to read) is public,
' so that a test can play the device.
Namespace FishFa30

Public Enum Port
    COM1
    COM2
    COM3
    COM4
    LPT1
    LPT2
End Enum

Public Enum Nr
    M1 = 1
    M2
    M3
    M4
    M5
    M6
    M7
    M8
    E1
    E2
    E3
    E4
    E5
    E6
    E7
    E8
    E9
    E10
    E11
    E12
    E13
    E14
    E15
    E16
    EX
    EY
End Enum

Public Enum Dir
    [Stop]
    Left
    Right
End Enum

Public Class FishFace
    ' Index 1 to 8 is the motor number, 1 to 16 the input number.
    Public ReadOnly MotorDir(8) As Dir
    Public ReadOnly MotorSpeed(8) As Integer
    Public ReadOnly Inputs(16) As Boolean
    Public ReadOnly Analog As New Dictionary(Of Nr, Integer) From {{Nr.EX, 0}, {Nr.EY, 0}}
    Private openedPort As Port?

    ' The three settings are the caller's; the stand-in has no use for them.
    Public Sub New(ByVal setting1 As Boolean, ByVal setting2 As Boolean, ByVal setting3 As Integer)
    End Sub

    ''' <summary>The port the interface was opened on; Nothing while it is closed.</summary>
    Public ReadOnly Property OpenPort As Port?
        Get
            Return openedPort
        End Get
    End Property

    Public Sub OpenInterface(ByVal port As Port)
        openedPort = port
    End Sub

    ''' <summary>Switches every motor off, then closes the port.</summary>
    Public Sub CloseInterface()
        For motor As Integer = 1 To 8
            SetMotor(motor, Dir.Stop)
        Next
        openedPort = Nothing
    End Sub

    Public Function GetInput(ByVal input As Nr) As Boolean
        Return Inputs(input - Nr.E1 + 1)
    End Function

    Public Function GetAnalogDirect(ByVal input As Nr) As Integer
        Return Analog(input)
    End Function

    ''' <summary>
    ''' Without a speed, as the stop buttons call it, the speed is 0. While the port is closed no
    ''' command reaches the interface.
    ''' </summary>
    Public Sub SetMotor(ByVal motor As Nr, ByVal direction As Dir, Optional ByVal speed As Integer = 0)
        If Not openedPort.HasValue Then Return
        MotorDir(motor) = direction
        MotorSpeed(motor) = speed
        Console.WriteLine("M{0} {1} {2}", CInt(motor), direction, speed)
    End Sub
End Class
End Namespace
