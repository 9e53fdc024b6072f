<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPEP
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label90 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblSn_PEP As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents PEP01_1M As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents PEP01_2M As TextBox
    Friend WithEvents PEP01_2F As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents PEP01_U15_M As TextBox
    Friend WithEvents PEP01_U15_F As TextBox
    Friend WithEvents PEP01_G15_M As TextBox
    Friend WithEvents PEP01_G15_F As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents PEP01_5M As TextBox
    Friend WithEvents PEP01_5F As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label81 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label85 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label88 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label89 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents PEP02_P As TextBox
    Friend WithEvents PEP02_S As TextBox
    Friend WithEvents PEP02_H As TextBox
    Friend WithEvents PEP02_L As TextBox
    Friend WithEvents PEP02_I As TextBox
    Friend WithEvents PEP02_O As TextBox
    Friend WithEvents PEP03_HP As TextBox
    Friend WithEvents PEP03_HO As TextBox
    Friend WithEvents PEP03_SN As TextBox
    Friend WithEvents PEP03_S As TextBox
    Friend WithEvents PEP03_O As TextBox
    Friend WithEvents PEP03_TOTAL As TextBox
    Friend WithEvents PEP04_1 As TextBox
    Friend WithEvents PEP04_2 As TextBox
    Friend WithEvents PEP04_3 As TextBox
    Friend WithEvents PEP04_4 As TextBox
    Friend WithEvents PEP05_1M As TextBox
    Friend WithEvents PEP05_1F As TextBox
    Friend WithEvents PEP05_2M As TextBox
    Friend WithEvents PEP05_2F As TextBox
    Friend WithEvents PEP05_U15_M As TextBox
    Friend WithEvents PEP05_U15_F As TextBox
    Friend WithEvents PEP05_G15_M As TextBox
    Friend WithEvents PEP01_1F As TextBox
    Friend WithEvents PEP05_G15_F As TextBox
    Friend WithEvents PEP05_5M As TextBox
    Friend WithEvents PEP05_5F As TextBox
    Friend WithEvents PEP05_TOTAL_M As TextBox
    Friend WithEvents PEP05_TOTAL_F As TextBox
    Friend WithEvents PEP06_1 As TextBox
    Friend WithEvents PEP06_2 As TextBox
    Friend WithEvents PEP06_3 As TextBox
    Friend WithEvents PEP06_4 As TextBox
    Friend WithEvents PEP06_TOTAL As TextBox
    Friend WithEvents PEP07_1 As TextBox
    Friend WithEvents PEP07_2 As TextBox
    Friend WithEvents PEP07_3 As TextBox
    Friend WithEvents PEP07_4 As TextBox
    Friend WithEvents PEP07_TOTAL As TextBox
    Friend WithEvents PEP01_TOTAL_M As TextBox
    Friend WithEvents PEP01_TOTAL_F As TextBox
    Friend WithEvents PEP02_TOTAL As TextBox
    Friend WithEvents PEP04_TOTAL As TextBox
    Friend WithEvents PEP02_C As TextBox
    Friend WithEvents PEP02_N As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ComboQuater As ComboBox
    Friend WithEvents ComboYear As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents txtDistrictID As TextBox
    Friend WithEvents txtRegionID As TextBox
    Friend WithEvents ComboDistrict As ComboBox
    Friend WithEvents ComboRegion As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtFacilityID As TextBox
    Friend WithEvents ComboFacility As ComboBox
End Class
