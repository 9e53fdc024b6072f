' Part of the main window: a timer tick refreshes the sync button, the network status label, the
' progress text and the summary totals. One handler sizes and places frmCTC over the split
' container's right panel. Logout clears the tabs and datasets, closes the connection and shows
' the connection dialog.
Imports QuabeTec.ModConnection
Imports QuabeTec.ModTables
Imports MySql.Data.MySqlClient
Imports System.Management
Partial Public Class ParentForm
    Inherits System.Windows.Forms.Form


    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Sync stays disabled while the background worker runs, so a second sync cannot start
        ' mid-run.
        If BackgroundWorkerAll.IsBusy = False Then
            cmdSync.Enabled = True
        Else
            cmdSync.Enabled = False
        End If

        If My.Computer.Network.IsAvailable = True Then
            Label4.Text = ("Computer is connected")
            Label4.BackColor = Color.Green
        Else
            Label4.Text = ("Computer is not connected")
            Label4.BackColor = Color.Red
        End If
        Label4.Refresh()

        TimeLeft.Text = Timeremain
        Status.Text = Status1
        ' Every tick recomputes each summary, so their cost repeats at the timer's interval.
        SumPMTCT()
        SumHTC()
        SumPE()
        SumPEP()
        SumKP()
        SumMC()
        SumCCS()
        SumKVP()
        SumPrEP()
        Sum_HTS_SELF()
        sumCovid()

        labelConnectedTo.Text = ConnectedTo
        LabelUserName.Text = CurrentUser.FullName

        labelConnectedTo.Refresh()
        LabelUserName.Refresh()
        Dim k As Integer = TabControl1.TabPages.Count - 1

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmCTC.Width = SplitContainer1.Panel2.Width
        frmCTC.Height = SplitContainer1.Panel2.Height
        frmCTC.Location = New Point(SplitContainer1.Panel2.Location.X, SplitContainer1.Panel2.Location.Y)
    End Sub


    Private Sub cmdLogOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If TabControl1.TabPages.Count > 0 Then
            TabControl1.TabPages.Clear()
        End If
        Dataset_CP.Clear()
        Dataset_Target.Clear()
        Dataset_Comment.Clear()
        DataSetTables.Clear()

        ' The connection is closed before the dialog opens; Cancel exits the application, and any
        ' other result returns to the cleared form.
        HSESDB.Close()
        If frmSQLSever.ShowDialog() = DialogResult.Cancel Then
            Application.Exit()
        End If

    End Sub


End Class
