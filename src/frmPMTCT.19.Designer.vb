' HEI follow-up tab (FO) of the PMTCT form, saved under POS_MC by the PMTCT_NEW case
Partial Class frmPMTCT
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart10()
        Me.FO = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label370 = New System.Windows.Forms.Label()
        Me.FO01 = New System.Windows.Forms.TextBox()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.FO02 = New System.Windows.Forms.TextBox()
        Me.Label372 = New System.Windows.Forms.Label()
        Me.FO03 = New System.Windows.Forms.TextBox()
        Me.Label373 = New System.Windows.Forms.Label()
        Me.FO04 = New System.Windows.Forms.TextBox()
        Me.Label374 = New System.Windows.Forms.Label()
        Me.FO05 = New System.Windows.Forms.TextBox()
        Me.FO.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        '
        'FO
        '
        Me.FO.BackColor = System.Drawing.SystemColors.Control
        Me.FO.Controls.Add(Me.TableLayoutPanel3)
        Me.FO.Name = "FO"
        Me.FO.Text = "HEI FOLLOW-UP"
        Me.TabControl1.TabPages.Insert(2, Me.FO)
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.AutoSize = True
        Me.TableLayoutPanel3.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 700.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label370, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FO01, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label371, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.FO02, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label372, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.FO03, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label373, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.FO04, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label374, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.FO05, 1, 4)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.Label370.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label370.Name = "Label370"
        Me.Label370.Text = "FO 01: HIV exposed infants enrolled in follow-up"
        Me.FO01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FO01.Name = "FO01"
        Me.FO01.TabIndex = 1701
        Me.Label371.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label371.Name = "Label371"
        Me.Label371.Text = "FO 02: HEI tested by DNA PCR by 2 months"
        Me.FO02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FO02.Name = "FO02"
        Me.FO02.TabIndex = 1702
        Me.Label372.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label372.Name = "Label372"
        Me.Label372.Text = "FO 03: HEI DNA PCR positive"
        Me.FO03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FO03.Name = "FO03"
        Me.FO03.TabIndex = 1703
        Me.Label373.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label373.Name = "Label373"
        Me.Label373.Text = "FO 04: HEI antibody tested at 18 months"
        Me.FO04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FO04.Name = "FO04"
        Me.FO04.TabIndex = 1704
        Me.Label374.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label374.Name = "Label374"
        Me.Label374.Text = "FO 05: HIV positive HEI linked to CTC"
        Me.FO05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FO05.Name = "FO05"
        Me.FO05.TabIndex = 1705
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.FO.ResumeLayout(False)
        Me.FO.PerformLayout()
    End Sub
    Friend WithEvents FO As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents FO01 As System.Windows.Forms.TextBox
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents FO02 As System.Windows.Forms.TextBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents FO03 As System.Windows.Forms.TextBox
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents FO04 As System.Windows.Forms.TextBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents FO05 As System.Windows.Forms.TextBox
End Class
