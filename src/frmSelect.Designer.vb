<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelect
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListRegion = New System.Windows.Forms.ListView()
        Me.ListDistricts = New System.Windows.Forms.ListView()
        Me.ListFacilities = New System.Windows.Forms.ListView()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListRegion
        '
        Me.ListRegion.AllowColumnReorder = True
        Me.ListRegion.BackColor = System.Drawing.Color.Ivory
        Me.ListRegion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListRegion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListRegion.ForeColor = System.Drawing.Color.Black
        Me.ListRegion.FullRowSelect = True
        Me.ListRegion.GridLines = True
        Me.ListRegion.Location = New System.Drawing.Point(2, 36)
        Me.ListRegion.MultiSelect = False
        Me.ListRegion.Name = "ListRegion"
        Me.ListRegion.ShowItemToolTips = True
        Me.ListRegion.Size = New System.Drawing.Size(260, 301)
        Me.ListRegion.TabIndex = 95
        Me.ListRegion.UseCompatibleStateImageBehavior = False
        '
        'ListDistricts
        '
        Me.ListDistricts.AllowColumnReorder = True
        Me.ListDistricts.BackColor = System.Drawing.Color.Ivory
        Me.ListDistricts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListDistricts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListDistricts.ForeColor = System.Drawing.Color.Black
        Me.ListDistricts.FullRowSelect = True
        Me.ListDistricts.GridLines = True
        Me.ListDistricts.Location = New System.Drawing.Point(2, 36)
        Me.ListDistricts.MultiSelect = False
        Me.ListDistricts.Name = "ListDistricts"
        Me.ListDistricts.ShowItemToolTips = True
        Me.ListDistricts.Size = New System.Drawing.Size(260, 301)
        Me.ListDistricts.TabIndex = 96
        Me.ListDistricts.UseCompatibleStateImageBehavior = False
        '
        'ListFacilities
        '
        Me.ListFacilities.AllowColumnReorder = True
        Me.ListFacilities.BackColor = System.Drawing.Color.Ivory
        Me.ListFacilities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListFacilities.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListFacilities.ForeColor = System.Drawing.Color.Black
        Me.ListFacilities.FullRowSelect = True
        Me.ListFacilities.GridLines = True
        Me.ListFacilities.Location = New System.Drawing.Point(2, 36)
        Me.ListFacilities.MultiSelect = False
        Me.ListFacilities.Name = "ListFacilities"
        Me.ListFacilities.ShowItemToolTips = True
        Me.ListFacilities.Size = New System.Drawing.Size(260, 301)
        Me.ListFacilities.TabIndex = 97
        Me.ListFacilities.UseCompatibleStateImageBehavior = False
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(66, 344)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(65, 23)
        Me.cmdPrevious.TabIndex = 99
        Me.cmdPrevious.Text = "Previous"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(135, 344)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(64, 23)
        Me.cmdNext.TabIndex = 98
        Me.cmdNext.Text = "Next"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "Select Region"
        '
        'cmdOk
        '
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(85, 379)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(76, 39)
        Me.cmdOk.TabIndex = 102
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'frmSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(265, 430)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.ListFacilities)
        Me.Controls.Add(Me.ListDistricts)
        Me.Controls.Add(Me.ListRegion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListRegion As System.Windows.Forms.ListView
    Friend WithEvents ListDistricts As System.Windows.Forms.ListView
    Friend WithEvents ListFacilities As System.Windows.Forms.ListView
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
End Class
