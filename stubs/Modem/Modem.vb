' Stand-in for a GSM modem: answers, on stdin/stdout (socat joins them to a pseudo-terminal), the
' text-mode AT commands SMSclass sends, and keeps the messages in a file (one a line:
' index, status, number, time stamp, text; tab-separated), so a message sent is listed back and
' a line added with status "REC UNREAD" is an incoming one.
Imports System.IO
Imports System.Text

Module Modem
    Private Store As String
    Private Echo As Boolean = True
    Private ReadOnly Output As Stream = Console.OpenStandardOutput()

    Sub Main(args As String())
        Store = If(args.Length > 0, args(0), "modem-messages.txt")
        Dim input = Console.OpenStandardInput()
        Dim line As New StringBuilder
        Dim number As String = Nothing ' set while the text of an AT+CMGS message is awaited
        Do
            Dim b = input.ReadByte()
            If b < 0 Then Exit Do
            Dim c = ChrW(b)
            If Echo Then Send(c.ToString())
            If number IsNot Nothing Then
                If b = 26 Then ' Ctrl-Z ends the text
                    Send(vbCrLf & "+CMGS: " & Save("STO SENT", number, line.ToString()) & vbCrLf & vbCrLf & "OK" & vbCrLf)
                    number = Nothing : line.Clear()
                ElseIf b = 27 Then ' Esc drops it
                    Send(vbCrLf & "OK" & vbCrLf)
                    number = Nothing : line.Clear()
                Else
                    line.Append(c)
                End If
            ElseIf c = vbCr Then
                Dim cmd = line.ToString().Trim() : line.Clear()
                If cmd.ToUpperInvariant().StartsWith("AT+CMGS=") Then
                    number = cmd.Substring(8).Trim(""""c)
                    Send(vbCrLf & "> ")
                ElseIf cmd <> "" Then
                    Send(vbCrLf & Answer(cmd) & vbCrLf)
                End If
            ElseIf c <> vbLf Then
                line.Append(c)
            End If
        Loop
    End Sub

    Private Function Answer(cmd As String) As String
        Select Case cmd.ToUpperInvariant()
            Case "AT", "AT+CMGF=1" : Return "OK"
            Case "ATE0", "ATE1" : Echo = cmd.EndsWith("1") : Return "OK"
        End Select
        If Not cmd.ToUpperInvariant().StartsWith("AT+CMGL") Then Return "ERROR"
        ' AT+CMGL="ALL" or one status; unread messages listed become read
        Dim wanted = If(cmd.Contains("="), cmd.Substring(cmd.IndexOf("="c) + 1).Trim(""""c), "REC UNREAD")
        Dim reply As New StringBuilder
        Dim rows = Messages()
        For Each m In rows
            If wanted <> "ALL" AndAlso m(1) <> wanted Then Continue For
            reply.Append("+CMGL: " & m(0) & ",""" & m(1) & """,""" & m(2) & """,,""" & m(3) & """" & vbCrLf & m(4) & vbCrLf)
            If m(1) = "REC UNREAD" Then m(1) = "REC READ"
        Next
        File.WriteAllLines(Store, rows.Select(Function(m) String.Join(vbTab, m)))
        Return reply.ToString() & vbCrLf & "OK"
    End Function

    Private Function Messages() As List(Of String())
        If Not File.Exists(Store) Then Return New List(Of String())
        Return File.ReadAllLines(Store).Where(Function(l) l <> "").Select(Function(l) l.Split(ChrW(9))).ToList()
    End Function

    ' Stores a message under the next index; returns that index.
    Private Function Save(status As String, number As String, text As String) As Integer
        Dim index = Messages().Select(Function(m) CInt(m(0))).DefaultIfEmpty(0).Max() + 1
        File.AppendAllText(Store, String.Join(vbTab, {index.ToString(), status, number, Now.ToString("yy/MM/dd,HH:mm:ss") & "+00", text.Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")}) & vbLf)
        Return index
    End Function

    Private Sub Send(s As String)
        Dim b = Encoding.ASCII.GetBytes(s)
        Output.Write(b, 0, b.Length)
        Output.Flush()
    End Sub
End Module
