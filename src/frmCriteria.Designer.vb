<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCriteria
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
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Main CTC")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Option B+")
        Me.ListPeriod = New System.Windows.Forms.ListView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TotalRecord = New System.Windows.Forms.Label()
        Me.cmdImport = New System.Windows.Forms.Button()
        Me.CheckRegion = New System.Windows.Forms.CheckBox()
        Me.CheckDistrict = New System.Windows.Forms.CheckBox()
        Me.CheckFacility = New System.Windows.Forms.CheckBox()
        Me.CheckPOS = New System.Windows.Forms.CheckBox()
        Me.cmdCompleteness = New System.Windows.Forms.Button()
        Me.ListTypeofReport = New System.Windows.Forms.ListView()
        Me.cmdExport = New System.Windows.Forms.Button()
        Me.cmdFinish = New System.Windows.Forms.Button()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListPOS = New System.Windows.Forms.ListView()
        Me.ListFacility = New System.Windows.Forms.ListView()
        Me.ListDistricts = New System.Windows.Forms.ListView()
        Me.ListRegion = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'ListPeriod
        '
        Me.ListPeriod.AllowColumnReorder = True
        Me.ListPeriod.BackColor = System.Drawing.Color.Ivory
        Me.ListPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListPeriod.ForeColor = System.Drawing.Color.Black
        Me.ListPeriod.FullRowSelect = True
        Me.ListPeriod.GridLines = True
        Me.ListPeriod.Location = New System.Drawing.Point(6, 28)
        Me.ListPeriod.MultiSelect = False
        Me.ListPeriod.Name = "ListPeriod"
        Me.ListPeriod.ShowItemToolTips = True
        Me.ListPeriod.Size = New System.Drawing.Size(260, 301)
        Me.ListPeriod.TabIndex = 66
        Me.ListPeriod.UseCompatibleStateImageBehavior = False
        Me.ListPeriod.View = System.Windows.Forms.View.Details
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Import From"
        Me.OpenFileDialog1.Filter = """*.mdb|*.mdb|All Files|*.*"""
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "CTC Report Type"
        Me.ColumnHeader1.Width = 171
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 374)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 16)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "Total record processed"
        '
        'TotalRecord
        '
        Me.TotalRecord.AutoSize = True
        Me.TotalRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRecord.Location = New System.Drawing.Point(154, 376)
        Me.TotalRecord.Name = "TotalRecord"
        Me.TotalRecord.Size = New System.Drawing.Size(15, 16)
        Me.TotalRecord.TabIndex = 64
        Me.TotalRecord.Text = "0"
        '
        'cmdImport
        '
        Me.cmdImport.Enabled = False
        Me.cmdImport.Location = New System.Drawing.Point(195, 377)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(75, 33)
        Me.cmdImport.TabIndex = 63
        Me.cmdImport.Text = "Import"
        Me.cmdImport.UseVisualStyleBackColor = True
        '
        'CheckRegion
        '
        Me.CheckRegion.AutoSize = True
        Me.CheckRegion.Location = New System.Drawing.Point(6, 335)
        Me.CheckRegion.Name = "CheckRegion"
        Me.CheckRegion.Size = New System.Drawing.Size(120, 17)
        Me.CheckRegion.TabIndex = 62
        Me.CheckRegion.Text = "Check/Uncheck All"
        Me.CheckRegion.UseVisualStyleBackColor = True
        '
        'CheckDistrict
        '
        Me.CheckDistrict.AutoSize = True
        Me.CheckDistrict.Location = New System.Drawing.Point(6, 335)
        Me.CheckDistrict.Name = "CheckDistrict"
        Me.CheckDistrict.Size = New System.Drawing.Size(120, 17)
        Me.CheckDistrict.TabIndex = 61
        Me.CheckDistrict.Text = "Check/Uncheck All"
        Me.CheckDistrict.UseVisualStyleBackColor = True
        '
        'CheckFacility
        '
        Me.CheckFacility.AutoSize = True
        Me.CheckFacility.Location = New System.Drawing.Point(6, 335)
        Me.CheckFacility.Name = "CheckFacility"
        Me.CheckFacility.Size = New System.Drawing.Size(120, 17)
        Me.CheckFacility.TabIndex = 60
        Me.CheckFacility.Text = "Check/Uncheck All"
        Me.CheckFacility.UseVisualStyleBackColor = True
        '
        'CheckPOS
        '
        Me.CheckPOS.AutoSize = True
        Me.CheckPOS.Location = New System.Drawing.Point(6, 334)
        Me.CheckPOS.Name = "CheckPOS"
        Me.CheckPOS.Size = New System.Drawing.Size(120, 17)
        Me.CheckPOS.TabIndex = 59
        Me.CheckPOS.Text = "Check/Uncheck All"
        Me.CheckPOS.UseVisualStyleBackColor = True
        '
        'cmdCompleteness
        '
        Me.cmdCompleteness.Enabled = False
        Me.cmdCompleteness.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompleteness.Location = New System.Drawing.Point(12, 399)
        Me.cmdCompleteness.Name = "cmdCompleteness"
        Me.cmdCompleteness.Size = New System.Drawing.Size(133, 43)
        Me.cmdCompleteness.TabIndex = 58
        Me.cmdCompleteness.Text = "Run Completeness"
        Me.cmdCompleteness.UseVisualStyleBackColor = True
        '
        'ListTypeofReport
        '
        Me.ListTypeofReport.AllowColumnReorder = True
        Me.ListTypeofReport.BackColor = System.Drawing.Color.Ivory
        Me.ListTypeofReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListTypeofReport.CheckBoxes = True
        Me.ListTypeofReport.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListTypeofReport.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListTypeofReport.ForeColor = System.Drawing.Color.Black
        Me.ListTypeofReport.FullRowSelect = True
        Me.ListTypeofReport.GridLines = True
        ListViewItem5.StateImageIndex = 0
        ListViewItem6.StateImageIndex = 0
        Me.ListTypeofReport.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem5, ListViewItem6})
        Me.ListTypeofReport.Location = New System.Drawing.Point(6, 28)
        Me.ListTypeofReport.MultiSelect = False
        Me.ListTypeofReport.Name = "ListTypeofReport"
        Me.ListTypeofReport.ShowItemToolTips = True
        Me.ListTypeofReport.Size = New System.Drawing.Size(260, 300)
        Me.ListTypeofReport.TabIndex = 57
        Me.ListTypeofReport.UseCompatibleStateImageBehavior = False
        Me.ListTypeofReport.View = System.Windows.Forms.View.Details
        '
        'cmdExport
        '
        Me.cmdExport.Enabled = False
        Me.cmdExport.Location = New System.Drawing.Point(195, 412)
        Me.cmdExport.Name = "cmdExport"
        Me.cmdExport.Size = New System.Drawing.Size(75, 32)
        Me.cmdExport.TabIndex = 56
        Me.cmdExport.Text = "Export"
        Me.cmdExport.UseVisualStyleBackColor = True
        '
        'cmdFinish
        '
        Me.cmdFinish.Enabled = False
        Me.cmdFinish.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdFinish.Location = New System.Drawing.Point(90, 399)
        Me.cmdFinish.Name = "cmdFinish"
        Me.cmdFinish.Size = New System.Drawing.Size(127, 43)
        Me.cmdFinish.TabIndex = 55
        Me.cmdFinish.Text = "Aggregate Data"
        Me.cmdFinish.UseVisualStyleBackColor = True
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(133, 335)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(65, 23)
        Me.cmdPrevious.TabIndex = 54
        Me.cmdPrevious.Text = "Previous"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(202, 335)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(64, 23)
        Me.cmdNext.TabIndex = 53
        Me.cmdNext.Text = "Next"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 16)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Select Region"
        '
        'ListPOS
        '
        Me.ListPOS.AllowColumnReorder = True
        Me.ListPOS.BackColor = System.Drawing.Color.Ivory
        Me.ListPOS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListPOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListPOS.ForeColor = System.Drawing.Color.Black
        Me.ListPOS.FullRowSelect = True
        Me.ListPOS.GridLines = True
        Me.ListPOS.Location = New System.Drawing.Point(6, 28)
        Me.ListPOS.MultiSelect = False
        Me.ListPOS.Name = "ListPOS"
        Me.ListPOS.ShowItemToolTips = True
        Me.ListPOS.Size = New System.Drawing.Size(260, 301)
        Me.ListPOS.TabIndex = 51
        Me.ListPOS.UseCompatibleStateImageBehavior = False
        '
        'ListFacility
        '
        Me.ListFacility.AllowColumnReorder = True
        Me.ListFacility.BackColor = System.Drawing.Color.Ivory
        Me.ListFacility.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListFacility.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListFacility.ForeColor = System.Drawing.Color.Black
        Me.ListFacility.FullRowSelect = True
        Me.ListFacility.GridLines = True
        Me.ListFacility.Location = New System.Drawing.Point(6, 28)
        Me.ListFacility.MultiSelect = False
        Me.ListFacility.Name = "ListFacility"
        Me.ListFacility.ShowItemToolTips = True
        Me.ListFacility.Size = New System.Drawing.Size(260, 301)
        Me.ListFacility.TabIndex = 50
        Me.ListFacility.UseCompatibleStateImageBehavior = False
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
        Me.ListDistricts.Location = New System.Drawing.Point(6, 28)
        Me.ListDistricts.MultiSelect = False
        Me.ListDistricts.Name = "ListDistricts"
        Me.ListDistricts.ShowItemToolTips = True
        Me.ListDistricts.Size = New System.Drawing.Size(260, 301)
        Me.ListDistricts.TabIndex = 49
        Me.ListDistricts.UseCompatibleStateImageBehavior = False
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
        Me.ListRegion.Location = New System.Drawing.Point(6, 28)
        Me.ListRegion.MultiSelect = False
        Me.ListRegion.Name = "ListRegion"
        Me.ListRegion.ShowItemToolTips = True
        Me.ListRegion.Size = New System.Drawing.Size(260, 301)
        Me.ListRegion.TabIndex = 48
        Me.ListRegion.UseCompatibleStateImageBehavior = False
        '
        'frmCriteria
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(274, 447)
        Me.Controls.Add(Me.ListPeriod)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TotalRecord)
        Me.Controls.Add(Me.cmdImport)
        Me.Controls.Add(Me.CheckRegion)
        Me.Controls.Add(Me.CheckDistrict)
        Me.Controls.Add(Me.CheckFacility)
        Me.Controls.Add(Me.CheckPOS)
        Me.Controls.Add(Me.cmdCompleteness)
        Me.Controls.Add(Me.ListTypeofReport)
        Me.Controls.Add(Me.cmdExport)
        Me.Controls.Add(Me.cmdFinish)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListPOS)
        Me.Controls.Add(Me.ListFacility)
        Me.Controls.Add(Me.ListDistricts)
        Me.Controls.Add(Me.ListRegion)
        Me.Name = "frmCriteria"
        Me.Text = "frmCriteria"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListPeriod As System.Windows.Forms.ListView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TotalRecord As System.Windows.Forms.Label
    Friend WithEvents cmdImport As System.Windows.Forms.Button
    Friend WithEvents CheckRegion As System.Windows.Forms.CheckBox
    Friend WithEvents CheckDistrict As System.Windows.Forms.CheckBox
    Friend WithEvents CheckFacility As System.Windows.Forms.CheckBox
    Friend WithEvents CheckPOS As System.Windows.Forms.CheckBox
    Friend WithEvents cmdCompleteness As System.Windows.Forms.Button
    Friend WithEvents ListTypeofReport As System.Windows.Forms.ListView
    Friend WithEvents cmdExport As System.Windows.Forms.Button
    Friend WithEvents cmdFinish As System.Windows.Forms.Button
    Friend WithEvents cmdPrevious As System.Windows.Forms.Button
    Friend WithEvents cmdNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListPOS As System.Windows.Forms.ListView
    Friend WithEvents ListFacility As System.Windows.Forms.ListView
    Friend WithEvents ListDistricts As System.Windows.Forms.ListView
    Friend WithEvents ListRegion As System.Windows.Forms.ListView
End Class
