Imports System.IO
Imports System.Xml.Linq
Imports QuabeTec

' DATIM upload, import and the update check against stubs/Datim (DATIM API and update server on 127.0.0.1:8085, started by .ci/run).
Public Class DatimTests
    ''' <summary>
    ''' Base address of the stub server; the DATIM and update URLs below are built on it.
    ''' </summary>
    Private Shared ReadOnly StandIn As String = "http://127.0.0.1:8085/"
    ' Where the program writes DATIM_Upload.xml and sasa.xml: its own folder (Ui points My.Application.Info there).
    Private Shared ReadOnly ProgramDir As String = Path.GetDirectoryName(GetType(ParentForm).Assembly.Location)

    ''' <summary>
    ''' Runs one statement on a connection built from HSESDB's connection string, which Using
    ''' closes; the command object is not kept.
    ''' </summary>
    Private Shared Sub Sql(text As String)
        Using c As New SqlClient.SqlConnection(ModConnection.HSESDB.ConnectionString)
            c.Open()
            Call New SqlClient.SqlCommand(text, c).ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub UseStandIn(password As String)
        ' Writes straight into the program's settings object, so every later upload in this
        ' process uses the stub URL and this password until they are changed again.
        QuabeTec.My.MySettings.Default("DatimUrl") = StandIn & "api/dataValueSets"
        QuabeTec.My.MySettings.Default("DatimPassword") = password
    End Sub

    ' Double-clicks a ParentForm.ListView2 entry; drive works the dialog it opens, which is then closed.
    Private Shared Sub OpenFromList(key As String, drive As Action(Of Form))
        ' A failure inside drive is caught and kept, so the dialog is still closed and the handler
        ' still returns True. After the double-click it is rethrown, with the full original text
        ' as message and the original as inner exception.
        Dim err As Exception = Nothing
        ' Ui's watcher forgets a closed dialog on its next tick only: a default form re-shown sooner is not answered.
        Threading.Thread.Sleep(300)
        ' Ui.Answer is set before the double-click, so the dialog that opens is handed to it, and
        ' it is reset to Nothing right after.
        Ui.Answer = Function(f)
                        Try
                            drive(f)
                        Catch ex As Exception
                            err = ex
                        End Try
                        f.Close()
                        Return True
                    End Function
        Ui.Run(Sub()
                   Dim list = CType(Session.Main, ParentForm).ListView2
                   list.SelectedItems.Clear()
                   list.Items(key).Selected = True
                   GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {EventArgs.Empty})
               End Sub)
        Ui.Answer = Nothing
        If err IsNot Nothing Then Throw New Exception(err.ToString(), err)
    End Sub

    Private Shared Sub Check(list As ListView, text As String)
        ' Checks the first item whose trimmed text equals text; First throws when none matches,
        ' failing the test at that step.
        list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text.Trim() = text).Checked = True
    End Sub

    Private Shared Sub RemoveRows()
            ' Removes, by their fixed IDs, the values, definitions and mapping rows the upload
            ' test inserts. It runs before the inserts to clear leftovers and again in Finally.
            Sql("DELETE FROM AllDataValue WHERE IndicatorID BETWEEN 91301 AND 91304")
            Sql("DELETE FROM tblIndicatorDefinition WHERE IndicatorID BETWEEN 91301 AND 91304")
            Sql("DELETE FROM tblCDCIndicatorMapping WHERE SNo IN (91301, 91302)")
    End Sub

    <Fact>
    Public Sub DatimReportUploadsTheMappedValuesOfTheQuarter()
        Session.LogIn()
        UseStandIn("YOUR_PASSWORD")
        RemoveRows()
        ' Four indicators on POS 31 for URSID 2001 and period 2431, and only three of them are
        ' named in the mapping rows. Each variable column holds a name wrapped in single quotes,
        ' doubled inside the SQL literal, and the second row's negative list is an empty quoted
        ' string.
        Sql("INSERT INTO tblIndicatorDefinition (IndicatorName, IndicatorID, POS) VALUES ('DATIM13_A', 91301, 31), ('DATIM13_N', 91302, 31), ('DATIM13_B', 91303, 31), ('DATIM13_X', 91304, 31)")
        Sql("INSERT INTO AllDataValue VALUES (2001, 2431, 31, 91301, 40), (2001, 2431, 31, 91302, 5), (2001, 2431, 31, 91303, 12), (2001, 2431, 31, 91304, 77)")
        Sql("INSERT INTO tblCDCIndicatorMapping (SNo, IndicatorID, POS, Positive_variables, Negative_variables, DataElement, CategoryOptionCombo) VALUES " &
            "(91301, 100, '31', '''DATIM13_A''', '''DATIM13_N''', 'deDATIM1301', 'coDATIM1301'), (91302, 100, '31', '''DATIM13_B''', '''''', 'deDATIM1302', 'coDATIM1302')")
        Try
            ' Reloads the mapping table into Dataset_Facilities so the upload sees the rows just
            ' inserted; Finally reloads it once they are gone.
            Ui.Run(Sub() LoadTable(Dataset_Facilities, "tblCDCIndicatorMapping", "SELECT * FROM tblCDCIndicatorMapping"))
            Ui.Messages.Clear()
            OpenFromList("DATIMReport", Sub(f)
                                            Dim w = CType(f, frmImportExport)
                                            ' Each wizard page checks one region, district,
                                            ' facility, programme or period and moves on with
                                            ' cmdNext; cmdOk on the period page starts the upload.
                                            Check(w.ListRegion, "02") : w.cmdNext.PerformClick()
                                            Check(w.ListDistricts, "0201") : w.cmdNext.PerformClick()
                                            Check(w.ListFacility, "2001") : w.cmdNext.PerformClick()
                                            Check(w.ListProgram, "31") : w.cmdNext.PerformClick()
                                            Check(w.ListPeriod, "2431") : w.cmdOk.PerformClick()
                                        End Sub)
            Assert.Contains("xml document has been successfully uploaded to DATIM Robin", Ui.Messages)
            Dim xml = XDocument.Load(Path.Combine(ProgramDir, "DATIM_Upload.xml")).Root
            ' The file's period attribute must equal ModUser.StatusQuarter.
            Assert.Equal(ModUser.StatusQuarter, xml.@period)
            ' Keeps only data values for orgUnit OU2001, as "element/combo=value" strings, and
            ' sorts them so the order in the file does not matter.
            Dim sent = xml.Elements().Where(Function(v) v.@orgUnit = "OU2001").Select(Function(v) v.@dataElement & "/" & v.@categoryOptionCombo & "=" & v.@value)
            ' 40 - 5 and 12 mapped; DATIM13_X (77) has no mapping and sends nothing.
            Assert.Equal({"deDATIM1301/coDATIM1301=35", "deDATIM1302/coDATIM1302=12"}, sent.OrderBy(Function(s) s).ToArray())
            ' The same file again: the stand-in already holds both values.
            Dim summary As String = Nothing
            Ui.Run(Sub() summary = ModDATIMxml.postXMLData())
            ' The reply summary is matched as raw text, quotes included.
            Assert.Contains("imported=""0"" updated=""2"" ignored=""0""", summary)
        Finally
            RemoveRows()
            Ui.Run(Sub() LoadTable(Dataset_Facilities, "tblCDCIndicatorMapping", "SELECT * FROM tblCDCIndicatorMapping"))
            File.Delete(Path.Combine(ProgramDir, "DATIM_Upload.xml"))
        End Try
    End Sub

    <Fact>
    Public Sub DatimConsoleWritesTheSampleAndShowsTheReply()
        Session.LogIn()
        UseStandIn("YOUR_PASSWORD")
        Dim reply As String = Nothing
        OpenFromList("frmDATIMUpload", Sub(f)
                                           Dim d = CType(f, frmDATIMUpload)
                                           ' Button1 and then Button3 are clicked; the test relies
                                           ' only on sasa.xml being written and on the reply shown
                                           ' in RichTextBox1.
                                           d.Button1.PerformClick()
                                           d.Button3.PerformClick()
                                           reply = d.RichTextBox1.Text
                                       End Sub)
        Dim sample = XDocument.Load(Path.Combine(ProgramDir, "sasa.xml")).Root
        ' Deleted straight after loading and before the asserts, so a failed check leaves no file
        ' behind.
        File.Delete(Path.Combine(ProgramDir, "sasa.xml"))
        ' Single throws unless the sample holds exactly one element.
        Assert.Equal("298", sample.Elements().Single().@value)
        Assert.Contains("StatusCode: 200", reply)
    End Sub

    <Fact>
    Public Sub DatimUploadWithWrongCredentialsIsRefused()
        Session.LogIn()
        UseStandIn("wrong")
        Try
            ' An empty data value set is enough: with the wrong password postXMLData must throw,
            ' and its message must carry 401.
            File.WriteAllText(Path.Combine(ProgramDir, "DATIM_Upload.xml"), "<dataValueSet xmlns=""http://dhis2.org/schema/dxf/2.0"" />")
            Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Run(Sub() ModDATIMxml.postXMLData()))
            Assert.Contains("401", ex.Message)
        Finally
            ' Restores the working password even when the assertion fails, so later uploads still
            ' succeed.
            UseStandIn("YOUR_PASSWORD")
            File.Delete(Path.Combine(ProgramDir, "DATIM_Upload.xml"))
        End Try
    End Sub

    ' UpdateChecker restarts the program with "exe|url|files|args|cmd" and exits: the test runs that restart itself,
    ' in a copy of the program in a temp folder, with /bin/true as the program Main1 starts afterwards.
    <Fact>
    Public Sub UpdateNewerThanTheBuildIsDownloaded()
        Session.LogIn()
        ' The served folder lies under stubs/Datim, four levels up from the program folder. It is
        ' created if missing and deleted at the end.
        Dim served = Path.GetFullPath(Path.Combine(ProgramDir, "..", "..", "..", "..", "stubs", "Datim", "update", "test13"))
        Dim target = Path.Combine(Path.GetTempPath(), "quabetec-update-" & Guid.NewGuid().ToString("N"))
        Dim build = GetType(ParentForm).Assembly.GetName().Version
        Directory.CreateDirectory(served)
        Directory.CreateDirectory(target)
        Try
            QuabeTec.My.MySettings.Default("UpdateUrl") = StandIn & "update/test13/"
            ' First round: version.txt offers the running build itself, then the file list, so no
            ' update is due and no message may appear.
            File.WriteAllText(Path.Combine(served, "version.txt"), build.ToString() & vbLf & "Update.txt")
            Ui.Messages.Clear()
            Ui.Run(Sub() UpdateChecker.CheckForUpdates_Clean())
            Assert.Empty(Ui.Messages)

            File.WriteAllText(Path.Combine(served, "version.txt"), New Version(build.Major, build.Minor, build.Build, build.Revision + 1).ToString() & vbLf & "Update.txt?Notes.txt")
            File.WriteAllText(Path.Combine(served, "Update.txt"), "new build")
            File.WriteAllText(Path.Combine(served, "Notes.txt"), "notes")
            ' The copy starts with an old Update.txt, so the assertion below proves the file was
            ' replaced.
            File.WriteAllText(Path.Combine(target, "Update.txt"), "old build")
            File.Copy(Path.Combine(ProgramDir, "QuabeTec.exe"), Path.Combine(target, "QuabeTec.exe"))
            ' The single argument splits on | into exe /bin/true, the stub update URL, files
            ' "Update.txt?Notes.txt", then an empty args field and an empty cmd field. The program
            ' copy runs under mono with the temp folder as its working directory.
            Dim updater = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(target, "QuabeTec.exe") & """ ""/bin/true|" & StandIn & "update/test13/|Update.txt?Notes.txt||""") With {.UseShellExecute = False, .WorkingDirectory = target})
            ' Waits up to 60 000 ms. A run that does not finish is killed, and the file checks
            ' below then fail.
            If Not updater.WaitForExit(60000) Then updater.Kill()
            Assert.Equal("new build", File.ReadAllText(Path.Combine(target, "Update.txt")))
            Assert.Equal("notes", File.ReadAllText(Path.Combine(target, "Notes.txt")))
            Assert.Empty(Directory.GetFiles(target, "*.old"))
        Finally
            QuabeTec.My.MySettings.Default("UpdateUrl") = StandIn & "update/"
            ' Both folders are deleted recursively whatever the outcome; the update URL goes back
            ' to the stub's default path.
            Directory.Delete(served, True)
            Directory.Delete(target, True)
        End Try
    End Sub
End Class
