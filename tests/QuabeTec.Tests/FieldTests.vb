Imports System.Data.SqlClient
Imports QuabeTec

' Site tracking (ListView3): patient tracing, travel authorisations, trip reports and SMS, driven
' through the program's own forms against the SQL Server stand-in (and the stand-in modem).
Public Class FieldTests
    Private Const Patient As String = "02-01-0001-990001"

    Private Shared Function Sql(catalog As String, query As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection("Data Source=127.0.0.1,51922;Initial Catalog=" & catalog & ";User ID=t;Password=t;Encrypt=yes;TrustServerCertificate=true")
            cn.Open()
            Dim cmd As New SqlCommand(query, cn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ' Double-clicks the Site Track entry, as ParentForm's list view does.
    Private Shared Sub Open(key As String)
        Dim lv = CType(Session.Main, ParentForm).ListView3
        lv.SelectedItems.Clear()
        lv.Items(key).Selected = True
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Choose(cb As ComboBox, text As String)
        cb.SelectedIndex = cb.FindStringExact(text)
    End Sub

    <Fact>
    Public Sub TracingListsTheDefaulterAndSavesAndDeletesTheOutcome()
        Session.LogIn()
        Sql("CTC2DataAnalysis", "DELETE FROM tblTracing WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "DELETE FROM tblPatients WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "DELETE FROM tblAppointments WHERE PatientID = @p0", Patient)
        Sql("CTC2DataAnalysis", "INSERT INTO tblPatients (FormNumber, PatientID, Sex, DateOfBirth) VALUES ('02010001', @p0, 'Female', '1990-05-01')", Patient)
        Sql("CTC2DataAnalysis", "INSERT INTO tblAppointments (FormNumber, PatientID, DateOfAppointment) VALUES ('02010001', @p0, '2025-03-10')", Patient)
        Try
            Ui.Run(Sub()
                       Open("Tracking")
                       Dim f = QuabeTec.My.MyProject.Forms.frmTracking
                       Choose(f.ComboRegion, "Region Two")
                       Choose(f.ComboDistrict, "District Two A")
                       Choose(f.ComboFacility, "Facility Three")
                       Choose(f.ComboYear, "2025")
                       Choose(f.ComboQuater, "Mar")
                       Assert.Equal(1, f.ListView1.Items.Count)
                       f.ListView1.Items(0).Selected = True
                       Click(f.ListView1)
                       Assert.Equal(Patient, f.PatientID.Text)
                       Ui.Messages.Clear()
                       CType(Session.Main, ParentForm).cmdSave.PerformClick()
                       Assert.Contains("Fill in the date of tracing and the tracing outcome", Ui.Messages)
                       f.TracingDate.Checked = True
                       f.TracingDate.Value = #3/20/2025#
                       Choose(f.TracingOutcome, "Death")
                       Assert.True(f.CausesOfdeath.Enabled)
                       Choose(f.CausesOfdeath, "Non-natural causes")
                       CType(Session.Main, ParentForm).cmdSave.PerformClick()
                   End Sub)
            Assert.Equal("3|Non-natural causes", Sql("CTC2DataAnalysis", "SELECT CONCAT(TracingOutcomeID, '|', CauseOfDeath) FROM tblTracing WHERE PatientID = @p0 AND ReportYear = '2025' AND ReportMonth = 'Mar'", Patient))
            Ui.Run(Sub() CType(Session.Main, ParentForm).cmdDelete.PerformClick())
            Assert.Equal(0L, CLng(Sql("CTC2DataAnalysis", "SELECT COUNT(*) FROM tblTracing WHERE PatientID = @p0", Patient)))
        Finally
            Sql("CTC2DataAnalysis", "DELETE FROM tblPatients WHERE PatientID = @p0", Patient)
            Sql("CTC2DataAnalysis", "DELETE FROM tblAppointments WHERE PatientID = @p0", Patient)
        End Try
    End Sub
End Class
