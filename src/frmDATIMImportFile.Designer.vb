<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDATIMImportFile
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
        Me.comboYear = New System.Windows.Forms.ComboBox()
        Me.ComboQuarter = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Labelcount = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboProjectName = New System.Windows.Forms.ComboBox()
        Me.ComboUse = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'comboYear
        '
        Me.comboYear.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.comboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboYear.FormattingEnabled = True
        Me.comboYear.Items.AddRange(New Object() {"2026", "2025", "2024"})
        Me.comboYear.Location = New System.Drawing.Point(516, 248)
        Me.comboYear.Margin = New System.Windows.Forms.Padding(8)
        Me.comboYear.Name = "comboYear"
        Me.comboYear.Size = New System.Drawing.Size(308, 50)
        Me.comboYear.TabIndex = 104
        '
        'ComboQuarter
        '
        Me.ComboQuarter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboQuarter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuarter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboQuarter.FormattingEnabled = True
        Me.ComboQuarter.Items.AddRange(New Object() {"Jan-Mar", "Apr-Jun", "Jul-Sep", "Oct-Dec"})
        Me.ComboQuarter.Location = New System.Drawing.Point(518, 340)
        Me.ComboQuarter.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboQuarter.Name = "ComboQuarter"
        Me.ComboQuarter.Size = New System.Drawing.Size(306, 50)
        Me.ComboQuarter.TabIndex = 105
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 70)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(793, 46)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Select Year and Quarter for PEPFAR report"
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(198, 349)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(285, 46)
        Me.Label2.TabIndex = 107
        Me.Label2.Text = "Report Quarter"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(200, 251)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(234, 46)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Report Year"
        '
        'cmdOk
        '
        Me.cmdOk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdOk.Location = New System.Drawing.Point(578, 492)
        Me.cmdOk.Margin = New System.Windows.Forms.Padding(8)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(188, 118)
        Me.cmdOk.TabIndex = 109
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(166, 659)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(8)
        Me.ProgressBar1.MarqueeAnimationSpeed = 10000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(616, 45)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 110
        Me.ProgressBar1.Visible = False
        '
        'Labelcount
        '
        Me.Labelcount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Labelcount.AutoSize = True
        Me.Labelcount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labelcount.Location = New System.Drawing.Point(796, 655)
        Me.Labelcount.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Labelcount.Name = "Labelcount"
        Me.Labelcount.Size = New System.Drawing.Size(49, 46)
        Me.Labelcount.TabIndex = 111
        Me.Labelcount.Text = "R"
        Me.Labelcount.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(203, 162)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 46)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "Project Name"
        '
        'ComboProjectName
        '
        Me.ComboProjectName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboProjectName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.900001!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProjectName.FormattingEnabled = True
        Me.ComboProjectName.Items.AddRange(New Object() {"CDC AFYA HATUA", "USAID PnP"})
        Me.ComboProjectName.Location = New System.Drawing.Point(519, 159)
        Me.ComboProjectName.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboProjectName.Name = "ComboProjectName"
        Me.ComboProjectName.Size = New System.Drawing.Size(305, 46)
        Me.ComboProjectName.TabIndex = 112
        '
        'ComboUse
        '
        Me.ComboUse.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ComboUse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboUse.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.1!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboUse.FormattingEnabled = True
        Me.ComboUse.Items.AddRange(New Object() {"DATIM Import", "VELTETEC Use"})
        Me.ComboUse.Location = New System.Drawing.Point(518, 426)
        Me.ComboUse.Margin = New System.Windows.Forms.Padding(8)
        Me.ComboUse.Name = "ComboUse"
        Me.ComboUse.Size = New System.Drawing.Size(306, 50)
        Me.ComboUse.TabIndex = 114
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(203, 430)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 46)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "Usage"
        '
        'frmDATIMImportFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(16.0!, 31.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 636)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboUse)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboProjectName)
        Me.Controls.Add(Me.Labelcount)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboQuarter)
        Me.Controls.Add(Me.comboYear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.MinimizeBox = False
        Me.Name = "frmDATIMImportFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmDATIMImportFile"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents comboYear As System.Windows.Forms.ComboBox
    Friend WithEvents ComboQuarter As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Labelcount As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboProjectName As System.Windows.Forms.ComboBox
    Friend WithEvents ComboUse As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
