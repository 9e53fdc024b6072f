''' <summary>
''' Runs a three-step picker in which only one of the region, district and facility lists is visible
''' at a time, and the visible list marks the current step. Next checks that at least one item in
''' the current list is ticked, then hides that list, shows the next one and calls FillListDistrict
''' or FillListFacility to fill it. criteria() recounts every ticked item and rebuilds the shared
''' variables Reg, Regions, Dis, Districts, Fac, Facilities and FacilitiesNames, which are not
''' declared in this class. OK writes the chosen facility names into frmTAF.SitesToVisit and closes
''' the form.
''' </summary>
Public Class frmSelect
    Private Sub frmSelect_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        FillListRegion(ListRegion)
        ListRegion.Visible = True
        ListDistricts.Visible = False
        ListFacilities.Visible = False
        cmdPrevious.Enabled = False
        cmdNext.Enabled = True
        Label1.Text = "Select Region"

    End Sub
    ''' <summary>
    ''' Resets every counter to 0 and every string to "" before rebuilding them, so a list with
    ''' nothing ticked yields 0 and an empty string. Items are typed as Object, so Checked, Text and
    ''' SubItems are resolved at run time.
    ''' </summary>
    Private Sub criteria()
        'checking the checkboxes for regions
        Reg = 0
        For Each ListItemR As Object In Me.ListRegion.Items
            If ListItemR.Checked = True Then
                Reg += 1
            End If
        Next

        Dim ind As Integer
        ind = 0
        Regions = ""
        For Each ListItemC As Object In Me.ListRegion.Items
            If ListItemC.Checked = True Then
                If ind = 0 Then
                    ' Region and district names are single-quoted and joined with " , ". For
                    ' example, ticking North and Coast gives 'North' , 'Coast'.
                    Regions = "'" & ListItemC.Text & "'"
                Else
                    Regions = Regions & " , '" & ListItemC.Text & "'"
                End If
                ind += 1
            End If
        Next

        'checking the checkboxes for district

        Dis = 0
        For Each ListItem0 As Object In Me.ListDistricts.Items
            If ListItem0.Checked = True Then
                Dis += 1
            End If
        Next

        ind = 0
        Districts = ""
        For Each ListItem As Object In Me.ListDistricts.Items
            If ListItem.Checked = True Then
                If ind = 0 Then
                    Districts = "'" & ListItem.Text & "'"
                Else
                    Districts = Districts & " , '" & ListItem.Text & "'"
                End If
                ind += 1
            End If
        Next


        'checking the checkboxes for facilities
        Fac = 0
        For Each ListItem1 As Object In Me.ListFacilities.Items
            If ListItem1.Checked = True Then
                Fac += 1
            End If
        Next

        ind = 0
        Facilities = ""
        FacilitiesNames = ""
        For Each ListItem2 As Object In Me.ListFacilities.Items

            If ListItem2.Checked = True Then
                If ind = 0 Then
                    ' Facilities are joined with "," and are not quoted. The first column goes
                    ' into Facilities and the second column (SubItems(1)) into FacilitiesNames, so
                    ' two ticked rows give something like 12,15 and A,B.
                    Facilities = ListItem2.Text
                    FacilitiesNames = ListItem2.SubItems(1).Text

                Else
                    Facilities = Facilities & "," & ListItem2.Text & ""
                    FacilitiesNames = FacilitiesNames & "," & ListItem2.SubItems(1).Text & ""
                End If
                ind += 1

            End If
        Next
    End Sub

    Private Sub cmdNext_Click(sender As System.Object, e As System.EventArgs) Handles cmdNext.Click
        ' criteria runs before the step check, so Reg, Dis and Fac reflect the ticks made on the
        ' current list.
        criteria()
        If ListRegion.Visible = True Then
            If Reg > 0 Then
                ListRegion.Visible = False
                ListDistricts.Visible = True
                ListFacilities.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                Label1.Text = "Select District"
                ' The district list is refilled every time this step is entered from the region
                ' step.
                FillListDistrict(ListDistricts)
            Else
                MsgBox("Check at least one region")
            End If
        Else
            If ListDistricts.Visible = True Then
                If Dis > 0 Then
                    ListRegion.Visible = False
                    ListDistricts.Visible = False
                    ListFacilities.Visible = True
                    cmdPrevious.Enabled = True
                    cmdNext.Enabled = False
                    Label1.Text = "Select Facility"
                    FillListFacility(ListFacilities)
                Else
                    MsgBox("Check at least one District")
                End If
            Else
                ' On the final step all three lists are hidden and only the label changes. From
                ' then on, only OK has any further effect.
                If ListFacilities.Visible = True Then
                    If Fac > 0 Then
                        ListRegion.Visible = False
                        ListDistricts.Visible = False
                        ListFacilities.Visible = False
                        cmdPrevious.Enabled = True
                        cmdNext.Enabled = False
                        Label1.Text = "Select Report"
                    Else
                        MsgBox("Check at least one Facility")
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Goes back one step without refilling or clearing the lists, so earlier ticks stay in place.
    ''' </summary>
    Private Sub cmdPrevious_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrevious.Click
        If ListDistricts.Visible = True Then
            ListRegion.Visible = True
            ListDistricts.Visible = False
            ListFacilities.Visible = False
            cmdPrevious.Enabled = False
            cmdNext.Enabled = True
            Label1.Text = "Select Region"
        Else
            If ListFacilities.Visible = True Then

                ListRegion.Visible = False
                ListDistricts.Visible = True
                ListFacilities.Visible = False
                cmdPrevious.Enabled = True
                cmdNext.Enabled = True
                Label1.Text = "Select District"
            End If
        End If
    End Sub

    Private Sub cmdOk_Click(sender As System.Object, e As System.EventArgs) Handles cmdOk.Click
        ' Rebuilds the selection so the facility names reflect the ticks at the moment OK is
        ' pressed, whichever step is showing.
        criteria()
        frmTAF.SitesToVisit.Text = FacilitiesNames
        Me.Close()

    End Sub
End Class
