Partial Public Class frmCTC2DB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TX_TB for the month of EndDate: patients current on ART whose latest TB screening in the six
    ''' months to the month end was positive. TX_TB_POS returns the query without its SELECT, and its
    ''' PatientID exists on both sides of the join, so the column is named with its source.
    ''' </summary>
    Private Function TX_TB(ByVal EndDate As String) As String
        Return "SELECT TX_CURR_Monthly2." & TX_TB_POS(EndDate).TrimStart()
    End Function

End Class
