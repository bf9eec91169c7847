' Stand-in for the temperature controllers of the gel-time tester, one per channel, on one serial
' line. It answers Modbus RTU functions 03 (read one holding register) and 06 (write one) for the
' slave addresses given on its command line, with the registers of the program's modInterface:
' PV1 heater, PV2 product, SV heater set value, the two sensor corrections, EV1 alarm and EV2
' measure state. SV and the corrections keep what is written. The heater moves toward SV each
' second; PV1 adds sensor correction 1 to it and PV2 adds sensor correction 2 to the product
' temperature. Lines on standard input set the rest, for example "pv2 1 65.3", "ev2 1 on",
' "ev1 2 off". Requests for other addresses, or with a wrong CRC, get no answer.
' Usage: mono Device.exe PORT CHANNEL [CHANNEL ...]
Imports System.IO.Ports
Imports System.Threading

Public Class Device

    Private Const REG_PV1 As Integer = 0
    Private Const REG_PV2 As Integer = 1
    Private Const REG_SV As Integer = 2
    Private Const REG_SENS_CORR1 As Integer = 3
    Private Const REG_SENS_CORR2 As Integer = 4
    Private Const REG_EV1 As Integer = 5
    Private Const REG_EV2 As Integer = 6

    ''' <summary>One controller: temperatures in tenths of a degree, corrections signed.</summary>
    Private Class Controller
        Public Heater As Integer = 210
        Public Product As Integer = 210
        Public Registers(6) As Integer
    End Class

    Private Shared ReadOnly Controllers As New Dictionary(Of Integer, Controller)

    Public Shared Sub Main(ByVal args() As String)
        For Each arg As String In args.Skip(1)
            Dim unit As New Controller
            unit.Registers(REG_SV) = 210
            Controllers(CInt(arg)) = unit
        Next
        Dim port As New SerialPort(args(0), 9600, Parity.None, 8, StopBits.One)
        port.ReadTimeout = 20
        port.Open()
        Dim commands As New Thread(AddressOf ReadCommands) With {.IsBackground = True}
        commands.Start()
        Console.WriteLine("serving channels " & String.Join(" ", Controllers.Keys) & " on " & args(0))

        Dim frame As New List(Of Byte)
        Dim lastStep As DateTime = DateTime.Now
        Do
            Try
                frame.Add(CByte(port.ReadByte()))
                If frame.Count = 8 Then
                    Dim answer As Byte() = Handle(frame.ToArray())
                    If answer IsNot Nothing Then port.Write(answer, 0, answer.Length)
                    frame.Clear()
                End If
            Catch ex As TimeoutException
                ' A pause ends a frame: what came before it is dropped.
                frame.Clear()
            End Try
            If (DateTime.Now - lastStep).TotalSeconds >= 1 Then
                lastStep = DateTime.Now
                StepHeaters()
            End If
        Loop
    End Sub

    ''' <summary>Each heater moves up to 2.0 degrees toward its set value.</summary>
    Private Shared Sub StepHeaters()
        SyncLock Controllers
            For Each unit As Controller In Controllers.Values
                Dim target As Integer = unit.Registers(REG_SV)
                unit.Heater += Math.Max(-20, Math.Min(20, target - unit.Heater))
            Next
        End SyncLock
    End Sub

    Private Shared Sub ReadCommands()
        Dim line As String = Console.ReadLine()
        While line IsNot Nothing
            Dim words As String() = line.Trim().ToLowerInvariant().Split(" "c).Where(Function(w) w <> "").ToArray()
            Dim unit As Controller = Nothing
            If words.Length = 3 AndAlso Integer.TryParse(words(1), 0) AndAlso Controllers.TryGetValue(CInt(words(1)), unit) Then
                SyncLock Controllers
                    Select Case words(0)
                        Case "pv2"
                            unit.Product = CInt(Math.Round(Double.Parse(words(2), Globalization.CultureInfo.InvariantCulture) * 10))
                        Case "ev1"
                            unit.Registers(REG_EV1) = If(words(2) = "on", 1, 0)
                        Case "ev2"
                            unit.Registers(REG_EV2) = If(words(2) = "on", 1, 0)
                    End Select
                End SyncLock
                Console.WriteLine("ok: " & line)
            Else
                Console.WriteLine("unknown: " & line)
            End If
            line = Console.ReadLine()
        End While
    End Sub

    ''' <summary>The answer to one request, or Nothing when none is due.</summary>
    Private Shared Function Handle(ByVal request As Byte()) As Byte()
        Dim unit As Controller = Nothing
        If Not Controllers.TryGetValue(request(0), unit) Then Return Nothing
        If Not WithCrc(request.Take(6).ToArray()).SequenceEqual(request) Then Return Nothing
        Dim address As Integer = request(2) * 256 + request(3)
        Dim value As Integer = request(4) * 256 + request(5)
        If address > REG_EV2 Then Return Nothing

        SyncLock Controllers
            Select Case request(1)
                Case 3
                    Dim result As Integer = unit.Registers(address)
                    If address = REG_PV1 Then result = unit.Heater + Signed(unit.Registers(REG_SENS_CORR1))
                    If address = REG_PV2 Then result = unit.Product + Signed(unit.Registers(REG_SENS_CORR2))
                    result = result And &HFFFF
                    Return WithCrc({request(0), 3, 2, CByte(result >> 8), CByte(result And &HFF)})
                Case 6
                    If address = REG_SV Or address = REG_SENS_CORR1 Or address = REG_SENS_CORR2 Then unit.Registers(address) = value
                    Return WithCrc(request.Take(6).ToArray())
            End Select
        End SyncLock
        Return Nothing
    End Function

    Private Shared Function Signed(ByVal raw As Integer) As Integer
        Return If(raw > 32767, raw - 65536, raw)
    End Function

    ''' <summary>The frame followed by its Modbus CRC-16, low byte first.</summary>
    Private Shared Function WithCrc(ByVal frame As Byte()) As Byte()
        Dim crc As Integer = &HFFFF
        For Each data As Byte In frame
            crc = crc Xor data
            For bit As Integer = 1 To 8
                crc = If((crc And 1) = 1, (crc >> 1) Xor &HA001, crc >> 1)
            Next
        Next
        Return frame.Concat({CByte(crc And &HFF), CByte(crc >> 8)}).ToArray()
    End Function

End Class
