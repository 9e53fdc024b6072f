' Views and edits travel authorisation records on one form. Picking a traveller refills the TAF ID
' list and loads that record. The region, district and facility combos cascade: each clears the
' IDs and text below it, then refreshes the trip report. A timer keeps each approval row's sign,
' date and approve controls enabled only for the user whose full name fills that row, and it keeps
' the total amount current. Printing either captures Panel1 into a bitmap for PrintDocument1 or
' opens the report viewer, and several handlers act only once the shared frmLoaded flag is True.
Imports System.Runtime.InteropServices

Public Class frmTAF
    ''' <summary>
    ''' Holds the latest capture of Panel1 for PrintPage to draw; it stays Nothing until
    ''' CaptureScreen first runs, and each new capture disposes the previous bitmap.
    ''' </summary>
    Private memoryImage As Bitmap
    Private _ToolTip As New ToolTip

    ''' <summary>
    ''' GDI BitBlt, which copies a block of pixels from one device context to another; here it
    ''' copies from the panel's context to the bitmap's.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt")>
    Public Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long
    End Function

    ''' <summary>
    ''' Copies the pixels Panel1 currently shows on screen into memoryImage. The bitmap is built
    ''' from the panel's Graphics so that it matches the panel's resolution.
    ''' </summary>
    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Panel1.CreateGraphics()
        Dim s As Size = Panel1.Size
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc

        BitBlt(dc2, 0, 0, Panel1.ClientRectangle.Width, Panel1.ClientRectangle.Height, dc1, 0, 0, 13369376)
        ' Each HDC is released before its Graphics is disposed, because a Graphics cannot be used
        ' while its HDC is still held.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        memoryGraphics.Dispose()
        myGraphics.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the stored capture at the page's top-left corner, so CaptureScreen must have run
    ''' first.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CaptureScreen()
        PrintDocument1.Print()
    End Sub

    Private Sub frmTAF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Refills TAFID before ViewTAF reads TAFID.Text, so the record shown belongs to the newly
    ''' chosen traveller.
    ''' </summary>
    Private Sub NameofTraveller_SelectedIndexChanged(sender As Object, e As EventArgs) Handles NameofTraveller.SelectedIndexChanged
        If frmLoaded = True Then
            Dim StaffNameID As Integer
            StaffNameID = CInt(NameofTraveller.SelectedValue)

            FillTAFID(TAFID, StaffNameID)
            ViewTAF(CInt(NameofTraveller.SelectedValue), TAFID.Text)
        End If

    End Sub


    Private Sub TAFID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TAFID.SelectedIndexChanged
        ViewTAF(CInt(NameofTraveller.SelectedValue), TAFID.Text)
    End Sub

    ''' <summary>
    ''' Clears the district and facility IDs and text first, so values from the previous region do
    ''' not survive. ViewTripReport runs even before the form has loaded.
    ''' </summary>
    Private Sub ComboRegion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboRegion.SelectedIndexChanged
        txtDistrictID.Text = ""
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        ComboDistrict.Text = ""
        txtRegionID.Text = Nothing

        If frmLoaded = True Then
            txtRegionID.Text = ComboRegion.SelectedValue.ToString
            FillComboboxDistrict(ComboDistrict, txtRegionID.Text)
        End If
        ViewTripReport()
    End Sub

    Private Sub ComboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboDistrict.SelectedIndexChanged
        txtFacilityID.Text = ""
        ComboFacility.Text = ""
        txtDistrictID.Text = Nothing
        ' In VB, comparing a string with Nothing treats Nothing as an empty string, so this test
        ' passes only when a district is shown.
        If ComboDistrict.Text <> Nothing Then
            txtDistrictID.Text = ComboDistrict.SelectedValue.ToString
            FillComboboxFacilityALL(ComboFacility, txtRegionID.Text, txtDistrictID.Text)
        End If
        ViewTripReport()
    End Sub

    Private Sub ComboFacility_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboFacility.SelectedIndexChanged
        txtFacilityID.Text = Nothing
        ' Unlike region and district, a facility refreshes the report only when one is actually
        ' selected.
        If ComboFacility.Text <> Nothing Then
            txtFacilityID.Text = ComboFacility.SelectedValue.ToString
            ViewTripReport()
        End If

    End Sub



    ''' <summary>
    ''' Fills ComboTAFID for the chosen staff member; any resulting selection change runs
    ''' ViewTripReport through that combo's handler.
    ''' </summary>
    Private Sub ComboStaffName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboStaffName.SelectedIndexChanged

        If frmLoaded = True Then
            Dim StaffNameID As Integer
            StaffNameID = CInt(ComboStaffName.SelectedValue)

            FillTAFID(ComboTAFID, StaffNameID)
        End If
    End Sub


    ''' <summary>
    ''' The click, mouse-enter and hover handlers all show the same hint about the double-click.
    ''' </summary>
    Private Sub SitesToVisit_Click(sender As Object, e As EventArgs) Handles SitesToVisit.Click
        _ToolTip.Show("Double click to select list of facilities", SitesToVisit)
    End Sub

    Private Sub SitesToVisit_DoubleClick(sender As Object, e As EventArgs) Handles SitesToVisit.DoubleClick
        frmSelect.ShowDialog()
    End Sub

    Private Sub SitesToVisit_MouseEnter(sender As Object, e As EventArgs) Handles SitesToVisit.MouseEnter
        _ToolTip.Show("Double click to select list of facilities", SitesToVisit)
    End Sub

    Private Sub SitesToVisit_MouseHover(sender As Object, e As EventArgs) Handles SitesToVisit.MouseHover
        _ToolTip.Show("Double click to select list of facilities", SitesToVisit)
    End Sub

    Private Sub ComboTAFID_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboTAFID.SelectedIndexChanged
        ViewTripReport()
    End Sub

    Private Sub AccompaniedBy_DoubleClick(sender As Object, e As EventArgs) Handles AccompaniedBy.DoubleClick
        frmViewStaff.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on every tick, so enabled states follow whatever names are in ISName, DPName and
    ''' EDName.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If CurrentUser.FullName = ISName.Text Then
            ISSign.Enabled = True
            ISDate.Enabled = True
            ISApprove.Enabled = True
        Else
            ISSign.Enabled = False
            ISDate.Enabled = False
            ISApprove.Enabled = False

        End If
        If CurrentUser.FullName = DPName.Text Then
            DPSign.Enabled = True
            DPDate.Enabled = True
            DPApprove.Enabled = True
        Else
            DPSign.Enabled = False
            DPDate.Enabled = False
            DPApprove.Enabled = False
        End If

        If CurrentUser.FullName = EDName.Text Then
            EDSign.Enabled = True
            EDDate.Enabled = True
            EDApprove.Enabled = True
        Else
            EDSign.Enabled = False
            EDDate.Enabled = False
            EDApprove.Enabled = False
        End If

        ' Val reads the leading number of each box and returns 0 for text that is blank or
        ' non-numeric. For example, 1500, 250, "" and "abc" give 1750, shown as "1,750".
        TotalAmount.Text = Format(Val(OntravellAmount.Text) + Val(TaxAmount.Text) + Val(AccommodationAmount.Text) + Val(PerDiemAmount.Text) + Val(OtherAmount.Text) + Val(Other2Amount.Text), "#,##0")

    End Sub

    ''' <summary>
    ''' All three approve buttons call the same ApproveTAF, and none of them passes which role
    ''' approved.
    ''' </summary>
    Private Sub ISApprove_Click(sender As Object, e As EventArgs) Handles ISApprove.Click
        ApproveTAF()
    End Sub

    Private Sub DPApprove_Click(sender As Object, e As EventArgs) Handles DPApprove.Click
        ApproveTAF()
    End Sub

    Private Sub EDApprove_Click(sender As Object, e As EventArgs) Handles EDApprove.Click
        ApproveTAF()
    End Sub

    ''' <summary>
    ''' One handler serves all six amount boxes: the key is dropped whenever TrapKey returns True
    ''' for its character code.
    ''' </summary>
    Private Sub OntravellAmount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles OntravellAmount.KeyPress, PerDiemAmount.KeyPress, OtherAmount.KeyPress, Other2Amount.KeyPress, AccommodationAmount.KeyPress, TaxAmount.KeyPress
        e.Handled = TrapKey(Asc(e.KeyChar))
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub

    ''' <summary>
    ''' The activity list is filled before the dialog opens, so it shows current data.
    ''' </summary>
    Private Sub cmdActivity_Click(sender As Object, e As EventArgs) Handles cmdActivity.Click
        FillListActivities(frmActivity.ListActivities)
        frmActivity.ShowDialog()
    End Sub

    Private Sub cmdStaff_Click(sender As Object, e As EventArgs) Handles cmdStaff.Click
        frmViewStaff.ShowDialog()
    End Sub

    ''' <summary>
    ''' Sets the shared PrintTAFoption to "Single" before opening the viewer; cmdPrintC opens the
    ''' criteria form without setting it.
    ''' </summary>
    Private Sub cmdPrint_Click(sender As Object, e As EventArgs) Handles cmdPrint.Click
        PrintTAFoption = "Single"
        frmReportViewer.Show()
    End Sub

    Private Sub cmdPrintC_Click(sender As Object, e As EventArgs) Handles cmdPrintC.Click
        frmTAFcriteria.Show()
    End Sub
End Class
