Imports System.IO.Ports

''' <summary>
''' Serial link to the temperature controllers of the channels: a Modbus RTU master on one line,
''' 9600 baud 8N1, with the channel number as slave address. Function 03 reads one holding
''' register and function 06 writes one. Values are 16-bit, temperatures in tenths of a degree,
''' and 65535 stands for a failed read or write.
''' </summary>
Module modInterface

    ' Holding registers of each controller.
    Public Const REG_PV1 As Integer = &H0     ' heater actual value
    Public Const REG_PV2 As Integer = &H1     ' product temperature
    Public Const REG_SV As Integer = &H2      ' heater set value
    Public Const REG_SENS_CORR1 As Integer = &H3  ' sensor correction heater
    Public Const REG_SENS_CORR2 As Integer = &H4  ' sensor correction product
    Public Const REG_EV1 As Integer = &H5     ' alarm, 0 = OFF, 1 = ON
    Public Const REG_EV2 As Integer = &H6     ' measure state, 0 = OFF, 1 = ON

    Public Const VALUE_FAILED As Integer = 65535

    Public bolCh1 As Boolean = False
    Public bolCh2 As Boolean = False
    Public bolCh3 As Boolean = False
    Public strPortName As String = ""
    Public intMeasureIntervall As Integer = 1
    ''' <summary>
    ''' Raw sensor corrections below this bound are positive; those above 61535 are negative.
    ''' </summary>
    Public intSensInvalid As Integer = 4001

    Private comPort As SerialPort

    ''' <summary>
    ''' Lists in ComboCOM the ports that have appeared since the last check, then looks for the
    ''' controllers: on strPortName when one is chosen, else on each listed port in turn.
    ''' Sets bolCh1 to bolCh3 for the channels that answer and shows the result.
    ''' </summary>
    Public Function checkInterface() As Boolean
        For Each strPort As String In SerialPort.GetPortNames()
            If Not frmMaster.ComboCOM.Items.Contains(strPort) Then frmMaster.ComboCOM.Items.Add(strPort)
        Next

        Dim strPorts As New List(Of String)
        If strPortName <> "" Then
            strPorts.Add(strPortName)
        Else
            For Each objItem As Object In frmMaster.ComboCOM.Items
                strPorts.Add(CStr(objItem))
            Next
        End If

        For Each strPort As String In strPorts
            closePort()
            Try
                comPort = New SerialPort(strPort, 9600, Parity.None, 8, StopBits.One)
                comPort.ReadTimeout = 300
                comPort.WriteTimeout = 300
                comPort.Open()
            Catch ex As Exception
                closePort()
                Continue For
            End Try

            bolCh1 = readRegister(1, REG_EV2) <> VALUE_FAILED
            bolCh2 = intCountChannel >= 2 AndAlso readRegister(2, REG_EV2) <> VALUE_FAILED
            bolCh3 = intCountChannel >= 3 AndAlso readRegister(3, REG_EV2) <> VALUE_FAILED

            If bolCh1 Or bolCh2 Or bolCh3 Then
                frmMaster.ComboCOM.SelectedItem = strPort
                frmMaster.TxtParaInterfaceState.BackColor = System.Drawing.Color.LimeGreen
                frmMaster.TxtParaInterfaceState.Text = "Connected: " & strPort
                Return True
            End If
        Next

        closePort()
        frmMaster.TxtParaInterfaceState.BackColor = System.Drawing.Color.Coral
        frmMaster.TxtParaInterfaceState.Text = "No Connection / Offline"
        Return False
    End Function

    Public Function getPV1(ByVal intChannel As Integer) As Integer
        Return readRegister(intChannel, REG_PV1)
    End Function

    Public Function getPV2(ByVal intChannel As Integer) As Integer
        Return readRegister(intChannel, REG_PV2)
    End Function

    Public Function getSV(ByVal intChannel As Integer) As Integer
        Return readRegister(intChannel, REG_SV)
    End Function

    Public Function getSensCorr1(ByVal intChannel As Integer) As Integer
        Return readRegister(intChannel, REG_SENS_CORR1)
    End Function

    Public Function getSensCorr2(ByVal intChannel As Integer) As Integer
        Return readRegister(intChannel, REG_SENS_CORR2)
    End Function

    Public Function getEV1(ByVal intChannel As Integer) As String
        Return stateText(readRegister(intChannel, REG_EV1))
    End Function

    Public Function getEV2(ByVal intChannel As Integer) As String
        Return stateText(readRegister(intChannel, REG_EV2))
    End Function

    Public Function setSV(ByVal intChannel As Integer, ByVal intValue As Integer) As Integer
        Return writeRegister(intChannel, REG_SV, intValue)
    End Function

    Public Function setSensCorr1(ByVal intChannel As Integer, ByVal intValue As Integer) As Integer
        Return writeRegister(intChannel, REG_SENS_CORR1, intValue)
    End Function

    Public Function setSensCorr2(ByVal intChannel As Integer, ByVal intValue As Integer) As Integer
        Return writeRegister(intChannel, REG_SENS_CORR2, intValue)
    End Function

    Private Function stateText(ByVal intValue As Integer) As String
        If intValue = 0 Then Return "OFF"
        If intValue = 1 Then Return "ON"
        Return "no answer"
    End Function

    Private Sub closePort()
        If comPort IsNot Nothing Then
            Try
                comPort.Close()
            Catch ex As Exception
            End Try
            comPort = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Function 03 for one register. The answer is slave, 03, 2, value high, value low, CRC.
    ''' </summary>
    Private Function readRegister(ByVal intChannel As Integer, ByVal intAddress As Integer) As Integer
        Dim bytAnswer() As Byte = request(New Byte() {CByte(intChannel), 3, CByte(intAddress >> 8), CByte(intAddress And &HFF), 0, 1}, 7)
        If bytAnswer Is Nothing OrElse bytAnswer(1) <> 3 OrElse bytAnswer(2) <> 2 Then Return VALUE_FAILED
        Return bytAnswer(3) * 256 + bytAnswer(4)
    End Function

    ''' <summary>
    ''' Function 06 for one register. The controller echoes the request; the value it echoes is
    ''' returned.
    ''' </summary>
    Private Function writeRegister(ByVal intChannel As Integer, ByVal intAddress As Integer, ByVal intValue As Integer) As Integer
        Dim intRaw As Integer = intValue And &HFFFF
        Dim bytAnswer() As Byte = request(New Byte() {CByte(intChannel), 6, CByte(intAddress >> 8), CByte(intAddress And &HFF), CByte(intRaw >> 8), CByte(intRaw And &HFF)}, 8)
        If bytAnswer Is Nothing OrElse bytAnswer(1) <> 6 OrElse bytAnswer(2) * 256 + bytAnswer(3) <> intAddress Then Return VALUE_FAILED
        Return bytAnswer(4) * 256 + bytAnswer(5)
    End Function

    ''' <summary>
    ''' Sends the frame with its CRC and returns the answer of intLength bytes, or Nothing when it
    ''' does not come in time, comes from another slave or fails the CRC check.
    ''' </summary>
    Private Function request(ByVal bytFrame() As Byte, ByVal intLength As Integer) As Byte()
        If comPort Is Nothing OrElse Not comPort.IsOpen Then Return Nothing
        Try
            comPort.DiscardInBuffer()
            Dim bytSend() As Byte = withCrc(bytFrame)
            comPort.Write(bytSend, 0, bytSend.Length)

            Dim bytAnswer(intLength - 1) As Byte
            Dim intRead As Integer = 0
            While intRead < intLength
                intRead += comPort.Read(bytAnswer, intRead, intLength - intRead)
            End While

            If bytAnswer(0) <> bytFrame(0) Then Return Nothing
            Dim bytCheck() As Byte = withCrc(bytAnswer.Take(intLength - 2).ToArray())
            If bytCheck(intLength - 2) <> bytAnswer(intLength - 2) Or bytCheck(intLength - 1) <> bytAnswer(intLength - 1) Then Return Nothing
            Return bytAnswer
        Catch ex As Exception
            ' A timeout or a closed line counts as no answer.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The frame followed by its Modbus CRC-16 (polynomial A001, start FFFF), low byte first.
    ''' </summary>
    Public Function withCrc(ByVal bytFrame() As Byte) As Byte()
        Dim intCrc As Integer = &HFFFF
        For Each bytData As Byte In bytFrame
            intCrc = intCrc Xor bytData
            For intBit As Integer = 1 To 8
                If (intCrc And 1) = 1 Then
                    intCrc = (intCrc >> 1) Xor &HA001
                Else
                    intCrc >>= 1
                End If
            Next
        Next
        Return bytFrame.Concat(New Byte() {CByte(intCrc And &HFF), CByte(intCrc >> 8)}).ToArray()
    End Function

End Module
