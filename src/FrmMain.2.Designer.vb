Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuShonot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSisma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTafrit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wbrInternet As System.Windows.Forms.WebBrowser
    Friend WithEvents btnBlueRound As System.Windows.Forms.Button
    Friend WithEvents btnBedgeRound As System.Windows.Forms.Button
    Friend WithEvents btnDayarim As System.Windows.Forms.Button
    Friend WithEvents btnGreenSqr As System.Windows.Forms.Button
    Friend WithEvents btnBlueSqr As System.Windows.Forms.Button
    Friend WithEvents btnDayarNew As System.Windows.Forms.Button
    Friend WithEvents btnDayarimList As System.Windows.Forms.Button
    Friend WithEvents btnDayarUpdate As System.Windows.Forms.Button
    Friend WithEvents btnDayarDelete As System.Windows.Forms.Button
    Friend WithEvents btnAsefa As System.Windows.Forms.Button
    Friend WithEvents btnDayarLetter As System.Windows.Forms.Button
    Friend WithEvents btnTakbulim As System.Windows.Forms.Button
    Friend WithEvents btnTakbulDelete As System.Windows.Forms.Button
    Friend WithEvents btnTakbulNew As System.Windows.Forms.Button
    Friend WithEvents btnDayarTakbulim As System.Windows.Forms.Button
    Friend WithEvents btnTakbulimList As System.Windows.Forms.Button
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnTakbulUpdate As System.Windows.Forms.Button
    Friend WithEvents btnHotzaot As System.Windows.Forms.Button
    Friend WithEvents btnHotzaotList As System.Windows.Forms.Button
    Friend WithEvents btnHotzaaDelete As System.Windows.Forms.Button
    Friend WithEvents btnHotzaaAdd As System.Windows.Forms.Button
    Friend WithEvents btnMaazan As System.Windows.Forms.Button
    Friend WithEvents btnShonot As System.Windows.Forms.Button
    Friend WithEvents btnNeches As System.Windows.Forms.Button
    Friend WithEvents btnNechesKayam As System.Windows.Forms.Button
    Friend WithEvents btnNechesDelete As System.Windows.Forms.Button
    Friend WithEvents btnNechesAdd As System.Windows.Forms.Button
    Friend WithEvents btnSisma As System.Windows.Forms.Button
    Friend WithEvents tmrNow As System.Windows.Forms.Timer
    Friend WithEvents btnIndexes As System.Windows.Forms.Button
End Class
