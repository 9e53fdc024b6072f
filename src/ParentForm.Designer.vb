<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ParentForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ParentForm))
        Me.BackgroundWorkerAll = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerCTC = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerPMTCT = New System.ComponentModel.BackgroundWorker()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdDelete = New System.Windows.Forms.Button()
        Me.cmdCollapse = New System.Windows.Forms.Button()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdUpload = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdDownload = New System.Windows.Forms.Button()
        Me.cmdCompleteness = New System.Windows.Forms.Button()
        Me.cmdAgreagate = New System.Windows.Forms.Button()
        Me.cmdLogout = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Status = New System.Windows.Forms.Label()
        Me.TimeLeft = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.WorkOffline = New System.Windows.Forms.RadioButton()
        Me.WorkOnline = New System.Windows.Forms.RadioButton()
        Me.cmdSync = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdReports = New System.Windows.Forms.Button()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ListView4 = New System.Windows.Forms.ListView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelUserName = New System.Windows.Forms.Label()
        Me.labelConnectedTo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdAnalysis = New System.Windows.Forms.Button()
        Me.cmdDataUse = New System.Windows.Forms.Button()
        Me.cmdSettings = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataEntryStatus = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.PictureBox()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SuspendLayout()
        '
        'BackgroundWorkerPMTCT
        '
        Me.BackgroundWorkerPMTCT.WorkerReportsProgress = True
        Me.BackgroundWorkerPMTCT.WorkerSupportsCancellation = True
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(2066, 912)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 12
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmdDelete, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdCollapse, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdSave, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdUpload, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdDownload, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdCompleteness, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdAgreagate, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdLogout, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdSync, 8, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(2066, 109)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'cmdDelete
        '
        Me.cmdDelete.BackgroundImage = CType(resources.GetObject("cmdDelete.BackgroundImage"), System.Drawing.Image)
        Me.cmdDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdDelete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDelete.Location = New System.Drawing.Point(206, 0)
        Me.cmdDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(174, 109)
        Me.cmdDelete.TabIndex = 6
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdCollapse
        '
        Me.cmdCollapse.AutoEllipsis = True
        Me.cmdCollapse.BackColor = System.Drawing.Color.Lime
        Me.cmdCollapse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCollapse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCollapse.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCollapse.Location = New System.Drawing.Point(0, 0)
        Me.cmdCollapse.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCollapse.Name = "cmdCollapse"
        Me.cmdCollapse.Size = New System.Drawing.Size(32, 109)
        Me.cmdCollapse.TabIndex = 7
        Me.cmdCollapse.Text = "Collapse/Expand"
        Me.cmdCollapse.UseVisualStyleBackColor = False
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.HighlightText
        Me.cmdSave.BackgroundImage = CType(resources.GetObject("cmdSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSave.Location = New System.Drawing.Point(32, 0)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(174, 109)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdUpload
        '
        Me.cmdUpload.BackColor = System.Drawing.Color.SeaShell
        Me.cmdUpload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdUpload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdUpload.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdUpload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdUpload.ImageIndex = 17
        Me.cmdUpload.ImageList = Me.ImageList1
        Me.cmdUpload.Location = New System.Drawing.Point(380, 0)
        Me.cmdUpload.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdUpload.Name = "cmdUpload"
        Me.cmdUpload.Size = New System.Drawing.Size(174, 109)
        Me.cmdUpload.TabIndex = 6
        Me.cmdUpload.Text = "Upload"
        Me.cmdUpload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdUpload.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ctc")
        Me.ImageList1.Images.SetKeyName(1, "ICAP.jpg")
        Me.ImageList1.Images.SetKeyName(2, "6.jpg")
        Me.ImageList1.Images.SetKeyName(3, "8.jpg")
        Me.ImageList1.Images.SetKeyName(4, "4.jpg")
        Me.ImageList1.Images.SetKeyName(5, "Waterfall.jpg")
        Me.ImageList1.Images.SetKeyName(6, "AddTB")
        Me.ImageList1.Images.SetKeyName(7, "FingSt04.png")
        Me.ImageList1.Images.SetKeyName(8, "CD4")
        Me.ImageList1.Images.SetKeyName(9, "7.jpg")
        Me.ImageList1.Images.SetKeyName(10, "2.jpg")
        Me.ImageList1.Images.SetKeyName(11, "b_fail.png")
        Me.ImageList1.Images.SetKeyName(12, "people.png")
        Me.ImageList1.Images.SetKeyName(13, "User-Accounts.ico")
        Me.ImageList1.Images.SetKeyName(14, "Upload")
        Me.ImageList1.Images.SetKeyName(15, "download.png")
        Me.ImageList1.Images.SetKeyName(16, "Download-icon.png")
        Me.ImageList1.Images.SetKeyName(17, "Upload-icon.png")
        Me.ImageList1.Images.SetKeyName(18, "money_calculator.png")
        Me.ImageList1.Images.SetKeyName(19, "Completeness.jpg")
        Me.ImageList1.Images.SetKeyName(20, "cloud-computing.png")
        Me.ImageList1.Images.SetKeyName(21, "download (1).png")
        Me.ImageList1.Images.SetKeyName(22, "trash (1).png")
        Me.ImageList1.Images.SetKeyName(23, "Testing icon.jpg")
        Me.ImageList1.Images.SetKeyName(24, "kc8kLnMzi.png")
        Me.ImageList1.Images.SetKeyName(25, "208pregnantwoman1_100243.png")
        Me.ImageList1.Images.SetKeyName(26, "kisspng-sample-clip-art-figures-clipart-5ada8ab98926e0.3520688815242718015618.png")
        Me.ImageList1.Images.SetKeyName(27, "SeekPng.com_men-icon-png_5227668.png")
        Me.ImageList1.Images.SetKeyName(28, "NicePng_nurse-png_729897.png")
        Me.ImageList1.Images.SetKeyName(29, "kisspng-cervical-cancer-screening-cervix-clip-art-prevent-cancer-5b22749aee" &
        "4eb3.0851029715289847309761.png")
        Me.ImageList1.Images.SetKeyName(30, "kindpng_3021867.png")
        Me.ImageList1.Images.SetKeyName(31, "coronavirus-g6f7e6d014_1920.png")
        '
        'cmdDownload
        '
        Me.cmdDownload.BackColor = System.Drawing.Color.LightGray
        Me.cmdDownload.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdDownload.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDownload.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdDownload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDownload.ImageIndex = 16
        Me.cmdDownload.ImageList = Me.ImageList1
        Me.cmdDownload.Location = New System.Drawing.Point(554, 0)
        Me.cmdDownload.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdDownload.Name = "cmdDownload"
        Me.cmdDownload.Size = New System.Drawing.Size(174, 109)
        Me.cmdDownload.TabIndex = 8
        Me.cmdDownload.Text = "Download"
        Me.cmdDownload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDownload.UseVisualStyleBackColor = False
        '
        'cmdCompleteness
        '
        Me.cmdCompleteness.BackColor = System.Drawing.Color.LemonChiffon
        Me.cmdCompleteness.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdCompleteness.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdCompleteness.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCompleteness.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdCompleteness.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdCompleteness.ImageIndex = 19
        Me.cmdCompleteness.ImageList = Me.ImageList1
        Me.cmdCompleteness.Location = New System.Drawing.Point(728, 0)
        Me.cmdCompleteness.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdCompleteness.Name = "cmdCompleteness"
        Me.cmdCompleteness.Size = New System.Drawing.Size(174, 109)
        Me.cmdCompleteness.TabIndex = 9
        Me.cmdCompleteness.Text = "Completeness"
        Me.cmdCompleteness.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdCompleteness.UseVisualStyleBackColor = False
        '
        'cmdAgreagate
        '
        Me.cmdAgreagate.BackColor = System.Drawing.Color.Khaki
        Me.cmdAgreagate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAgreagate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdAgreagate.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdAgreagate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdAgreagate.ImageIndex = 18
        Me.cmdAgreagate.ImageList = Me.ImageList1
        Me.cmdAgreagate.Location = New System.Drawing.Point(902, 0)
        Me.cmdAgreagate.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdAgreagate.Name = "cmdAgreagate"
        Me.cmdAgreagate.Size = New System.Drawing.Size(174, 109)
        Me.cmdAgreagate.TabIndex = 10
        Me.cmdAgreagate.Text = "Aggregate"
        Me.cmdAgreagate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdAgreagate.UseVisualStyleBackColor = False
        '
        'cmdLogout
        '
        Me.cmdLogout.BackColor = System.Drawing.Color.Cornsilk
        Me.cmdLogout.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdLogout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdLogout.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdLogout.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdLogout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLogout.ImageIndex = 12
        Me.cmdLogout.ImageList = Me.ImageList1
        Me.cmdLogout.Location = New System.Drawing.Point(1076, 0)
        Me.cmdLogout.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdLogout.Name = "cmdLogout"
        Me.cmdLogout.Size = New System.Drawing.Size(174, 109)
        Me.cmdLogout.TabIndex = 11
        Me.cmdLogout.Text = "Logout"
        Me.cmdLogout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdLogout.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(1606, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(620, 109)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Version: 1.0.0.4: Aug 29, 2025"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Status, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TimeLeft, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(2242, 8)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(8)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(234, 93)
        Me.TableLayoutPanel3.TabIndex = 12
        '
        'Status
        '
        Me.Status.AutoSize = True
        Me.Status.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Status.ForeColor = System.Drawing.Color.Firebrick
        Me.Status.Location = New System.Drawing.Point(8, 0)
        Me.Status.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(218, 46)
        Me.Status.TabIndex = 14
        Me.Status.Text = "Status"
        Me.Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TimeLeft
        '
        Me.TimeLeft.AutoSize = True
        Me.TimeLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TimeLeft.ForeColor = System.Drawing.Color.Firebrick
        Me.TimeLeft.Location = New System.Drawing.Point(8, 46)
        Me.TimeLeft.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.TimeLeft.Name = "TimeLeft"
        Me.TimeLeft.Size = New System.Drawing.Size(218, 47)
        Me.TimeLeft.TabIndex = 13
        Me.TimeLeft.Text = "Time Left:"
        Me.TimeLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.WorkOffline)
        Me.GroupBox1.Controls.Add(Me.WorkOnline)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(1424, 0)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(174, 109)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'WorkOffline
        '
        Me.WorkOffline.AutoSize = True
        Me.WorkOffline.Location = New System.Drawing.Point(4, 70)
        Me.WorkOffline.Margin = New System.Windows.Forms.Padding(6)
        Me.WorkOffline.Name = "WorkOffline"
        Me.WorkOffline.Size = New System.Drawing.Size(135, 36)
        Me.WorkOffline.TabIndex = 1
        Me.WorkOffline.TabStop = True
        Me.WorkOffline.Text = "Offline"
        Me.WorkOffline.UseVisualStyleBackColor = True
        '
        'WorkOnline
        '
        Me.WorkOnline.AutoSize = True
        Me.WorkOnline.Checked = True
        Me.WorkOnline.Location = New System.Drawing.Point(4, 23)
        Me.WorkOnline.Margin = New System.Windows.Forms.Padding(6)
        Me.WorkOnline.Name = "WorkOnline"
        Me.WorkOnline.Size = New System.Drawing.Size(135, 36)
        Me.WorkOnline.TabIndex = 0
        Me.WorkOnline.TabStop = True
        Me.WorkOnline.Text = "Online"
        Me.WorkOnline.UseVisualStyleBackColor = True
        '
        'cmdSync
        '
        Me.cmdSync.BackColor = System.Drawing.Color.MintCream
        Me.cmdSync.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdSync.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdSync.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdSync.ForeColor = System.Drawing.Color.DarkRed
        Me.cmdSync.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdSync.ImageIndex = 20
        Me.cmdSync.ImageList = Me.ImageList1
        Me.cmdSync.Location = New System.Drawing.Point(1250, 0)
        Me.cmdSync.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdSync.Name = "cmdSync"
        Me.cmdSync.Size = New System.Drawing.Size(174, 109)
        Me.cmdSync.TabIndex = 14
        Me.cmdSync.Text = "Sync"
        Me.cmdSync.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdSync.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 341)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 32)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Label4"
        Me.Label4.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 336.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmdReports, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdAnalysis, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdDataUse, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmdSettings, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(8, 8, 0, 8)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(312, 1025)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'cmdReports
        '
        Me.cmdReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdReports.Location = New System.Drawing.Point(8, 216)
        Me.cmdReports.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.cmdReports.Name = "cmdReports"
        Me.cmdReports.Size = New System.Drawing.Size(320, 72)
        Me.cmdReports.TabIndex = 37
        Me.cmdReports.Text = "Reports"
        Me.cmdReports.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(8, 288)
        Me.SplitContainer2.Margin = New System.Windows.Forms.Padding(8, 0, 0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListView3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListView2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListView1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.ListView4)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LabelUserName)
        Me.SplitContainer2.Panel2.Controls.Add(Me.labelConnectedTo)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer2.Size = New System.Drawing.Size(328, 737)
        Me.SplitContainer2.SplitterDistance = 209
        Me.SplitContainer2.SplitterWidth = 2
        Me.SplitContainer2.TabIndex = 2
        '
        'ListView3
        '
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.ForeColor = System.Drawing.Color.Black
        Me.ListView3.HideSelection = False
        Me.ListView3.HoverSelection = True
        Me.ListView3.LargeImageList = Me.ImageList1
        Me.ListView3.Location = New System.Drawing.Point(0, 0)
        Me.ListView3.Margin = New System.Windows.Forms.Padding(8)
        Me.ListView3.MultiSelect = False
        Me.ListView3.Name = "ListView3"
        Me.ListView3.ShowItemToolTips = True
        Me.ListView3.Size = New System.Drawing.Size(328, 209)
        Me.ListView3.SmallImageList = Me.ImageList1
        Me.ListView3.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView3.TabIndex = 37
        Me.ListView3.TileSize = New System.Drawing.Size(1, 1)
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'ListView2
        '
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.ForeColor = System.Drawing.Color.Black
        Me.ListView2.HideSelection = False
        Me.ListView2.HoverSelection = True
        Me.ListView2.LargeImageList = Me.ImageList1
        Me.ListView2.Location = New System.Drawing.Point(0, 0)
        Me.ListView2.Margin = New System.Windows.Forms.Padding(8)
        Me.ListView2.MultiSelect = False
        Me.ListView2.Name = "ListView2"
        Me.ListView2.ShowItemToolTips = True
        Me.ListView2.Size = New System.Drawing.Size(328, 209)
        Me.ListView2.SmallImageList = Me.ImageList1
        Me.ListView2.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView2.TabIndex = 36
        Me.ListView2.TileSize = New System.Drawing.Size(1, 1)
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.HideSelection = False
        Me.ListView1.HoverSelection = True
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Margin = New System.Windows.Forms.Padding(8)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(328, 209)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 35
        Me.ListView1.TileSize = New System.Drawing.Size(1, 1)
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'ListView4
        '
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView4.ForeColor = System.Drawing.Color.Black
        Me.ListView4.HideSelection = False
        Me.ListView4.HoverSelection = True
        Me.ListView4.LargeImageList = Me.ImageList1
        Me.ListView4.Location = New System.Drawing.Point(0, 0)
        Me.ListView4.Margin = New System.Windows.Forms.Padding(8)
        Me.ListView4.MultiSelect = False
        Me.ListView4.Name = "ListView4"
        Me.ListView4.ShowItemToolTips = True
        Me.ListView4.Size = New System.Drawing.Size(328, 209)
        Me.ListView4.SmallImageList = Me.ImageList1
        Me.ListView4.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView4.TabIndex = 34
        Me.ListView4.TileSize = New System.Drawing.Size(1, 1)
        Me.ListView4.UseCompatibleStateImageBehavior = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 182)
        Me.Label2.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(282, 32)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "You are logged in as:"
        '
        'LabelUserName
        '
        Me.LabelUserName.AutoSize = True
        Me.LabelUserName.ForeColor = System.Drawing.Color.Firebrick
        Me.LabelUserName.Location = New System.Drawing.Point(16, 231)
        Me.LabelUserName.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.LabelUserName.Name = "LabelUserName"
        Me.LabelUserName.Size = New System.Drawing.Size(101, 32)
        Me.LabelUserName.TabIndex = 2
        Me.LabelUserName.Text = "Label4"
        '
        'labelConnectedTo
        '
        Me.labelConnectedTo.AutoSize = True
        Me.labelConnectedTo.ForeColor = System.Drawing.Color.Firebrick
        Me.labelConnectedTo.Location = New System.Drawing.Point(8, 60)
        Me.labelConnectedTo.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.labelConnectedTo.Name = "labelConnectedTo"
        Me.labelConnectedTo.Size = New System.Drawing.Size(101, 32)
        Me.labelConnectedTo.TabIndex = 1
        Me.labelConnectedTo.Text = "Label2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Connected to:"
        '
        'cmdAnalysis
        '
        Me.cmdAnalysis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdAnalysis.Location = New System.Drawing.Point(8, 144)
        Me.cmdAnalysis.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.cmdAnalysis.Name = "cmdAnalysis"
        Me.cmdAnalysis.Size = New System.Drawing.Size(320, 72)
        Me.cmdAnalysis.TabIndex = 36
        Me.cmdAnalysis.Text = "Site Track"
        Me.cmdAnalysis.UseVisualStyleBackColor = True
        '
        'cmdDataUse
        '
        Me.cmdDataUse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdDataUse.Location = New System.Drawing.Point(8, 72)
        Me.cmdDataUse.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.cmdDataUse.Name = "cmdDataUse"
        Me.cmdDataUse.Size = New System.Drawing.Size(320, 72)
        Me.cmdDataUse.TabIndex = 35
        Me.cmdDataUse.Text = "Data Use"
        Me.cmdDataUse.UseVisualStyleBackColor = True
        '
        'cmdSettings
        '
        Me.cmdSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmdSettings.Location = New System.Drawing.Point(8, 0)
        Me.cmdSettings.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.cmdSettings.Name = "cmdSettings"
        Me.cmdSettings.Size = New System.Drawing.Size(320, 72)
        Me.cmdSettings.TabIndex = 2
        Me.cmdSettings.Text = "Settings"
        Me.cmdSettings.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(8)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataEntryStatus)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.SplitContainer1.Panel2.BackgroundImage = My.Resources.Resources.Logo_VELTETEC
        Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SplitContainer1.Panel2.Controls.Add(Me.cmdClose)
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Size = New System.Drawing.Size(2390, 1027)
        Me.SplitContainer1.SplitterDistance = 314
        Me.SplitContainer1.SplitterWidth = 8
        Me.SplitContainer1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Image = My.Resources.Resources.VELTETEC_POWERED_BY_JCwhite
        Me.PictureBox1.Location = New System.Drawing.Point(14, 1754)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(290, 128)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'DataEntryStatus
        '
        Me.DataEntryStatus.AutoSize = True
        Me.DataEntryStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataEntryStatus.ForeColor = System.Drawing.Color.Maroon
        Me.DataEntryStatus.Image = My.Resources.Resources.VELTETEC_powered_by_logo_embos
        Me.DataEntryStatus.Location = New System.Drawing.Point(52, 959)
        Me.DataEntryStatus.Margin = New System.Windows.Forms.Padding(8, 0, 8, 0)
        Me.DataEntryStatus.Name = "DataEntryStatus"
        Me.DataEntryStatus.Size = New System.Drawing.Size(97, 46)
        Me.DataEntryStatus.TabIndex = 12
        Me.DataEntryStatus.Text = "Test"
        Me.DataEntryStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DataEntryStatus.Visible = False
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.Color.Transparent
        Me.cmdClose.BackgroundImage = My.Resources.Resources.Close
        Me.cmdClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdClose.Location = New System.Drawing.Point(1966, 113)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(100, 35)
        Me.cmdClose.TabIndex = 9
        Me.cmdClose.TabStop = False
        Me.cmdClose.Visible = False
        '
        'SplitContainer3
        '
        Me.SplitContainer3.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer3.Panel1MinSize = 50
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer3.Panel2MinSize = 50
        Me.SplitContainer3.Size = New System.Drawing.Size(2066, 1025)
        Me.SplitContainer3.SplitterDistance = 109
        Me.SplitContainer3.TabIndex = 7
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'ParentForm
        '
        Me.AcceptButton = Me.cmdSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdLogout
        Me.ClientSize = New System.Drawing.Size(2390, 1027)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(8)
        Me.Name = "ParentForm"
        Me.Text = "Parent Form"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
