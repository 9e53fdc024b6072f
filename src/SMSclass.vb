Imports System.IO.Ports
Imports System.Text.RegularExpressions

''' <summary>
''' GSM modem on a serial port, driven with text-mode AT commands (echo off, AT+CMGF=1).
''' </summary>
Public Class SMSclass

    ''' <summary>
    ''' Opens the port and checks that a modem answers; Nothing when the port cannot be opened or
    ''' nothing answers OK.
    ''' </summary>
    Public Function OpenPort(ByVal portName As String) As SerialPort
        Dim port As New SerialPort(portName, 9600, Parity.None, 8, StopBits.One)
        Try
            port.DtrEnable = True
            port.RtsEnable = True
            port.Open()
            If Not ExecCommand(port, "ATE0" & vbCr, 5).Contains("OK") Then
                port.Close()
                Return Nothing
            End If
            ExecCommand(port, "AT+CMGF=1" & vbCr, 5)
            Return port
        Catch ex As Exception
            If port.IsOpen Then port.Close()
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' AT+CMGS="number", the text after the "> " prompt, Ctrl-Z; True when the modem answers +CMGS.
    ''' </summary>
    Public Function SendSMS(ByVal port As SerialPort, ByVal number As String, ByVal message As String) As Boolean
        If port Is Nothing OrElse Not port.IsOpen Then Return False
        ExecCommand(port, "AT+CMGF=1" & vbCr, 5)
        If Not ExecCommand(port, "AT+CMGS=""" & number & """" & vbCr, 10).Contains(">") Then Return False
        Return ExecCommand(port, message & Chr(26), 60).Contains("+CMGS:")
    End Function

    ''' <summary>
    ''' Every stored message from AT+CMGL="ALL": a header line
    ''' +CMGL: index,"status","sender",,"yy/MM/dd,hh:mm:ss+zz" followed by the text line.
    ''' </summary>
    Public Function ReadSMS(ByVal port As SerialPort) As List(Of ShortMessage1)
        Dim messages As New List(Of ShortMessage1)
        If port Is Nothing OrElse Not port.IsOpen Then Return messages
        ExecCommand(port, "AT+CMGF=1" & vbCr, 5)
        Dim reply As String = ExecCommand(port, "AT+CMGL=""ALL""" & vbCr, 20)
        For Each m As Match In Regex.Matches(reply, "\+CMGL: (\d+),""[^""]*"",""([^""]*)"",[^,]*,""([^""]*)""\r\n(.*)\r\n")
            messages.Add(New ShortMessage1 With {.Index = m.Groups(1).Value, .Sender = m.Groups(2).Value, .Sent = m.Groups(3).Value, .Message = m.Groups(4).Value})
        Next
        Return messages
    End Function

    Public Sub ClosePort(ByVal port As SerialPort)
        If port IsNot Nothing AndAlso port.IsOpen Then port.Close()
    End Sub

    ''' <summary>
    ''' Writes the command and collects the reply until OK, ERROR or the "> " prompt, or until the
    ''' given number of seconds has passed.
    ''' </summary>
    Private Function ExecCommand(ByVal port As SerialPort, ByVal command As String, ByVal seconds As Integer) As String
        port.DiscardInBuffer()
        port.Write(command)
        Dim reply As String = ""
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do While Now < deadline
            reply = reply & port.ReadExisting()
            If reply.Contains("OK" & vbCrLf) Or reply.Contains("ERROR") Or reply.Contains("> ") Then Exit Do
            Threading.Thread.Sleep(100)
        Loop
        Return reply
    End Function

End Class

''' <summary>
''' One stored message as ReadSMS returns it; Sent is the modem's time stamp text.
''' </summary>
Public Class ShortMessage1
    Public Property Index As String
    Public Property Sent As String
    Public Property Sender As String
    Public Property Message As String
End Class
