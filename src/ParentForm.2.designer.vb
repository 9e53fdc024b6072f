Partial Class ParentForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackgroundWorkerAll As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerCTC As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerPMTCT As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents cmdDelete As Button
    Friend WithEvents cmdCollapse As Button
    Friend WithEvents cmdSave As Button
    Friend WithEvents cmdUpload As Button
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents cmdDownload As Button
    Friend WithEvents cmdCompleteness As Button
    Friend WithEvents cmdAgreagate As Button
    Friend WithEvents cmdLogout As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Status As Label
    Friend WithEvents TimeLeft As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents WorkOffline As RadioButton
    Friend WithEvents WorkOnline As RadioButton
    Friend WithEvents cmdSync As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents DataEntryStatus As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents cmdReports As Button
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents ListView3 As ListView
    Friend WithEvents ListView2 As ListView
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ListView4 As ListView
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelUserName As Label
    Friend WithEvents labelConnectedTo As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents cmdAnalysis As Button
    Friend WithEvents cmdDataUse As Button
    Friend WithEvents cmdSettings As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents cmdClose As PictureBox
End Class
