Imports System.Data.SqlClient

Partial Public Class frmLab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The patient-level database CTC2DataAnalysis, on the server chosen at login.
    ''' </summary>
    Private Function GetConnectionString() As String
        Return connString1
    End Function

    ''' <summary>
    ''' Puts the selected facility's CTC code in txtFacilityID1 and reads the facility's patients,
    ''' stamped with that code (FormNumber) by the CTC2 import, into Dataset_PatientLevel.tblPatients.
    ''' </summary>
    Private Sub FillID()
        FillComboboxFacilityALL_CTCID(txtFacilityID)
        txtFacilityID1.Text = Facilityid
        If Dataset_PatientLevel.Tables.Contains("tblPatients") Then Dataset_PatientLevel.Tables("tblPatients").Clear()
        Dim da As New SqlDataAdapter("SELECT FormNumber AS FacilityID, PatientID FROM tblPatients WHERE FormNumber = @FacilityID ORDER BY PatientID", GetConnectionString())
        da.SelectCommand.Parameters.AddWithValue("@FacilityID", txtFacilityID1.Text)
        da.Fill(Dataset_PatientLevel, "tblPatients")
    End Sub

    ''' <summary>
    ''' Stores the high viral load case of the chosen patient on the patient's row.
    ''' </summary>
    Private Sub AddHVL()
        If txtFacilityID1.Text = Nothing Or ComboPatients.Text = Nothing Or TextBox1.Text = Nothing Then
            MsgBox("Sync the patients, then choose the patient and fill in the result", MsgBoxStyle.Information, "HVL case")
            Exit Sub
        End If
        Using cn As New SqlConnection(GetConnectionString())
            cn.Open()
            Dim cmd As New SqlCommand("UPDATE tblPatients SET HVLPregBreast = @HVLPregBreast, HVLTestIndication = @HVLTestIndication, HVLResult = @HVLResult, HVLResultDate = @HVLResultDate " &
                                      "WHERE FormNumber = @FacilityID AND PatientID = @PatientID", cn)
            cmd.Parameters.AddWithValue("@HVLPregBreast", ComboBox3.Text)
            cmd.Parameters.AddWithValue("@HVLTestIndication", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@HVLResult", TextBox1.Text)
            cmd.Parameters.AddWithValue("@HVLResultDate", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@FacilityID", txtFacilityID1.Text)
            cmd.Parameters.AddWithValue("@PatientID", ComboPatients.Text)
            cmd.ExecuteNonQuery()
        End Using
        MsgBox("HVL case saved successfully", MsgBoxStyle.Information, "Save record")
    End Sub

End Class
