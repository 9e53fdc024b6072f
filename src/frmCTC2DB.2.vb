' Builds a checklist of Access .mdb files in the ListFiles view. The folder comes from
' txtFolderPath, which the browse button sets. Files are gathered either from that folder alone,
' listed by path, or from its whole tree, where each database's tblconfig supplies a facility ID
' and repeated IDs are flagged. Both ways check every row afterwards. The clear button rebuilds
' the columns those rows fill.
Imports ADODB
Imports System.IO
Imports System.IO.Compression

Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    Private Sub cmdBrowseFolder_Click(sender As Object, e As EventArgs) Handles cmdBrowseFolder.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            txtFolderPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub cmdAddFiles_Click(sender As Object, e As EventArgs) Handles cmdAddFiles.Click
        ListFilesInFolder(txtFolderPath.Text, "*.mdb", ListFiles)

        For Each item In ListFiles.Items
            item.Checked = True
        Next
    End Sub

    Public Sub SearchSubDirectories()

        Dim files() As String = Directory.GetFiles(txtFolderPath.Text, "*.mdb", SearchOption.AllDirectories)
        ' FacilitId collects earlier files' IDs as a comma list; the single-space start means the
        ' first split holds no real ID.
        FacilitId = " "
        CTCID = Nothing
        Dim Options(0) As String
        Options(0) = ""
        Dim rs As ADODB.Recordset

        For Each Foldername In files

            Dim Conn As ADODB.Connection
            Dim sqlx As String
            Conn = New ADODB.Connection

            sqlx = "SELECT Format([tblconfig.RegionCode],'00') & Format([tblconfig.DistrictCode],'00') & Format([tblconfig.facilitycode],'00') & Format([tblconfig.HealthCentreCode],'00') AS FacilityID from tblconfig;"
            sqlx = "SELECT Format([tblconfig.RegionCode],'00') & Format([tblconfig.DistrictCode],'00') & Format([tblconfig.facilitycode],'00') & Format([tblconfig.HealthCentreCode],'00') AS FacilityID from tblconfig;"
            sqlx = "Select (Left([HFRFacilityCode],2) & Mid([HFRFacilityCode],4,2) & Right([HFRFacilityCode],4)) as FacilityID from tblconfig"
            ' Only this last assignment takes effect; the earlier queries are overwritten before
            ' use.
            sqlx = "Select (HFRCode) as FacilityID from tblconfig"
            ' A connection failure ends the whole scan, so later files are not listed and the
            ' final check-all loop is skipped.
            If Not ConnectDatabase2(Conn, Foldername) Then
                MsgBox("Error: Connecting Database", vbExclamation, "Wrong database")
                Exit Sub
            End If

            Try
            If ConnectRS(Conn, rs, sqlx, True) = True Then
                ' The previous file's ID is appended before the current one is read, so the list
                ' holds only earlier IDs. With IDs 01, 02, 01 in turn, the third file sees "
                ' ,,01,02", matches 01 and alone gets Duplicates; the first 01 file stays
                ' unmarked.
                FacilitId = FacilitId & "," & CTCID
                CTCID = rs.Fields("FacilityID").Value

                Dim item = ListFiles.Items.Add(CTCID)
                item.SubItems.Add(Foldername)
                If Split(FacilitId, ",").Contains(CTCID) Then
                    item.SubItems.Add("Duplicates")
                End If
                rs.Close()
                Conn.Close()


            End If
            Finally
                ' Runs on success and on exceptions; rs is declared outside the loop, so the state
                ' check also skips a recordset already closed or never opened.
                If rs IsNot Nothing AndAlso rs.State = ADODB.ObjectStateEnum.adStateOpen Then rs.Close()
                If Conn.State = ADODB.ObjectStateEnum.adStateOpen Then Conn.Close()
            End Try

        Next

        For Each item In ListFiles.Items
            item.Checked = True
        Next
    End Sub
    ''' <summary>
    ''' Lists only the top folder, because Dir does not descend into subfolders. Each row's text and
    ''' its second column (where Run and OK read it) are the full path.
    ''' </summary>
    Public Function ListFilesInFolder(ByVal FolderPath As String, ByVal Extension As String, ByVal lvList As ListView)
        ' Search and add filenames into a listview control
        Dim FileName As String
        'populate a temp list view with the files with the specified extension
        FileName = Dir(FolderPath & "\" & Extension)

        Dim Original As New ListView
        ' Dir returns an empty string when nothing more matches, and VB compares Nothing equal to
        ' an empty string, so this ends the loop.
        While FileName <> Nothing
            Dim Dups As Integer = 0

            ' Check if the same folder and file name already exists
            For Each item As ListViewItem In ListFiles.Items
                ' Rows already in ListFiles are compared by full path, whatever lvList is passed.
                If item.Text = Original.Items.Add(FolderPath & "\" & FileName).Text Then
                    Dups += 1
                End If
            Next
            ' If original files no increment
            If Dups = 0 Then
                lvList.Items.Add(FolderPath & "\" & FileName).SubItems.Add(FolderPath & "\" & FileName)
            End If
            ' With no argument Dir continues the first call's pattern, so the search state lives
            ' in Dir.
            FileName = Dir()
        End While
    End Function

    Private Sub cmdClear_Click(sender As Object, e As EventArgs) Handles cmdClear.Click
        ' Clear removes columns as well as rows, so the ID, path and comment columns that
        ' SearchSubDirectories fills are rebuilt.
        ListFiles.Clear()
        ListFiles.View = View.Details
        ListFiles.Columns.Add("FacilityID", 100, HorizontalAlignment.Left)
        ListFiles.Columns.Add("File Path", 1000, HorizontalAlignment.Left)
        ListFiles.Columns.Add("Comments", 100, HorizontalAlignment.Left)
        ListFiles.CheckBoxes = True
    End Sub

    Private Sub ComboboxCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboboxCategory.SelectedIndexChanged
        FillComboboxIndicator1(ComboboxCategory, ComboIndicator)
    End Sub

    Private Sub cmdZip_Click(sender As Object, e As EventArgs) Handles cmdZip.Click
        Manage_ZipFile()
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click
        RunTblStartARTAnother()
    End Sub

    Private Sub Manage_ZipFile()

        ' ExtractToDirectory throws an IOException if any file it would write already exists, so a
        ' second run into the same folder fails.
        Dim pathname = "C:\path_to_zip_file.zip"
        Dim extractPath As String = "C:\path_to_extract_directory\"

        ' ตรวจสอบว่าโฟลเดอร์ปลายทางมีอยู่หรือยัง ถ้ายังไม่มีให้สร้าง
        If Not Directory.Exists(extractPath) Then
            Directory.CreateDirectory(extractPath)
        End If

        ' แตกไฟล์ ZIP ออกมา
        ZipFile.ExtractToDirectory(pathname, extractPath)

        ' สมมุติว่าเพิ่งจะแตกไฟล์ MDB ใน ZIP มาแล้ว
        Dim mdbFilePath As String = Path.Combine(extractPath, "your_database.accdb")
    End Sub

End Class
