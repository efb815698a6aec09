Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnNov As Button
    Friend WithEvents btnVideo As Button
    Friend WithEvents btnHotzaaUpdate As Button
    Friend WithEvents lblBasad As Label
    Friend WithEvents lblDate As Label
    Friend WithEvents lblTime As Label
    Friend WithEvents lblDay As Label
    Friend WithEvents txtMessages As TextBox
    Friend WithEvents btnDochIncomeExpense As Button
    Friend WithEvents btnDochBank As Button
    Friend WithEvents btnDochGviyaShnati As Button
    Friend WithEvents btnGibuy As Button
    Friend WithEvents btnRemote As Button
    Friend WithEvents btnTochnaPay As Button
    Friend WithEvents btnShonotWebSite As Button
    Friend WithEvents btnContact As Button
    Friend WithEvents tlpPticha As TableLayoutPanel
    Friend WithEvents lblSoftwareVersionLast As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lblSoftwareVersion As Label
    Friend WithEvents lblNoNeedUpdate As Label
    Friend WithEvents btnShadregNow As Button
    Friend WithEvents lblStatusTochna As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents prgYamimLeft As ProgressBar
    Friend WithEvents lblSochenOrStatus As Label
    Friend WithEvents btnHafkadot As Button
    Friend WithEvents btnForum As Button
    Friend WithEvents tlpMain As TableLayoutPanel
    Friend WithEvents tlpKoteret As TableLayoutPanel
    Friend WithEvents tlpTitle As TableLayoutPanel
    Friend WithEvents tlpDayarim As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents tlpTakbulim As TableLayoutPanel
    Friend WithEvents tlpHotzaot As TableLayoutPanel
    Friend WithEvents tlpNeches As TableLayoutPanel
    Friend WithEvents tlpColorButtons As TableLayoutPanel
    Friend WithEvents tlpShonot As TableLayoutPanel
    Friend WithEvents tlpMaazan As TableLayoutPanel
    Friend WithEvents tlpStatus As TableLayoutPanel
    Friend WithEvents btnMesimot As Button
    Friend WithEvents lblSgira As Label
End Class
