' The form drives a serial-port modem through an SMSclass object. The user picks a port listed at
' load, connects, then sends one message, sends one body to every phone number in the
' tblStaffContact table, or reads received messages into a list view. The serialport field is the
' shared state: connecting replaces it with OpenPort's result, and every send, read and close call
' is handed that same object, so Connect must run first.
Imports System.IO.Ports
Imports System.Data.SqlClient

Public Class frmSendSMS

    Private Declare Sub Sleep Lib "kernel32" (ByVal milsec As Long)

    ''' <summary>
    ''' This initial port object is replaced by whatever OpenPort returns on connect, and Nothing
    ''' there means invalid settings.
    ''' </summary>
    Private WithEvents serialport As New SerialPort
    Dim objport As New SMSclass


    Private Sub ConnSMS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ports As Integer
        Dim SQL As String
        ' The combo box holds the system's serial port names, so cmbport.Text later names the port
        ' to open.
        For ports = 0 To My.Computer.Ports.SerialPortNames.Count - 1

            cmbport.Items.Add(My.Computer.Ports.SerialPortNames(ports))
        Next

        SQL = "SELECT * from tblStaffContact"

        Dim da = New SqlClient.SqlDataAdapter(SQL, HSESDB)

    End Sub

    Private Sub cmdSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendSMS.Click
        ' SendSMS's Boolean result alone picks the status text.
        If (objport.SendSMS(serialport, txtMobNo.Text, txtMessagebody.Text) = True) Then

            LabelStatus.Text = "Message Sent"
        Else
            LabelStatus.Text = "Message Sending Failed"
        End If
    End Sub

    
    Private Sub cmdLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLoad.Click
        Dim i As Integer = 0
        Dim datval As String
        Dim timeval As String
        ListView1.Clear()
        ListView1.View = View.Details

        ListView1.Columns.Add("No", 50, HorizontalAlignment.Left)
        ListView1.Columns.Add("Date", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("Time", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("From", 100, HorizontalAlignment.Left)
        ListView1.Columns.Add("Message", 100, HorizontalAlignment.Left)

        For Each SM As ShortMessage1 In objport.ReadSMS(serialport)

            ' The date is rebuilt from slices of Sent: a value starting "24/05/13,10:15:30" gives
            ' "13" + "/05/" + "24" = "13/05/24", which CDate parses under the current culture
            ' before Format writes it as dd/MMM/yyyy.
            datval = Format(CDate(Mid(SM.Sent, 7, 2) + Mid(SM.Sent, 3, 4) + Mid(SM.Sent, 1, 2)), "dd/MMM/yyyy")
            ' Characters 10 to 17 of the same value, "10:15:30" above, are the time.
            timeval = Mid(SM.Sent, 10, 8)
            Dim LI As New ListViewItem(New String() {SM.Index, datval, timeval, SM.Sender, SM.Message})

            ' The Tag keeps the whole message object with its row.
            LI.Tag = SM
            ListView1.Items.Add(LI)

            i = i + 1

        Next

    End Sub


    Private Sub cmdConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdConnect.Click
        Try
            serialport = objport.OpenPort(cmbport.Text)

            If serialport IsNot Nothing Then
                LabelStatus.Text = "Modem is connected at PORT " & cmbport.Text & "."

            Else
                LabelStatus.Text = "Invalid port settings."
            End If
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub cmdDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisconnect.Click
        Try
            objport.ClosePort(serialport)
            LabelStatus.Text = "Not Connected"
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim counter As Integer
        counter = 0
        ' The counter goes up before the null check, so skipped rows still count: three rows with
        ' one missing phone show "Total send = 3".
        Dim tbl As DataTable = Dataset_CP.Tables("tblStaffContact")
        For Each myrow As DataRow In tbl.Rows
            counter = counter + 1
            Label6.Text = "Total send =  " & counter
            ' The Refresh calls repaint inside the loop, because the UI thread is busy sending and
            ' would not otherwise repaint until the loop ends.
            Label6.Refresh()

            ' A row with no PrimaryPhone is skipped so the rest of the loop still runs.
            If myrow.IsNull("PrimaryPhone") Then Continue For
            txtMobNo.Text = myrow.Item("PrimaryPhone")
            txtMobNo.Refresh()

            txtMessagebody.Text = Nothing
            txtMessagebody.Text = txtBody2.Text

            ' Each row's result overwrites LabelStatus, so after the loop it shows only the last
            ' send's outcome.
            If (objport.SendSMS(serialport, txtMobNo.Text, txtMessagebody.Text) = True) Then

                LabelStatus.Text = "Message Sent"
                Label6.Refresh()
                txtMobNo.Refresh()

            Else
                LabelStatus.Text = "Message Sending Failed"
            End If

        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    End Sub

End Class
