<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportViewer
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
        Me.components = New System.ComponentModel.Container()
        Me.DataTableTAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetTAF = New DataSetTAF()
        Me.DataTableTAFBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CrystalReportViewer1 = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        CType(Me.DataTableTAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetTAF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTableTAFBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTableTAFBindingSource
        '
        Me.DataTableTAFBindingSource.DataMember = "DataTableTAF"
        Me.DataTableTAFBindingSource.DataSource = Me.DataSetTAF
        '
        'DataSetTAF
        '
        Me.DataSetTAF.DataSetName = "DataSetTAF"
        Me.DataSetTAF.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTableTAFBindingSource1
        '
        Me.DataTableTAFBindingSource1.DataMember = "DataTableTAF"
        Me.DataTableTAFBindingSource1.DataSource = Me.DataSetTAF
        '
        'CrystalReportViewer1
        '
        Me.CrystalReportViewer1.ActiveViewIndex = -1
        Me.CrystalReportViewer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer1.Name = "CrystalReportViewer1"
        Me.CrystalReportViewer1.Size = New System.Drawing.Size(653, 400)
        Me.CrystalReportViewer1.TabIndex = 0
        '
        'frmReportViewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 400)
        Me.Controls.Add(Me.CrystalReportViewer1)
        Me.Name = "frmReportViewer"
        Me.Text = "frmReportViewer"
        CType(Me.DataTableTAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetTAF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTableTAFBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataTableTAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetTAF As DataSetTAF
    Friend WithEvents DataTableTAFBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CrystalReportViewer1 As CrystalDecisions.Windows.Forms.CrystalReportViewer
End Class
