Partial Public Class frmCTC2DB

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFolderPath = New System.Windows.Forms.TextBox()
        Me.cmdBrowseFolder = New System.Windows.Forms.Button()
        Me.cmdAddFiles = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cmdClear = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListFiles = New System.Windows.Forms.ListView()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.cmdZip = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboboxCategory = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboIndicator = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LabelDesc = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.StartDate1 = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.EndDate2 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Combo_Interval = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Combo_Frequency = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboMonthNumber = New System.Windows.Forms.ComboBox()
        Me.CheckTB = New System.Windows.Forms.CheckBox()
        Me.TX_RTT_M65Plus_CD4L200 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CustomQuery = New System.Windows.Forms.RichTextBox()
        Me.cmdRun = New System.Windows.Forms.Button()
        Me.cmdExcelExport = New System.Windows.Forms.Button()
        Me.cmdCopy = New System.Windows.Forms.Button()
        Me.cmdRefresh = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.BackgroundWorkerAll = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CTC2 folder"
        '
        'txtFolderPath
        '
        Me.txtFolderPath.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtFolderPath.Location = New System.Drawing.Point(105, 12)
        Me.txtFolderPath.Name = "txtFolderPath"
        Me.txtFolderPath.Size = New System.Drawing.Size(560, 22)
        Me.txtFolderPath.TabIndex = 1
        '
        'cmdBrowseFolder
        '
        Me.cmdBrowseFolder.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdBrowseFolder.Location = New System.Drawing.Point(672, 10)
        Me.cmdBrowseFolder.Name = "cmdBrowseFolder"
        Me.cmdBrowseFolder.Size = New System.Drawing.Size(90, 26)
        Me.cmdBrowseFolder.TabIndex = 2
        Me.cmdBrowseFolder.Text = "Browse..."
        Me.cmdBrowseFolder.UseVisualStyleBackColor = True
        '
        'cmdAddFiles
        '
        Me.cmdAddFiles.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdAddFiles.Location = New System.Drawing.Point(768, 10)
        Me.cmdAddFiles.Name = "cmdAddFiles"
        Me.cmdAddFiles.Size = New System.Drawing.Size(90, 26)
        Me.cmdAddFiles.TabIndex = 3
        Me.cmdAddFiles.Text = "Add Files"
        Me.cmdAddFiles.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(864, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Search Subfolders"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.cmdClear.Location = New System.Drawing.Point(1000, 10)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(80, 26)
        Me.cmdClear.TabIndex = 5
        Me.cmdClear.Text = "Clear"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "CTC2 databases"
        '
        'ListFiles
        '
        Me.ListFiles.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListFiles.CheckBoxes = True
        Me.ListFiles.FullRowSelect = True
        Me.ListFiles.HideSelection = False
        Me.ListFiles.UseCompatibleStateImageBehavior = False
        Me.ListFiles.View = System.Windows.Forms.View.Details
        Me.ListFiles.Location = New System.Drawing.Point(12, 62)
        Me.ListFiles.Name = "ListFiles"
        Me.ListFiles.Size = New System.Drawing.Size(1068, 200)
        Me.ListFiles.TabIndex = 7
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(12, 268)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(150, 28)
        Me.cmdOK.TabIndex = 8
        Me.cmdOK.Text = "Transfer to Database"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Location = New System.Drawing.Point(168, 268)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(150, 28)
        Me.cmdDelete.TabIndex = 9
        Me.cmdDelete.Text = "Delete Database Data"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(324, 268)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 28)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Check Databases"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'cmdZip
        '
        Me.cmdZip.Location = New System.Drawing.Point(450, 268)
        Me.cmdZip.Name = "cmdZip"
        Me.cmdZip.Size = New System.Drawing.Size(90, 28)
        Me.cmdZip.TabIndex = 11
        Me.cmdZip.Text = "Zip"
        Me.cmdZip.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(560, 274)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Processed:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(640, 274)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 310)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Category"
        '
        'ComboboxCategory
        '
        Me.ComboboxCategory.FormattingEnabled = True
        Me.ComboboxCategory.Location = New System.Drawing.Point(85, 307)
        Me.ComboboxCategory.Name = "ComboboxCategory"
        Me.ComboboxCategory.Size = New System.Drawing.Size(170, 24)
        Me.ComboboxCategory.TabIndex = 15
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(265, 310)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Indicator"
        '
        'ComboIndicator
        '
        Me.ComboIndicator.FormattingEnabled = True
        Me.ComboIndicator.Location = New System.Drawing.Point(328, 307)
        Me.ComboIndicator.Name = "ComboIndicator"
        Me.ComboIndicator.Size = New System.Drawing.Size(260, 24)
        Me.ComboIndicator.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(595, 310)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Description:"
        '
        'LabelDesc
        '
        Me.LabelDesc.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.LabelDesc.AutoSize = True
        Me.LabelDesc.Location = New System.Drawing.Point(678, 310)
        Me.LabelDesc.Name = "LabelDesc"
        Me.LabelDesc.TabIndex = 19
        Me.LabelDesc.Text = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 343)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Start date"
        '
        'StartDate1
        '
        Me.StartDate1.CustomFormat = "dd/MMM/yyyy"
        Me.StartDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.StartDate1.Location = New System.Drawing.Point(85, 340)
        Me.StartDate1.Name = "StartDate1"
        Me.StartDate1.Size = New System.Drawing.Size(120, 22)
        Me.StartDate1.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(215, 343)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "End date"
        '
        'EndDate2
        '
        Me.EndDate2.CustomFormat = "dd/MMM/yyyy"
        Me.EndDate2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.EndDate2.Location = New System.Drawing.Point(278, 340)
        Me.EndDate2.Name = "EndDate2"
        Me.EndDate2.Size = New System.Drawing.Size(120, 22)
        Me.EndDate2.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(410, 343)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Interval"
        '
        'Combo_Interval
        '
        Me.Combo_Interval.FormattingEnabled = True
        Me.Combo_Interval.Items.AddRange(New Object() {"Monthly", "Quarterly", "Yearly"})
        Me.Combo_Interval.Location = New System.Drawing.Point(468, 340)
        Me.Combo_Interval.Name = "Combo_Interval"
        Me.Combo_Interval.Size = New System.Drawing.Size(100, 24)
        Me.Combo_Interval.TabIndex = 25
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(578, 343)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "Frequency"
        '
        'Combo_Frequency
        '
        Me.Combo_Frequency.FormattingEnabled = True
        Me.Combo_Frequency.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.Combo_Frequency.Location = New System.Drawing.Point(650, 340)
        Me.Combo_Frequency.Name = "Combo_Frequency"
        Me.Combo_Frequency.Size = New System.Drawing.Size(60, 24)
        Me.Combo_Frequency.TabIndex = 27
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(720, 343)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 28
        Me.Label9.Text = "Months"
        '
        'ComboMonthNumber
        '
        Me.ComboMonthNumber.FormattingEnabled = True
        Me.ComboMonthNumber.Items.AddRange(New Object() {"1", "3", "6", "12"})
        Me.ComboMonthNumber.Location = New System.Drawing.Point(778, 340)
        Me.ComboMonthNumber.Name = "ComboMonthNumber"
        Me.ComboMonthNumber.Size = New System.Drawing.Size(60, 24)
        Me.ComboMonthNumber.TabIndex = 29
        '
        'CheckTB
        '
        Me.CheckTB.AutoSize = True
        Me.CheckTB.Location = New System.Drawing.Point(850, 342)
        Me.CheckTB.Name = "CheckTB"
        Me.CheckTB.TabIndex = 30
        Me.CheckTB.Text = "TB"
        '
        'TX_RTT_M65Plus_CD4L200
        '
        Me.TX_RTT_M65Plus_CD4L200.Visible = False
        Me.TX_RTT_M65Plus_CD4L200.Location = New System.Drawing.Point(915, 340)
        Me.TX_RTT_M65Plus_CD4L200.Name = "TX_RTT_M65Plus_CD4L200"
        Me.TX_RTT_M65Plus_CD4L200.Size = New System.Drawing.Size(60, 22)
        Me.TX_RTT_M65Plus_CD4L200.TabIndex = 31
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 372)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Query"
        '
        'CustomQuery
        '
        Me.CustomQuery.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.CustomQuery.Location = New System.Drawing.Point(12, 392)
        Me.CustomQuery.Name = "CustomQuery"
        Me.CustomQuery.Size = New System.Drawing.Size(1068, 90)
        Me.CustomQuery.TabIndex = 33
        Me.CustomQuery.Text = ""
        '
        'cmdRun
        '
        Me.cmdRun.Location = New System.Drawing.Point(12, 488)
        Me.cmdRun.Name = "cmdRun"
        Me.cmdRun.Size = New System.Drawing.Size(100, 28)
        Me.cmdRun.TabIndex = 34
        Me.cmdRun.Text = "Run"
        Me.cmdRun.UseVisualStyleBackColor = True
        '
        'cmdExcelExport
        '
        Me.cmdExcelExport.Location = New System.Drawing.Point(118, 488)
        Me.cmdExcelExport.Name = "cmdExcelExport"
        Me.cmdExcelExport.Size = New System.Drawing.Size(120, 28)
        Me.cmdExcelExport.TabIndex = 35
        Me.cmdExcelExport.Text = "Export to Excel"
        Me.cmdExcelExport.UseVisualStyleBackColor = True
        '
        'cmdCopy
        '
        Me.cmdCopy.Location = New System.Drawing.Point(244, 488)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(100, 28)
        Me.cmdCopy.TabIndex = 36
        Me.cmdCopy.Text = "Copy"
        Me.cmdCopy.UseVisualStyleBackColor = True
        '
        'cmdRefresh
        '
        Me.cmdRefresh.Location = New System.Drawing.Point(350, 488)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(100, 28)
        Me.cmdRefresh.TabIndex = 37
        Me.cmdRefresh.Text = "Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 522)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Results"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Location = New System.Drawing.Point(12, 542)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(1068, 200)
        Me.ListView1.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.Anchor = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 750)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Tick the databases to use, then Run or Transfer to Database."
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = "Access databases (*.mdb)|*.mdb"
        '
        'frmCTC2DB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1092, 776)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdRefresh)
        Me.Controls.Add(Me.cmdCopy)
        Me.Controls.Add(Me.cmdExcelExport)
        Me.Controls.Add(Me.cmdRun)
        Me.Controls.Add(Me.CustomQuery)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TX_RTT_M65Plus_CD4L200)
        Me.Controls.Add(Me.CheckTB)
        Me.Controls.Add(Me.ComboMonthNumber)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Combo_Frequency)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Combo_Interval)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.EndDate2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.StartDate1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LabelDesc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboIndicator)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ComboboxCategory)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdZip)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.ListFiles)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cmdAddFiles)
        Me.Controls.Add(Me.cmdBrowseFolder)
        Me.Controls.Add(Me.txtFolderPath)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmCTC2DB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CTC2 Databases"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
