' Main shell window that holds a sidebar of four menu lists, a tab area for open reports, and
' buttons that drive a shared import/export dialog. Each sidebar button shows its own list, hides
' the others, and then calls ControlResize, which moves the lower buttons down by the open list's
' height from positions saved at load. Upload, Download, Completeness, Aggregate and the offline
' switch each set ClickOption, restyle frmImportExport's OK button and options, and then open that
' dialog. Several datasets are saved to and loaded from local XML files as schema plus DiffGram
' pairs. Login happens through frmSQLSever at load and again after logout, and synchronisation
' runs on BackgroundWorkerAll.
Imports QuabeTec.MySqlConnections
Imports QuabeTec.ModDataEntry
Imports QuabeTec.ModVariable_Definition
Imports Microsoft.SharePoint.Client
Imports System.Threading
Imports System.Data.OleDb
Imports System.Net.Mail

Partial Public Class ParentForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starting Y positions of the three lower sidebar buttons, captured in ParentForm_Load before
    ''' anything has moved them; ControlResize returns to these so shifts never pile up.
    ''' </summary>
    Dim currentlocation2, currentlocation3, currentlocation4 As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Toggles the left panel of SplitContainer1, so the right panel takes the full width while the
    ''' left one is collapsed.
    ''' </summary>
    Private Sub cmdCollapse_Click(sender As Object, e As EventArgs) Handles cmdCollapse.Click
        If SplitContainer1.Panel1Collapsed = True Then
            SplitContainer1.Panel1Collapsed = False

        Else
            SplitContainer1.Panel1Collapsed = True

        End If
    End Sub

    ''' <summary>
    ''' Uses the same branches as PictureBox3_Click: with one tab, that tab is removed and the tab
    ''' area hidden; with several, the user chooses between closing all of them or only the selected
    ''' one.
    ''' </summary>
    Private Sub cmdClose_Click_1(sender As Object, e As EventArgs)
        Dim tabCount As Integer = TabControl1.TabPages.Count
        If TabControl1.TabPages.Count = 1 Then
            TabControl1.TabPages.Remove(TabControl1.SelectedTab)
            cmdClose.Hide()
            TabControl1.Visible = False
        ElseIf TabControl1.TabPages.Count > 1 Then
            If MsgBox("You have " & TabControl1.TabPages.Count & " Reports open, Do you want to close all ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                TabControl1.TabPages.Clear()
                cmdClose.Hide()
                TabControl1.Visible = False
            Else
                TabControl1.TabPages.Remove(TabControl1.SelectedTab)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Blanks every TextBox and ComboBox that sits directly on a tab page. Controls nested inside
    ''' panels or group boxes on the page are not reached, because only tp.Controls is walked.
    ''' </summary>
    Private Sub ClearControls(ByVal tc As TabControl)
        Dim ctrl As Control
        For Each tp As TabPage In tc.TabPages
            For Each ctrl In tp.Controls
                If TypeOf ctrl Is TextBox Then
                    DirectCast(ctrl, TextBox).Text = Nothing
                End If

                If TypeOf ctrl Is ComboBox Then
                    DirectCast(ctrl, ComboBox).Text = Nothing
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Each dataset is written as a schema file plus a DiffGram data file in the current working
    ''' directory, so row states and original values survive a reload. The first failure stops the
    ''' remaining writes and skips the success message.
    ''' </summary>
    Public Sub SaveXML()
        Try
            DataSetTables.WriteXmlSchema("DataSetSchema_Tables.xml")
            DataSetTables.WriteXml("DataSetData_Tables.xml", XmlWriteMode.DiffGram)

            Dataset_CP.WriteXmlSchema("DataSetSchema_CP.xml")
            Dataset_CP.WriteXml("DataSetData_CP.xml", XmlWriteMode.DiffGram)

            Dataset_Comment.WriteXmlSchema("DataSetSchema_Comment.xml")
            Dataset_Comment.WriteXml("DataSetData_Comment.xml", XmlWriteMode.DiffGram)

            Dataset_Target.WriteXmlSchema("DataSetSchema_Target.xml")
            Dataset_Target.WriteXml("DataSetData_Target.xml", XmlWriteMode.DiffGram)


            Dataset_Facilities.WriteXmlSchema("Dataset_Facilities.xml")
            Dataset_Facilities.WriteXml("Dataset_Facilities.xml", XmlWriteMode.DiffGram)

        Catch ex As Exception
            MsgBox("Failed to save DataSet" & vbNewLine & ex.Message)
            Exit Sub
        End Try
        MsgBox("DataSet saved successfully")
    End Sub

    Public Sub XMLRead()
        Try
            ' An older combined file pair is merged in first, but only when both of its files
            ' exist.
            If IO.File.Exists("DataSetSchema.xml") AndAlso IO.File.Exists("DataSetData.xml") Then
                DataSetTables.ReadXmlSchema("DataSetSchema.xml")
                DataSetTables.ReadXml("DataSetData.xml", XmlReadMode.DiffGram)
            End If

            ' Every schema is read before its data because DiffGram reading needs the table
            ' structure to exist already. A missing file here throws, and the catch then skips
            ' every dataset after it.
            DataSetTables.ReadXmlSchema("DataSetSchema_Tables.xml")
            DataSetTables.ReadXml("DataSetData_Tables.xml", XmlReadMode.DiffGram)

            Dataset_CP.ReadXmlSchema("DataSetSchema_CP.xml")
            Dataset_CP.ReadXml("DataSetData_CP.xml", XmlReadMode.DiffGram)

            Dataset_Comment.ReadXmlSchema("DataSetSchema_Comment.xml")
            Dataset_Comment.ReadXml("DataSetData_Comment.xml", XmlReadMode.DiffGram)


            Dataset_Target.ReadXmlSchema("DataSetSchema_Target.xml")
            Dataset_Target.ReadXml("DataSetData_Target.xml", XmlReadMode.DiffGram)

            Dataset_Facilities.ReadXmlSchema("Dataset_Facilities.xml")
            Dataset_Facilities.ReadXml("Dataset_Facilities.xml", XmlReadMode.IgnoreSchema)

        Catch ex As Exception
            MsgBox("Failed to load DataSet" & vbNewLine & ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub BackgroundWorkerPMTCT_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerPMTCT.DoWork
        ' Blocks the worker thread for one second and returns no result.
        Thread.Sleep(1000)
    End Sub
    Private Sub BackgroundWorkerPMTCT_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerPMTCT.RunWorkerCompleted

    End Sub
    Private Sub BackgroundWorkerAll_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerAll.RunWorkerCompleted
        ' Exceptions thrown by LoadQuery or SynchroniseData on the worker thread arrive here as
        ' e.Error, and this handler runs back on the UI thread.
        If e.Error IsNot Nothing Then
            MsgBox("Failed to synchronise data" & vbNewLine & e.Error.Message)
        End If
    End Sub

    ''' <summary>
    ''' Toggles the data-use list and closes the other three, so at most one list is open at a time.
    ''' The buttons below are then repositioned to make room for it.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles cmdDataUse.Click
        If ListView2.Visible = True Then
            ListView2.Visible = False
        Else
            ListView2.Visible = True
            ListView1.Visible = False
            ListView3.Visible = False
            ListView4.Visible = False
        End If
        ControlResize()
    End Sub
    Private Sub ParentForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        currentlocation2 = cmdDataUse.Location.Y
        currentlocation3 = cmdAnalysis.Location.Y
        currentlocation4 = cmdReports.Location.Y
        ' Login blocks here modally. If AllowUserAccess is still False afterwards, the close is
        ' queued through BeginInvoke to run after Load returns rather than from inside the Load
        ' handler, and the online switch is left unset.
        frmSQLSever.ShowDialog()
        If AllowUserAccess = False Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If
        WorkOnline.Checked = True
    End Sub
    Private Sub ParentForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Filled in Shown rather than Load so the values set by the login dialog are available.
        ' Refresh repaints the labels at once.
        labelConnectedTo.Text = ModAllPrograms.ConnectedTo
        LabelUserName.Text = ModUser.CurrentUser.FullName
        labelConnectedTo.Refresh()
        LabelUserName.Refresh()
    End Sub

    Private Sub ListView4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView4.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles cmdSettings.Click
        If ListView1.Visible = True Then
            ListView1.Visible = False
        Else
            ListView1.Visible = True
            ListView2.Visible = False
            ListView3.Visible = False
            ListView4.Visible = False
        End If
        ControlResize()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles cmdAnalysis.Click
        If ListView3.Visible = True Then
            ListView3.Visible = False
        Else
            ListView3.Visible = True
            ListView1.Visible = False
            ListView2.Visible = False
            ListView4.Visible = False
        End If
        ControlResize()
    End Sub
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles cmdReports.Click
        If ListView4.Visible = True Then
            ListView4.Visible = False
        Else
            ListView4.Visible = True
            ListView1.Visible = False
            ListView2.Visible = False
            ListView3.Visible = False
        End If
        ControlResize()
    End Sub

    ''' <summary>
    ''' Resets the three buttons to their saved positions first, then shifts the ones below the open
    ''' list by its height. For example, with saved Y values 200, 240 and 280 and ListView1 open at
    ''' height 120, the buttons land at 320, 360 and 400. With ListView2 open only Analysis and
    ''' Reports move, and with ListView3 only Reports moves. ListView4 sits below the last button,
    ''' so nothing moves when it is open.
    ''' </summary>
    Public Sub ControlResize()

        cmdDataUse.Location = New Point(cmdDataUse.Location.X, currentlocation2)
        cmdAnalysis.Location = New Point(cmdAnalysis.Location.X, currentlocation3)
        cmdReports.Location = New Point(cmdReports.Location.X, currentlocation4)

        If ListView1.Visible Then

            cmdDataUse.Location = New Point(cmdDataUse.Location.X, cmdDataUse.Location.Y + ListView1.Height)

            cmdAnalysis.Location = New Point(cmdAnalysis.Location.X, cmdAnalysis.Location.Y + ListView1.Height)
            cmdReports.Location = New Point(cmdReports.Location.X, cmdReports.Location.Y + ListView1.Height)
        ElseIf ListView2.Visible Then

            cmdAnalysis.Location = New Point(cmdAnalysis.Location.X, cmdAnalysis.Location.Y + ListView2.Height)
            cmdReports.Location = New Point(cmdReports.Location.X, cmdReports.Location.Y + ListView2.Height)
        ElseIf ListView3.Visible Then

            cmdReports.Location = New Point(cmdReports.Location.X, cmdReports.Location.Y + ListView3.Height)
        Else
            ' Reached when no list or only ListView4 is open, leaving every button at its saved
            ' position.
            cmdDataUse.Location = New Point(cmdDataUse.Location.X, currentlocation2)
            cmdAnalysis.Location = New Point(cmdAnalysis.Location.X, currentlocation3)
            cmdReports.Location = New Point(cmdReports.Location.X, currentlocation4)

        End If
    End Sub

    Private Sub cmdUpload_Click(sender As Object, e As EventArgs) Handles cmdUpload.Click
        ' Upload is refused in three cases: when ModUser reports a freeze, when the status label
        ' shows the frozen text, or when the connection is to the local database file.
        If ModUser.DataEntryFrozen() = True Then
            MsgBox("Data entry is currently frozen", MsgBoxStyle.Information, "delay")
            Exit Sub
        ElseIf DataEntryStatus.Text = "Data Entry: Frozen" Then
            MsgBox("Data entry is currently frozen", MsgBoxStyle.Information, "delay")
            Exit Sub
        ElseIf ModVariables.ServerName = "Local DB" Then
            MsgBox("This option is only available if connected to the Central Server", MsgBoxStyle.Critical, "Service denied for local datafile")
            Exit Sub
        End If
        ' The wizard Aggregate left open (modeless) is closed first: ShowDialog refuses a visible form.
        If frmImportExport.Visible Then frmImportExport.Close()
        ' ClickOption records the chosen mode in shared state before the dialog opens. The image
        ' index picks the upload icon from ImageList1, and Download and Load Data both use index
        ' 16.
        ClickOption = "Upload"
        frmImportExport.cmdOk.ImageList = ImageList1
        frmImportExport.cmdOk.ImageIndex = 17
        frmImportExport.cmdOk.BackColor = Color.SeaShell
        frmImportExport.checkBulkDownload.Visible = False
        frmImportExport.comboGtrend.Visible = False
        frmImportExport.LabelGTrend.Visible = False
        frmImportExport.cmdOk.Text = "Upload"
        ' Modal, so this handler waits until the dialog is closed.
        frmImportExport.ShowDialog()
    End Sub
    Private Sub cmdDownload_Click(sender As Object, e As EventArgs) Handles cmdDownload.Click
        ' Download needs the central server but, unlike Upload, ignores the data-entry freeze.
        If ModVariables.ServerName = "Local DB" Then
            MsgBox("This option is only available if connected to the Central Server", MsgBoxStyle.Critical, "Service denied for local datafile")
            Exit Sub
        End If
        If frmImportExport.Visible Then frmImportExport.Close()
        ClickOption = "Download"
        frmImportExport.cmdOk.ImageList = ImageList1
        frmImportExport.cmdOk.ImageIndex = 16
        frmImportExport.cmdOk.BackColor = Color.LightGray
        frmImportExport.cmdOk.Text = "Download"
        ' Only Download and Load Data expose the bulk-download option.
        frmImportExport.checkBulkDownload.Visible = True
        frmImportExport.comboGtrend.Visible = False
        frmImportExport.LabelGTrend.Visible = False
        frmImportExport.ShowDialog()
    End Sub
    Private Sub cmdCompleteness_Click(sender As Object, e As EventArgs) Handles cmdCompleteness.Click
        If frmImportExport.Visible Then frmImportExport.Close()
        ClickOption = "Completeness"
        frmImportExport.cmdOk.ImageList = ImageList1
        frmImportExport.cmdOk.ImageIndex = 19
        frmImportExport.cmdOk.BackColor = Color.LemonChiffon
        frmImportExport.checkBulkDownload.Visible = False
        frmImportExport.comboGtrend.Visible = False
        frmImportExport.LabelGTrend.Visible = False
        frmImportExport.cmdOk.Text = "Completeness"
        frmImportExport.ShowDialog()

    End Sub
    Private Sub WorkOffline_CheckedChanged(sender As Object, e As EventArgs) Handles WorkOffline.CheckedChanged
        ' Runs only when offline mode becomes checked. Answering No leaves offline mode on without
        ' loading anything.
        If WorkOffline.Checked = True Then
            Dim i As Integer = MsgBox("Do you want to load data from the server", MsgBoxStyle.YesNo, "load data")
            If i = MsgBoxResult.Yes Then
                If frmImportExport.Visible Then frmImportExport.Close()
                ClickOption = "Load Data"
                frmImportExport.cmdOk.ImageList = ImageList1
                frmImportExport.cmdOk.ImageIndex = 16
                frmImportExport.cmdOk.BackColor = Color.LightSalmon
                frmImportExport.cmdOk.Text = "Load Data"
                frmImportExport.checkBulkDownload.Visible = True
                frmImportExport.comboGtrend.Visible = False
                frmImportExport.LabelGTrend.Visible = False
                frmImportExport.ShowDialog()
            End If
        End If
    End Sub

    Private Sub WorkOnline_CheckedChanged(sender As Object, e As EventArgs) Handles WorkOnline.CheckedChanged


    End Sub
    Private Sub cmdSync_Click(sender As Object, e As EventArgs) Handles cmdSync.Click
        ' RunWorkerAsync throws if the worker is already running, so repeated clicks during a sync
        ' are ignored.
        If BackgroundWorkerAll.IsBusy <> True Then
            ' Start the asynchronous operation.
            BackgroundWorkerAll.RunWorkerAsync()
        End If
    End Sub

    ''' <summary>
    ''' When no tab is open, neither branch runs and the click does nothing. Choosing No with
    ''' several tabs open removes only the selected tab and leaves the close button visible.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Dim tabCount As Integer = TabControl1.TabPages.Count
        If TabControl1.TabPages.Count = 1 Then
            TabControl1.TabPages.Remove(TabControl1.SelectedTab)
            cmdClose.Hide()
            TabControl1.Visible = False
        ElseIf TabControl1.TabPages.Count > 1 Then
            If MsgBox("You have " & TabControl1.TabPages.Count & " Reports open, Do you want to close all ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                TabControl1.TabPages.Clear()
                cmdClose.Hide()
                TabControl1.Visible = False
            Else
                TabControl1.TabPages.Remove(TabControl1.SelectedTab)

            End If
        End If

    End Sub


    Private Sub BackgroundWorkerAll_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerAll.DoWork
        ' Runs on a worker thread in this order: the query load first, then the synchronisation.
        LoadQuery()
        SynchroniseData()

    End Sub

    Private Sub ListView3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView3.SelectedIndexChanged

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub cmdAgreagate_Click(sender As Object, e As EventArgs) Handles cmdAgreagate.Click
        ' Unlike the other modes, the wizard opens modeless, so the main form stays usable while
        ' it is open. This is why the other handlers close it before calling ShowDialog.
        ClickOption = "Aggregate"

        frmImportExport.cmdOk.ImageList = ImageList1
        frmImportExport.cmdOk.ImageIndex = 18
        frmImportExport.cmdOk.BackColor = Color.Khaki
        frmImportExport.checkBulkDownload.Visible = False
        frmImportExport.comboGtrend.Visible = False
        frmImportExport.LabelGTrend.Visible = False
        frmImportExport.cmdOk.Text = "Aggregate"
        frmImportExport.Show()

    End Sub

    Private Sub cmdLogout_Click_1(sender As Object, e As EventArgs) Handles cmdLogout.Click
        ' A password shorter than six characters sends the user to change it, and logout stops
        ' there.
        If Len(UserPaswordEntry) < 6 Then
            MsgBox("Change the default password before log out")
            frmChangePassword.ShowDialog()
            Exit Sub
        End If

        ' Under Mono, removing the page that holds the focused box makes the tab control take the
        ' focus while its selected index still names the removed page: focus leaves the tabs first.
        cmdLogout.Select()
        TabControl1.TabPages.Clear()
        cmdClose.Hide()
        TabControl1.Visible = False
        ' The logout is recorded while the session's data is still loaded. After that, every
        ' dataset and sidebar list is emptied so the next login starts with none of this user's
        ' data.
        ModUser.LogRecord("Logout")
        ModConnection.Dataset_Facilities.Clear()
        DataSetTables.Clear()
        tblChart.Clear()
        Dataset_AllDataValue.Clear()
        Dataset_Target.Clear()
        Dataset_AllDataValue1.Clear()
        Dataset_Comment.Clear()
        DatasetAllData.Clear()
        DataSet_DataReview.Clear()
        Dataset_CP.Clear()
        DataSetTables.Clear()
        ListView1.Items.Clear()
        ListView2.Items.Clear()
        ListView3.Items.Clear()
        ListView4.Items.Clear()
        ' Reopens the login dialog modally, and the form stays blocked until it is closed.
        frmSQLSever.ShowDialog()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
