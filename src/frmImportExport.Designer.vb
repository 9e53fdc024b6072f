<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImportExport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TotalRecord = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckRegion = New System.Windows.Forms.CheckBox()
        Me.CheckDistrict = New System.Windows.Forms.CheckBox()
        Me.CheckFacility = New System.Windows.Forms.CheckBox()
        Me.CheckPOS = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdPrevious = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ListFacility = New System.Windows.Forms.ListView()
        Me.ListDistricts = New System.Windows.Forms.ListView()
        Me.ListRegion = New System.Windows.Forms.ListView()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.cmdNext = New System.Windows.Forms.Button()
        Me.ListPeriod = New System.Windows.Forms.ListView()
        Me.ListPOS = New System.Windows.Forms.ListView()
        Me.CheckProgram = New System.Windows.Forms.CheckBox()
        Me.ListProgram = New System.Windows.Forms.ListView()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.checkBulkDownload = New System.Windows.Forms.CheckBox()
        Me.comboGtrend = New System.Windows.Forms.ComboBox()
        Me.LabelGTrend = New System.Windows.Forms.Label()
        Me.cmdRunDATIM = New System.Windows.Forms.Button()
        Me.CheckPoor = New System.Windows.Forms.CheckBox()
        Me.Facs = New System.Windows.Forms.Label()
        Me.cmdLive = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'TotalRecord
        '
        Me.TotalRecord.AutoSize = True
        Me.TotalRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalRecord.Location = New System.Drawing.Point(394, 845)
        Me.TotalRecord.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TotalRecord.Name = "TotalRecord"
        Me.TotalRecord.Size = New System.Drawing.Size(35, 38)
        Me.TotalRecord.TabIndex = 84
        Me.TotalRecord.Text = "0"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'CheckRegion
        '
        Me.CheckRegion.AutoSize = True
        Me.CheckRegion.Location = New System.Drawing.Point(16, 789)
        Me.CheckRegion.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckRegion.Name = "CheckRegion"
        Me.CheckRegion.Size = New System.Drawing.Size(290, 36)
        Me.CheckRegion.TabIndex = 83
        Me.CheckRegion.Text = "Check/Uncheck All"
        Me.CheckRegion.UseVisualStyleBackColor = True
        '
        'CheckDistrict
        '
        Me.CheckDistrict.AutoSize = True
        Me.CheckDistrict.Location = New System.Drawing.Point(16, 789)
        Me.CheckDistrict.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckDistrict.Name = "CheckDistrict"
        Me.CheckDistrict.Size = New System.Drawing.Size(290, 36)
        Me.CheckDistrict.TabIndex = 82
        Me.CheckDistrict.Text = "Check/Uncheck All"
        Me.CheckDistrict.UseVisualStyleBackColor = True
        '
        'CheckFacility
        '
        Me.CheckFacility.AutoSize = True
        Me.CheckFacility.Location = New System.Drawing.Point(16, 789)
        Me.CheckFacility.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckFacility.Name = "CheckFacility"
        Me.CheckFacility.Size = New System.Drawing.Size(290, 36)
        Me.CheckFacility.TabIndex = 81
        Me.CheckFacility.Text = "Check/Uncheck All"
        Me.CheckFacility.UseVisualStyleBackColor = True
        '
        'CheckPOS
        '
        Me.CheckPOS.AutoSize = True
        Me.CheckPOS.Location = New System.Drawing.Point(16, 787)
        Me.CheckPOS.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckPOS.Name = "CheckPOS"
        Me.CheckPOS.Size = New System.Drawing.Size(290, 36)
        Me.CheckPOS.TabIndex = 80
        Me.CheckPOS.Text = "Check/Uncheck All"
        Me.CheckPOS.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(2, 839)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 38)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "Total record processed"
        '
        'cmdPrevious
        '
        Me.cmdPrevious.Location = New System.Drawing.Point(354, 783)
        Me.cmdPrevious.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdPrevious.Name = "cmdPrevious"
        Me.cmdPrevious.Size = New System.Drawing.Size(174, 54)
        Me.cmdPrevious.TabIndex = 78
        Me.cmdPrevious.Text = "Previous"
        Me.cmdPrevious.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 38)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Select Region"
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
        Me.ListFacility.HideSelection = False
        Me.ListFacility.Location = New System.Drawing.Point(16, 58)
        Me.ListFacility.Margin = New System.Windows.Forms.Padding(8)
        Me.ListFacility.MultiSelect = False
        Me.ListFacility.Name = "ListFacility"
        Me.ListFacility.ShowItemToolTips = True
        Me.ListFacility.Size = New System.Drawing.Size(690, 715)
        Me.ListFacility.TabIndex = 75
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
        Me.ListDistricts.HideSelection = False
        Me.ListDistricts.Location = New System.Drawing.Point(16, 58)
        Me.ListDistricts.Margin = New System.Windows.Forms.Padding(8)
        Me.ListDistricts.MultiSelect = False
        Me.ListDistricts.Name = "ListDistricts"
        Me.ListDistricts.ShowItemToolTips = True
        Me.ListDistricts.Size = New System.Drawing.Size(690, 715)
        Me.ListDistricts.TabIndex = 74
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
        Me.ListRegion.HideSelection = False
        Me.ListRegion.Location = New System.Drawing.Point(16, 58)
        Me.ListRegion.Margin = New System.Windows.Forms.Padding(8)
        Me.ListRegion.MultiSelect = False
        Me.ListRegion.Name = "ListRegion"
        Me.ListRegion.ShowItemToolTips = True
        Me.ListRegion.Size = New System.Drawing.Size(690, 715)
        Me.ListRegion.TabIndex = 73
        Me.ListRegion.UseCompatibleStateImageBehavior = False
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select the folder in which the Data review ppt will be saved"
        '
        'cmdNext
        '
        Me.cmdNext.Location = New System.Drawing.Point(538, 783)
        Me.cmdNext.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdNext.Name = "cmdNext"
        Me.cmdNext.Size = New System.Drawing.Size(170, 54)
        Me.cmdNext.TabIndex = 77
        Me.cmdNext.Text = "Next"
        Me.cmdNext.UseVisualStyleBackColor = True
        '
        'ListPeriod
        '
        Me.ListPeriod.AllowColumnReorder = True
        Me.ListPeriod.BackColor = System.Drawing.Color.Ivory
        Me.ListPeriod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListPeriod.CheckBoxes = True
        Me.ListPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListPeriod.ForeColor = System.Drawing.Color.Black
        Me.ListPeriod.FullRowSelect = True
        Me.ListPeriod.GridLines = True
        Me.ListPeriod.HideSelection = False
        Me.ListPeriod.Location = New System.Drawing.Point(16, 58)
        Me.ListPeriod.Margin = New System.Windows.Forms.Padding(8)
        Me.ListPeriod.MultiSelect = False
        Me.ListPeriod.Name = "ListPeriod"
        Me.ListPeriod.ShowItemToolTips = True
        Me.ListPeriod.Size = New System.Drawing.Size(690, 715)
        Me.ListPeriod.TabIndex = 71
        Me.ListPeriod.UseCompatibleStateImageBehavior = False
        Me.ListPeriod.View = System.Windows.Forms.View.Details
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
        Me.ListPOS.HideSelection = False
        Me.ListPOS.Location = New System.Drawing.Point(16, 58)
        Me.ListPOS.Margin = New System.Windows.Forms.Padding(8)
        Me.ListPOS.MultiSelect = False
        Me.ListPOS.Name = "ListPOS"
        Me.ListPOS.ShowItemToolTips = True
        Me.ListPOS.Size = New System.Drawing.Size(690, 715)
        Me.ListPOS.TabIndex = 89
        Me.ListPOS.UseCompatibleStateImageBehavior = False
        '
        'CheckProgram
        '
        Me.CheckProgram.AutoSize = True
        Me.CheckProgram.Location = New System.Drawing.Point(16, 789)
        Me.CheckProgram.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckProgram.Name = "CheckProgram"
        Me.CheckProgram.Size = New System.Drawing.Size(290, 36)
        Me.CheckProgram.TabIndex = 91
        Me.CheckProgram.Text = "Check/Uncheck All"
        Me.CheckProgram.UseVisualStyleBackColor = True
        '
        'ListProgram
        '
        Me.ListProgram.AllowColumnReorder = True
        Me.ListProgram.BackColor = System.Drawing.Color.Ivory
        Me.ListProgram.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListProgram.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.ListProgram.ForeColor = System.Drawing.Color.Black
        Me.ListProgram.FullRowSelect = True
        Me.ListProgram.GridLines = True
        Me.ListProgram.HideSelection = False
        Me.ListProgram.Location = New System.Drawing.Point(16, 58)
        Me.ListProgram.Margin = New System.Windows.Forms.Padding(8)
        Me.ListProgram.MultiSelect = False
        Me.ListProgram.Name = "ListProgram"
        Me.ListProgram.ShowItemToolTips = True
        Me.ListProgram.Size = New System.Drawing.Size(690, 715)
        Me.ListProgram.TabIndex = 94
        Me.ListProgram.UseCompatibleStateImageBehavior = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 880)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(8)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(616, 45)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 98
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(632, 882)
        Me.Label4.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 38)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "0"
        '
        'cmdOk
        '
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(222, 1050)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(250, 132)
        Me.cmdOk.TabIndex = 101
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'checkBulkDownload
        '
        Me.checkBulkDownload.AutoSize = True
        Me.checkBulkDownload.Location = New System.Drawing.Point(248, 934)
        Me.checkBulkDownload.Margin = New System.Windows.Forms.Padding(8)
        Me.checkBulkDownload.Name = "checkBulkDownload"
        Me.checkBulkDownload.Size = New System.Drawing.Size(238, 36)
        Me.checkBulkDownload.TabIndex = 102
        Me.checkBulkDownload.Text = "Bulk download"
        Me.checkBulkDownload.UseVisualStyleBackColor = True
        Me.checkBulkDownload.Visible = False
        '
        'comboGtrend
        '
        Me.comboGtrend.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGtrend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboGtrend.FormattingEnabled = True
        Me.comboGtrend.Items.AddRange(New Object() {"Region", "District", "Facility", "VELTETEC"})
        Me.comboGtrend.Location = New System.Drawing.Point(307, 928)
        Me.comboGtrend.Margin = New System.Windows.Forms.Padding(8)
        Me.comboGtrend.Name = "comboGtrend"
        Me.comboGtrend.Size = New System.Drawing.Size(286, 44)
        Me.comboGtrend.TabIndex = 103
        Me.comboGtrend.Visible = False
        '
        'LabelGTrend
        '
        Me.LabelGTrend.AutoSize = True
        Me.LabelGTrend.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelGTrend.Location = New System.Drawing.Point(4, 932)
        Me.LabelGTrend.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LabelGTrend.Name = "LabelGTrend"
        Me.LabelGTrend.Size = New System.Drawing.Size(216, 38)
        Me.LabelGTrend.TabIndex = 104
        Me.LabelGTrend.Text = "Analysis level"
        Me.LabelGTrend.Visible = False
        '
        'cmdRunDATIM
        '
        Me.cmdRunDATIM.Location = New System.Drawing.Point(510, 1050)
        Me.cmdRunDATIM.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdRunDATIM.Name = "cmdRunDATIM"
        Me.cmdRunDATIM.Size = New System.Drawing.Size(200, 54)
        Me.cmdRunDATIM.TabIndex = 105
        Me.cmdRunDATIM.Text = "DATIM"
        Me.cmdRunDATIM.UseVisualStyleBackColor = True
        Me.cmdRunDATIM.Visible = False
        '
        'CheckPoor
        '
        Me.CheckPoor.AutoSize = True
        Me.CheckPoor.Location = New System.Drawing.Point(480, 994)
        Me.CheckPoor.Margin = New System.Windows.Forms.Padding(8)
        Me.CheckPoor.Name = "CheckPoor"
        Me.CheckPoor.Size = New System.Drawing.Size(255, 36)
        Me.CheckPoor.TabIndex = 106
        Me.CheckPoor.Text = "Poor performing"
        Me.CheckPoor.UseVisualStyleBackColor = True
        Me.CheckPoor.Visible = False
        '
        'Facs
        '
        Me.Facs.AutoSize = True
        Me.Facs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Facs.Location = New System.Drawing.Point(632, 839)
        Me.Facs.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Facs.Name = "Facs"
        Me.Facs.Size = New System.Drawing.Size(35, 38)
        Me.Facs.TabIndex = 107
        Me.Facs.Text = "0"
        '
        'cmdLive
        '
        Me.cmdLive.AutoSize = True
        Me.cmdLive.Location = New System.Drawing.Point(222, 998)
        Me.cmdLive.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdLive.Name = "cmdLive"
        Me.cmdLive.Size = New System.Drawing.Size(216, 36)
        Me.cmdLive.TabIndex = 108
        Me.cmdLive.Text = "Use live data"
        Me.cmdLive.UseVisualStyleBackColor = True
        '
        'frmImportExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(1053, 1254)
        Me.Controls.Add(Me.cmdLive)
        Me.Controls.Add(Me.Facs)
        Me.Controls.Add(Me.CheckPoor)
        Me.Controls.Add(Me.cmdRunDATIM)
        Me.Controls.Add(Me.LabelGTrend)
        Me.Controls.Add(Me.comboGtrend)
        Me.Controls.Add(Me.checkBulkDownload)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ListProgram)
        Me.Controls.Add(Me.CheckProgram)
        Me.Controls.Add(Me.ListPOS)
        Me.Controls.Add(Me.TotalRecord)
        Me.Controls.Add(Me.CheckRegion)
        Me.Controls.Add(Me.CheckDistrict)
        Me.Controls.Add(Me.CheckFacility)
        Me.Controls.Add(Me.CheckPOS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdPrevious)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListFacility)
        Me.Controls.Add(Me.ListDistricts)
        Me.Controls.Add(Me.ListRegion)
        Me.Controls.Add(Me.cmdNext)
        Me.Controls.Add(Me.ListPeriod)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(8)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmImportExport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalRecord As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents CheckRegion As CheckBox
    Friend WithEvents CheckDistrict As CheckBox
    Friend WithEvents CheckFacility As CheckBox
    Friend WithEvents CheckPOS As CheckBox
    Friend WithEvents Label2 As Label
    Friend WithEvents cmdPrevious As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ListFacility As ListView
    Friend WithEvents ListDistricts As ListView
    Friend WithEvents ListRegion As ListView
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents cmdNext As Button
    Friend WithEvents ListPeriod As ListView
    Friend WithEvents ListPOS As ListView
    Friend WithEvents CheckProgram As CheckBox
    Friend WithEvents ListProgram As ListView
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label4 As Label
    Friend WithEvents cmdOk As Button
    Friend WithEvents checkBulkDownload As CheckBox
    Friend WithEvents comboGtrend As ComboBox
    Friend WithEvents LabelGTrend As Label
    Friend WithEvents cmdRunDATIM As Button
    Friend WithEvents CheckPoor As CheckBox
    Friend WithEvents Facs As Label
    Friend WithEvents cmdLive As CheckBox
End Class
