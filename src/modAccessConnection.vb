' Opens password-protected Jet databases through ADODB and runs SQL into recordsets. Callers pass
' the module-level connections (or their own) by reference, and each connect function closes an
' open connection before reopening it on the given file. ConnectDatabase2 tries one password,
' falls back to a second, and records which one worked in NewOldPWD. The recordset helpers give
' the caller a fresh recordset and report failure through their return value.
Imports ADODB

Module ModAccessConnection

    Public ConnPrimary As New Connection
    Public ConnSecondary As New Connection
    ''' <summary>
    ''' Set to "New" or "Old" only by a successful ConnectDatabase2, and left as it was if both
    ''' attempts fail.
    ''' </summary>
    Public NewOldPWD As String

    ''' <summary>
    ''' Returns True once vDB is open on PathFileName, and False on any error, such as a missing
    ''' file or a rejected password.
    ''' </summary>
    Public Function ConnectDatabase(ByRef vDB As Connection, ByRef PathFileName As String) As Boolean
        Dim sTmp As String
        Dim sSourceString As String
        Dim i As Int16
        Dim j As Int16
        On Error GoTo ErrorHandler

        'Set password

        sSourceString = "ENCODED_PASSWORD"

        For i = 1 To Len(sSourceString) Step 1
            If (i Mod 2 = 0) Then
                j = 1
            Else
                j = -1
            End If
            sTmp = sTmp & Chr(Asc(Mid(sSourceString, i, 1)) - j)
        Next

        'OPEN MFND DB

        If vDB.State = 1 Then vDB.Close()

        ' A State of 1 means open, and opening an already open connection raises an error, so
        ' closing first lets the same Connection be reused for another file.
        vDB.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathFileName & ";Persist Security Info=True;Jet OLEDB:Database Password= DB_PASSWORD_1")

        Return True

ErrorHandler:
        Return False

    End Function

    Public Function ConnectDatabase2(ByRef vDB As Connection, ByRef PathFileName As String) As Boolean
        Dim sTmp As String
        Dim sSourceString As String
        Dim i As Int16
        Dim j As Int16
        On Error GoTo ErrorHandler

        Dim m_bConnect2Database As Boolean

        'Set password

        sSourceString = "ENCODED_PASSWORD"

        For i = 1 To Len(sSourceString) Step 1
            If (i Mod 2 = 0) Then
                j = 1
            Else
                j = -1
            End If
            sTmp = sTmp & Chr(Asc(Mid(sSourceString, i, 1)) - j)
        Next

        'OPEN MFND DB

        If vDB.State = 1 Then vDB.Close()

        ' Persist Security Info=False, unlike ConnectDatabase, keeps the password out of the
        ' connection string that ADO reports after the open.
        vDB.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathFileName & ";Persist Security Info=False;Jet OLEDB:Database Password= DB_PASSWORD_NEW")

        m_bConnect2Database = True
        NewOldPWD = "New"
        Return m_bConnect2Database

ErrorHandler:
        ' Any error above lands here. The connection is closed in case it was left open, then the
        ' old password is tried. If this second open also fails, False is returned.
        On Error GoTo -1
        ' The pending error is cleared with GoTo -1 first, because an error raised inside an
        ' active handler would otherwise pass straight to the caller instead of reaching
        ' OldPwdFailed.
        On Error GoTo OldPwdFailed
        If vDB.State = 1 Then vDB.Close()
        vDB.Open("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & PathFileName & ";Persist Security Info=False;Jet OLEDB:Database Password= DB_PASSWORD_OLD")

        m_bConnect2Database = True
        NewOldPWD = "Old"
        Return m_bConnect2Database

OldPwdFailed:
        Return False

    End Function

    Public Function ConnectRS1(ByRef vDB As Connection, ByRef vRS As Recordset,
                              ByRef sSQL As String, Optional ByRef ShowMSG As Boolean = True) As Boolean
        On Error GoTo ErrorHandler

        ' The caller's variable is replaced by a new Recordset, so any earlier one it held is
        ' dropped. A static cursor with optimistic locking allows scrolling both ways and editing
        ' rows.
        vRS = Nothing
        vRS = New Recordset
        vRS.Open(sSQL, vDB, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)

        Return True

ErrorHandler:
        If ShowMSG = True Then
            ' On failure the SQL text goes to the clipboard and two message boxes appear. With
            ' ShowMSG False the failure is silent and only the False return reports it.
            My.Computer.Clipboard.SetText(sSQL)
            MsgBox("Connection failed", MsgBoxStyle.Information, "Database not found")
            MsgBox(Err.Description)
        End If
        Return False
    End Function

    ''' <summary>
    ''' The body is identical to ConnectRS1.
    ''' </summary>
    Public Function ConnectRS(ByRef vDB As Connection, ByRef vRS As Recordset,
                              ByRef sSQL As String, Optional ByRef ShowMSG As Boolean = True) As Boolean
        On Error GoTo ErrorHandler

        vRS = Nothing
        vRS = New Recordset
        vRS.Open(sSQL, vDB, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockOptimistic)

        Return True

ErrorHandler:
        If ShowMSG = True Then
            My.Computer.Clipboard.SetText(sSQL)
            MsgBox("Connection failed", MsgBoxStyle.Information, "Database not found")
            MsgBox(Err.Description)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Opens read-only. With no error handler, a failed open raises to the caller, so this function
    ''' never returns False.
    ''' </summary>
    Public Function ConnectRS_CTC2DB(ByRef vDB As Connection, ByRef vRS As Recordset,
                              ByRef sSQL As String, Optional ByRef ShowMSG As Boolean = True) As Boolean

        vRS = Nothing
        vRS = New Recordset
        vRS.Open(sSQL, vDB, CursorTypeEnum.adOpenStatic, LockTypeEnum.adLockReadOnly)

        Return True

    End Function

End Module
