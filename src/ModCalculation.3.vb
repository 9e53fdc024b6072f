' Recomputes all nine total boxes on frmPEP from their component text boxes, so one call refreshes
' every total after any component changes.
Imports MySql.Data.MySqlClient

Module ModCalculation

    ''' <summary>
    ''' Each box is read with Val, which takes the leading number and returns 0 for blank or
    ''' non-numeric text, so "" counts as 0 and "12abc" as 12 instead of raising an error. Each
    ''' Double sum is written back as text.
    ''' </summary>
    Public Sub SumPEP()
        frmPEP.PEP01_TOTAL_M.Text = Val(frmPEP.PEP01_1M.Text) + Val(frmPEP.PEP01_2M.Text) + Val(frmPEP.PEP01_U15_M.Text) + Val(frmPEP.PEP01_G15_M.Text) + Val(frmPEP.PEP01_5M.Text)
        frmPEP.PEP01_TOTAL_F.Text = Val(frmPEP.PEP01_1F.Text) + Val(frmPEP.PEP01_2F.Text) + Val(frmPEP.PEP01_U15_F.Text) + Val(frmPEP.PEP01_G15_F.Text) + Val(frmPEP.PEP01_5F.Text)
        frmPEP.PEP02_TOTAL.Text = Val(frmPEP.PEP02_C.Text) + Val(frmPEP.PEP02_N.Text) + Val(frmPEP.PEP02_P.Text) + Val(frmPEP.PEP02_L.Text) + Val(frmPEP.PEP02_H.Text) + Val(frmPEP.PEP02_I.Text) + Val(frmPEP.PEP02_S.Text) + Val(frmPEP.PEP02_O.Text)
        frmPEP.PEP03_TOTAL.Text = Val(frmPEP.PEP03_HP.Text) + Val(frmPEP.PEP03_HO.Text) + Val(frmPEP.PEP03_SN.Text) + Val(frmPEP.PEP03_S.Text) + Val(frmPEP.PEP03_O.Text)
        frmPEP.PEP04_TOTAL.Text = Val(frmPEP.PEP04_1.Text) + Val(frmPEP.PEP04_2.Text) + Val(frmPEP.PEP04_3.Text) + Val(frmPEP.PEP04_4.Text)
        ' PEP05 follows the PEP01 layout, with separate M and F totals built from the same five
        ' kinds of boxes.
        frmPEP.PEP05_TOTAL_M.Text = Val(frmPEP.PEP05_1M.Text) + Val(frmPEP.PEP05_2M.Text) + Val(frmPEP.PEP05_U15_M.Text) + Val(frmPEP.PEP05_G15_M.Text) + Val(frmPEP.PEP05_5M.Text)
        frmPEP.PEP05_TOTAL_F.Text = Val(frmPEP.PEP05_1F.Text) + Val(frmPEP.PEP05_2F.Text) + Val(frmPEP.PEP05_U15_F.Text) + Val(frmPEP.PEP05_G15_F.Text) + Val(frmPEP.PEP05_5F.Text)
        frmPEP.PEP06_TOTAL.Text = Val(frmPEP.PEP06_1.Text) + Val(frmPEP.PEP06_2.Text) + Val(frmPEP.PEP06_3.Text) + Val(frmPEP.PEP06_4.Text)
        frmPEP.PEP07_TOTAL.Text = Val(frmPEP.PEP07_1.Text) + Val(frmPEP.PEP07_2.Text) + Val(frmPEP.PEP07_3.Text) + Val(frmPEP.PEP07_4.Text)
    End Sub
End Module
