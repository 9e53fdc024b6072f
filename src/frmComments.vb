' Keeps a comments view in step with the filter combo boxes. Choosing a program refills the
' indicator list and then calls ViewComments, while indicator, project, quarter and year changes
' call ViewComments directly. Project, quarter and year changes first copy the selected project's
' value into txtFacilityID, and they do this only while a project is shown. On load the splitter
' width is capped, and the two text boxes handle Enter themselves.
Imports System.Windows.Forms

Public Class frmComments

    Private Sub Prgram_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProgram.SelectedIndexChanged
        ' The indicators are refilled from the new program before the view refreshes, so
        ' ViewComments sees the matching indicator list.
        FillComboboxDataReviewIndicators(Me.ComboIndicator, Me.ComboProgram)
        ViewComments()
    End Sub

    Private Sub ComboIndicator_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboIndicator.SelectedIndexChanged
        ViewComments()
    End Sub

    Private Sub frmComments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The splitter is only ever pulled back to 130 pixels and never widened: a distance of 200
        ' becomes 130, while 100 is kept.
        Dim expectedDistance As Integer = 130
        If Me.SplitContainer1.Orientation = Orientation.Vertical Then
            If Me.SplitContainer1.SplitterDistance > expectedDistance Then
                Me.SplitContainer1.SplitterDistance = expectedDistance
            End If
        Else
            If Me.SplitContainer1.SplitterDistance > expectedDistance Then
                Me.SplitContainer1.SplitterDistance = expectedDistance
            End If
        End If
    End Sub

    Private Sub ComboProject_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboProject.SelectedIndexChanged
        ' Visual Basic treats Nothing as an empty string when comparing strings, so this skips the
        ' refresh while no project text is shown.
        If Me.ComboProject.Text <> Nothing Then
            Me.txtFacilityID.Text = Me.ComboProject.SelectedValue.ToString
            ViewComments()
        End If

    End Sub

    ''' <summary>
    ''' AppendText always writes at the end of the text, so Enter adds a line break there even when
    ''' the caret is in the middle of the text.
    ''' </summary>
    Private Sub txtComments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtComments.KeyPress

        ' Check if Enter key is pressed
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Append new line to the existing content
            txtComments.AppendText(vbNewLine)
            ' Mark the event as handled to prevent the default Enter key behavior
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Dim expectedDistance As Integer = 130
        If Me.SplitContainer1.Orientation = Orientation.Vertical Then
            If Me.SplitContainer1.SplitterDistance > expectedDistance Then
                Me.SplitContainer1.SplitterDistance = expectedDistance
            End If
        Else
            If Me.SplitContainer1.SplitterDistance > expectedDistance Then
                Me.SplitContainer1.SplitterDistance = expectedDistance
            End If
        End If
    End Sub

    Private Sub ComboQuater_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboQuater.SelectedIndexChanged


        If Me.ComboProject.Text <> Nothing Then
            Me.txtFacilityID.Text = Me.ComboProject.SelectedValue.ToString
            ViewComments()
        End If

    End Sub

    Private Sub ComboYear_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboYear.SelectedIndexChanged


        If Me.ComboProject.Text <> Nothing Then
            Me.txtFacilityID.Text = Me.ComboProject.SelectedValue.ToString
            ViewComments()
        End If

    End Sub

    ''' <summary>
    ''' This works the same way as txtComments: the line break goes at the end of txtData, not at
    ''' the caret.
    ''' </summary>
    Private Sub txtData_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtData.KeyPress
        ' Check if Enter key is pressed
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            ' Append new line to the existing content
            txtData.AppendText(vbNewLine)
            ' Mark the event as handled to prevent the default Enter key behavior
            e.Handled = True
        End If
    End Sub
End Class
