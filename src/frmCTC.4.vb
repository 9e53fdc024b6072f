' Holds form-level helpers for database access and for the reporting-period text. ConnectDatabase2
' opens a password-protected Jet database on an ADODB connection. ConnectRS1 opens a recordset on
' a connection, so it needs an already-open connection. Both report failure by returning False
' instead of raising. APR builds a period description in LabelComments from ComboQuater, ComboYear
' and the selected tab of TabControl2, and it runs whenever a tab is selected.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports MySql.Data
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports Microsoft.Office
Imports ADODB
Imports System.Web
Imports System.Linq
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports Microsoft.SharePoint.Client
Imports Microsoft.SharePoint.Client.File
Imports System.Security


Partial Public Class frmCTC
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the database password from PasswordStr, then opens PathFileName through the Jet 4.0
    ''' provider, returning True on success and False on any error.
    ''' </summary>
    Function ConnectDatabase2(ByRef vDB As ADODB.Connection, ByRef PathFileName As String) As Boolean
        Dim charIndex As Integer
        Dim Decr As String
        Dim PasswordStr  As String
        Dim CharacterBeginNum As Integer
        Dim ChrDirection As Integer

        On Error GoTo Auth_Error

        Decr = ""
        PasswordStr = "<encoded-database-password>"
        CharacterBeginNum = Len(PasswordStr)
        ' Characters at odd positions have their code raised by one and characters at even
        ' positions have it lowered by one, so position 1 becomes Asc + 1 and position 2 becomes
        ' Asc - 1.
        For charIndex = 1 To CharacterBeginNum
            If (charIndex Mod 2 = 0) Then
                ChrDirection = 1
            Else
                ChrDirection = -1
            End If
            Decr = Decr & Chr(Asc(Mid(PasswordStr, charIndex, 1)) - ChrDirection)
        Next charIndex

        ' An already-open connection is closed first, because calling Open on an open ADODB
        ' connection raises an error, which would return False.
        If (vDB.State = ADODB.ObjectStateEnum.adStateOpen) Then vDB.Close()
        vDB.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathFileName & ";Persist Security Info=True;Jet OLEDB:Database Password= " & Decr)
        Return True


Auth_Error:
        Return False

    End Function
    ''' <summary>
    ''' Discards any previous vRS and opens a fresh static, optimistically locked recordset for sSQL
    ''' on vDB.
    ''' </summary>
    Function ConnectRS1(ByRef vDB As ADODB.Connection, ByRef vRS As ADODB.Recordset, ByRef sSQL As String, Optional ByRef ShowMSG As Boolean = True) As Boolean
        On Error GoTo ERR_DB
        vRS = Nothing
        vRS = New ADODB.Recordset
        vRS.Open(sSQL, vDB, ADODB.CursorTypeEnum.adOpenStatic, ADODB.LockTypeEnum.adLockOptimistic)
        Return True

' On failure with ShowMSG set, the failing SQL is copied to the clipboard and the error text is
' shown before the generic message.
ERR_DB:
        If (ShowMSG) Then
            My.Computer.Clipboard.SetText(sSQL)
            MsgBox(Err.Description)
            MsgBox("FATAL ERROR" & vbCrLf & "Database not found " & vbCrLf & " Make sure you are connected to" & vbCrLf & "CTC2 Database", MsgBoxStyle.Exclamation, "Database not found")
        End If
        Return False
    End Function

    ''' <summary>
    ''' Sets the period text from the quarter and year alone, ignoring which tab is selected.
    ''' </summary>
    Private Sub APR1()
        Dim colPeriod As New Collection


        TabControl2.Enabled = True
        If (ComboQuater.Text <> "") And (ComboYear.Text <> "") Then


            Dim selectedQuater = ComboQuater.Text

            Select Case selectedQuater

                Case "Jan-Mar"
                    LabelComments.Text = Nothing
                    ' For example, with year 2020 and Jan-Mar the label reads "SAPR 2020" with the
                    ' period 01/Oct/2019 to 31/Mar/2020.
                    LabelComments.Text = "SAPR " & Val(ComboYear.Text) & ":  Reporting period starting from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 31/Mar/" & Val(ComboYear.Text)
                Case "Jul-Sep"
                    LabelComments.Text = Nothing
                    LabelComments.Text = "APR " & Val(ComboYear.Text) & ":  Reporting period starting from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 30/Sep/" & Val(ComboYear.Text)

                Case Else
                    LabelComments.Text = "This report is not required for the selected period"
                    TabControl2.Enabled = False


            End Select
        Else : LabelComments.Text = Nothing

        End If

    End Sub
    ''' <summary>
    ''' TabControl2 is re-enabled first, so that only a quarter other than Jan-Mar or Jul-Sep leaves
    ''' it disabled.
    ''' </summary>
    Private Sub APR()
        Dim colPeriod As New Collection

        TabControl2.Enabled = True

        If (ComboQuater.Text <> "") And (ComboYear.Text <> "") Then


            ' Tab names other than Retention and Care match no case, so LabelComments keeps its
            ' previous text.
            Select Case TabControl2.SelectedTab.Name
                Case "Retention"
                    Dim selectedQuater = ComboQuater.Text
                    Select Case selectedQuater
                        Case "Jan-Mar"
                            LabelComments.Text = Nothing
                            ' Retention looks back one year further, so year 2020 with Jan-Mar
                            ' gives the range 01/Oct/2018 to 31/Mar/2019.
                            LabelComments.Text = "SAPR " & Val(ComboYear.Text) & ":  Clients who started ART from 01/Oct/" & Val(ComboYear.Text) - 2 & " to 31/Mar/" & Val(ComboYear.Text) - 1
                        Case "Jul-Sep"
                            LabelComments.Text = Nothing
                            LabelComments.Text = "APR " & Val(ComboYear.Text) & ":  Clients who started ART from 01/Oct/" & Val(ComboYear.Text) - 2 & " to 30/Sep/" & Val(ComboYear.Text) - 1
                        Case Else
                            LabelComments.Text = "This report is not required for the selected period"
                            TabControl2.Enabled = False

                    End Select

                Case "Care"
                    Dim selectedQuater = ComboQuater.Text
                    Select Case selectedQuater
                        Case "Jan-Mar"
                            LabelComments.Text = Nothing
                            LabelComments.Text = "SAPR " & Val(ComboYear.Text) & ":  Reporting period starting from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 31/Mar/" & Val(ComboYear.Text)
                        Case "Jul-Sep"
                            LabelComments.Text = Nothing
                            LabelComments.Text = "APR " & Val(ComboYear.Text) & ":  Reporting period starting from 01/Oct/" & Val(ComboYear.Text) - 1 & " to 30/Sep/" & Val(ComboYear.Text)
                        Case Else
                            LabelComments.Text = "This report is not required for the selected period"
                            TabControl2.Enabled = False
                    End Select


            End Select

        Else : LabelComments.Text = Nothing

        End If

    End Sub
    ''' <summary>
    ''' The label is recomputed on every tab change because the text depends on which tab is
    ''' selected.
    ''' </summary>
    Private Sub TabControl2_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl2.Selected
        APR()
    End Sub

End Class
