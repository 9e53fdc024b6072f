' frmPMTCT_new is frmPMTCT (tabs ANC, LD, FO, MC on TableLayoutPanel2, 1, 3, 4) under the name the PMTCT_NEW save/delete and Aggregate code use
Module ModPMTCT_new
    Public ReadOnly Property frmPMTCT_new As frmPMTCT
        Get
            Return frmPMTCT
        End Get
    End Property
End Module
