Partial Module ModTAF

    ''' <summary>
    ''' StaffID of the logged-in user in Dataset_Facilities.tblUser, DBNull when the user is not there.
    ''' </summary>
    Public ReadOnly Property IDofStaff As Object
        Get
            Dim rows() As DataRow = Dataset_Facilities.Tables("tblUser").Select("UserName='" & Replace(CurrentUser.UserName, "'", "''") & "'")
            If rows.Length = 0 Then Return DBNull.Value
            Return rows(0)("StaffID")
        End Get
    End Property

End Module
