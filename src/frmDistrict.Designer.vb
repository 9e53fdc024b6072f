<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDistrict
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
        Me.listAccess = New System.Windows.Forms.ListView()
        Me.DisID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.DisName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdOk = New System.Windows.Forms.Button()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.CheckAll = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'listAccess
        '
        Me.listAccess.Alignment = System.Windows.Forms.ListViewAlignment.Left
        Me.listAccess.BackColor = System.Drawing.SystemColors.Window
        Me.listAccess.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listAccess.CheckBoxes = True
        Me.listAccess.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.DisID, Me.DisName})
        Me.listAccess.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listAccess.ForeColor = System.Drawing.SystemColors.WindowText
        Me.listAccess.FullRowSelect = True
        Me.listAccess.GridLines = True
        Me.listAccess.Location = New System.Drawing.Point(12, 36)
        Me.listAccess.Name = "listAccess"
        Me.listAccess.Size = New System.Drawing.Size(320, 213)
        Me.listAccess.TabIndex = 36
        Me.listAccess.UseCompatibleStateImageBehavior = False
        Me.listAccess.View = System.Windows.Forms.View.Details
        '
        'DisID
        '
        Me.DisID.Text = "ID"
        Me.DisID.Width = 100
        '
        'DisName
        '
        Me.DisName.Text = "District Name"
        Me.DisName.Width = 220
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(330, 16)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "This user will only have access to the following districts"
        '
        'cmdOk
        '
        Me.cmdOk.Location = New System.Drawing.Point(236, 255)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(68, 28)
        Me.cmdOk.TabIndex = 38
        Me.cmdOk.Text = "Ok"
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(147, 255)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(68, 28)
        Me.cmdCancel.TabIndex = 39
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'CheckAll
        '
        Me.CheckAll.AutoSize = True
        Me.CheckAll.Location = New System.Drawing.Point(12, 262)
        Me.CheckAll.Name = "CheckAll"
        Me.CheckAll.Size = New System.Drawing.Size(119, 17)
        Me.CheckAll.TabIndex = 45
        Me.CheckAll.Text = "Check/Uncheck all"
        Me.CheckAll.UseVisualStyleBackColor = True
        '
        'frmDistrict
        '
        Me.AccessibleDescription = "Districts"
        Me.AccessibleName = ""
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 286)
        Me.Controls.Add(Me.CheckAll)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.listAccess)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDistrict"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "District"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents listAccess As System.Windows.Forms.ListView
    Public WithEvents DisID As System.Windows.Forms.ColumnHeader
    Public WithEvents DisName As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdOk As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents CheckAll As System.Windows.Forms.CheckBox
End Class
