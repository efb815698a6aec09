' Builds an income and expense summary for the record selected by the shared NechesIdChoose value,
' over a date range picked on the form. On load the form resets its controls, reads the bank row
' from tblVcheshbon, and then runs the same path as the show button. LoadHotzaotList and
' LoadTakbulimList group tblHotzaot and tblTakbulim by type, and each then tallies its rows by
' payment method; HatzegSikum combines their totals with the opening balance. The two grouped
' lists are merged side by side through RecValues into dtgSikum, which the print button copies
' into a local report with 32 parameters read from the labels. Every query shares one connection
' that each step opens if closed and closes when done; saving the bank details writes the row back
' and reruns the summary.
Imports System.Data.OleDb

Public Class frmDochIncomeExpense
    Private con As New OleDbConnection
    Private ds As New DataSet
    Private da As New OleDbDataAdapter
    Private sql As String
    Private incDec As Integer
    Private MaxRows As Integer
    Private dsBD As New DataSet
    Private daBD As New OleDbDataAdapter
    Private sqlBD As String
    Private incDecBD As Integer
    Private MaxRowsBD As Integer
    Private dsTK As New DataSet
    Private daTK As New OleDbDataAdapter
    Private sqlTK As String
    Private incDecTK As Integer
    Private MaxRowsTK As Integer
    Private dsHO As New DataSet
    Private daHO As New OleDbDataAdapter
    Private sqlHO As String
    Private incDecHO As Integer
    Private MaxRowsHO As Integer
    Private dsHS As New DataSet
    Private daHS As New OleDbDataAdapter
    Private dtHS As DataTable
    Private drHS As DataRow
    Private sqlHS As String
    Private incDecHS As Integer
    Private MaxRowsHS As Integer
    Private dsTS As New DataSet
    Private daTS As New OleDbDataAdapter
    Private dtTS As DataTable
    Private drTS As DataRow
    Private sqlTS As String
    Private incDecTS As Integer
    Private MaxRowsTS As Integer

    ''' <summary>
    ''' Accumulators shared by SikumHotzaot and SikumTakbulim, despite the Out prefix. Each of the
    ''' two methods zeroes them, fills them and writes its own labels before the other one runs, so
    ''' between calls they hold whichever tally ran last.
    ''' </summary>
    Private OutSachMezuman, OutSachChecks, OutSachAshray, OutSachKeva, OutSachTcheshbon, OutSachHbankait As Double
    Private OutKamutChecks, OutKamutAshray, OutKamutKeva, OutKamutTcheshbon, OutKamutHbankait As Integer
    Private Mone, MoneIn, RecCountBigger As Long  ' משתני לולאה
    ''' <summary>
    ''' Slots 1 and 2 hold an expense type and its grouped sum, and slots 3 and 4 hold a receipt
    ''' type and its sum, for row indexes 0 to 1000. Index 0 of the first dimension is never used.
    ''' The text "0" marks an empty slot; btnShow_Click resets every slot to it and
    ''' PrepareSikumTableForPrint stops at the first all-"0" row.
    ''' </summary>
    Private RecValues(4, 1000) As String 'RecValues עבור סוג ותאור פעולה כמו גם סך הוצאה 
    ''' <summary>
    ''' FromTemp and ToTemp hold the range as MM/dd/yyyy invariant text, so the Access #...# date
    ''' literals in the queries read month before day whatever the user's culture is.
    ''' </summary>
    Private FromTemp, ToTemp, ItratPtichaDateTemp As String
    Private dteFromTemp, dteToTemp, dteItratPtichaDateTemp As DateTime
    ''' <summary>
    ''' SachSchumTakbulim and SachSchumHotzaot are the grouped totals from the two list loaders.
    ''' ItratPtichaBank is the opening balance read from the bank row. SachSikumKolel is the net
    ''' result that HatzegSikum derives from all three.
    ''' </summary>
    Private SachSchumTakbulim, SachSchumHotzaot, ItratPtichaBank, SachSikumKolel As Double

    ''' <summary>
    ''' The order matters. The connection string must be set before any query. Hagdarot sets
    ''' defaults that LoadCheshbonBankDetails then overwrites with stored values, and btnShow_Click
    ''' needs the opening balance and opening date already loaded.
    ''' </summary>
    Private Sub frmDochIncomeExpense_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        Hagdarot()
        LoadCheshbonBankDetails()
        btnShow_Click(sender, e)
    End Sub
    Private Sub Hagdarot()
        '--------------------------------------------------
        '---Setting DateTimePicker's Date Format---
        '--------------------------------------------------
        txtPtichaDate.Format = DateTimePickerFormat.Custom
        txtPtichaDate.CustomFormat = "dd/MM/yyyy"
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"
        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"
        '---------------------------------------------------------------
        '--------------------------------------------------
        '---Setting DateTimePicker's default Date value---
        '--------------------------------------------------
        txtFrom.Value = CDate("01/01/" & DatePart(DateInterval.Year, Today.Date))
        txtTo.Value = New Date(Today.Year, 12, 31)
        '---------------------------------------------------------------
        '--------------------------------------------------
        'Setting Cheshbon Bank details textboxes empty
        '--------------------------------------------------
        txtBankNum.Text = ""
        txtSnifNum.Text = ""
        txtCheshbonNum.Text = ""
        ' This placeholder of today is replaced by the stored opening date as soon as
        ' LoadCheshbonBankDetails runs.
        txtPtichaDate.Text = Date.Today.Date
        txtItratPticha.Text = "0"
        '---------------------------------------------------------------
        lblRemarkDoch.Visible = False
    End Sub
    ''' <summary>
    ''' Reads the single tblVcheshbon row for the current record into the bank textboxes. Rows(0)
    ''' assumes such a row exists. Its results are copied into ItratPtichaBank and
    ''' ItratPtichaDateTemp for the summary.
    ''' </summary>
    Private Sub LoadCheshbonBankDetails()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsBD.Clear()
        sqlBD = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = " & NechesIdChoose
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.Fill(dsBD, "BankDetails")
        txtPtichaDate.Text = dsBD.Tables("BankDetails").Rows(0)("PtichaDate")
        ' The balance is shown with thousands separators and two decimals. The line below that
        ' assigns it to ItratPtichaBank converts this formatted text back into a Double.
        txtItratPticha.Text = Format(dsBD.Tables("BankDetails").Rows(0)("ItratPticha"), "#,##0.00")
        txtBankNum.Text = dsBD.Tables("BankDetails").Rows(0)("BankNum")
        txtSnifNum.Text = dsBD.Tables("BankDetails").Rows(0)("SnifNum")
        txtCheshbonNum.Text = dsBD.Tables("BankDetails").Rows(0)("CheshbonNum")
        con.Close()
        ItratPtichaBank = txtItratPticha.Text
        ItratPtichaDateTemp = txtPtichaDate.Value.ToString("dd/MM/yyyy")

    End Sub

    Private Sub btnBitul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each MouseLeave/MouseMove pair swaps the button face between images borrowed from frmNeches
    ''' buttons and toggles the hand cursor as a hover effect.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click
        NavigateWebURL(VideoNativ, "default")
        ' Peilut is a shared text log that gets one line per user action.
        Peilut = Peilut & "הציג וידאו לדוח הכנסות והוצאות" & vbCrLf
    End Sub
    Private Sub btnVideo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub
    Private Sub btnVideo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Flattens dtgSikum into a four-column DataTable for the report, sets all 32 report parameters
    ''' from the current labels, and shows frmReview modally. This only reflects the last Show run,
    ''' because every value comes from controls filled by btnShow_Click.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor  'Cursor Visualisation
        '--------------------------------------------------
        '---Creating a new empty table For the report---
        '--------------------------------------------------
        Dim dt As New DataTable
        Dim DescOut, DescIn As String
        Dim SchumOut, SchumIn As Double
        With dt
            .Columns.Add("DescOut")
            .Columns.Add("SchumOut")
            .Columns.Add("DescIn")
            .Columns.Add("SchumIn")
        End With
        '------------------------------------------------------
        '---Copy from the summary grid to the new table----
        '-----------------------------------------------------
        For Each row As DataGridViewRow In dtgSikum.Rows
            DescOut = row.Cells("DescOut").Value
            If DescOut = "0" Then
                DescOut = ""
            End If
            SchumOut = row.Cells("SchumOut").Value
            DescIn = row.Cells("DescIn").Value
            If DescIn = "0" Then
                DescIn = ""
            End If
            SchumIn = row.Cells("SchumIn").Value
            dt.Rows.Add(DescOut, Format(SchumOut, "#,##0.00"), DescIn, Format(SchumIn, "#,##0.00"))
        Next
        '-----------------------------------------------
        frmReview.rpvMaazan.LocalReport.DataSources(0).Value = dt
        ' Dim rp(31) creates 32 slots, indexes 0 to 31. Each index is filled below, and the
        ' parameter names must match those the report declares.
        Dim rp(31) As Microsoft.Reporting.WinForms.ReportParameter
        rp(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", lblPeula.Text, True)
        rp(1) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True)
        rp(2) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True)
        rp(3) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        rp(4) = New Microsoft.Reporting.WinForms.ReportParameter("FromDate", txtFrom.Value.ToString("dd/MM/yyyy"), True)
        rp(5) = New Microsoft.Reporting.WinForms.ReportParameter("ToDate", txtTo.Value.ToString("dd/MM/yyyy"), True)
        rp(6) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchumIn", lblSachSchumTakbulim.Text, True)
        rp(7) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchumOut", lblSachSchumHotzaa.Text, True)
        rp(8) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachMezuman", lblOutSachMezuman.Text, True)
        rp(9) = New Microsoft.Reporting.WinForms.ReportParameter("OutKamutChecks", lblOutKamutChecks.Text, True)
        rp(10) = New Microsoft.Reporting.WinForms.ReportParameter("OutKamutAshray", lblOutKamutAshray.Text, True)
        rp(11) = New Microsoft.Reporting.WinForms.ReportParameter("OutKamutKeva", lblOutKamutKeva.Text, True)
        rp(12) = New Microsoft.Reporting.WinForms.ReportParameter("OutKamutTcheshbon", lblOutKamutTcheshbon.Text, True)
        rp(13) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachChecks", lblOutSachChecks.Text, True)
        rp(14) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachAshray", lblOutSachAshray.Text, True)
        rp(15) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachKeva", lblOutSachKeva.Text, True)
        rp(16) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachTcheshbon", lblOutSachTcheshbon.Text, True)
        rp(17) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeSachMezuman", lblIncomeSachMezuman.Text, True)
        rp(18) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeKamutChecks", lblIncomeKamutChecks.Text, True)
        rp(19) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeKamutAshray", lblIncomeKamutAshray.Text, True)
        rp(20) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeKamutKeva", lblIncomeKamutKeva.Text, True)
        rp(21) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeSachChecks", lblIncomeSachChecks.Text, True)
        rp(22) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeSachAshray", lblIncomeSachAshray.Text, True)
        rp(23) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeSachKeva", lblIncomeSachKeva.Text, True)
        ' The opening-balance sentence is printed only when HatzegSikum included the balance in
        ' the net total, so the printed total and the printed wording stay consistent.
        If lblRemarkDoch.Visible = False Then
            rp(24) = New Microsoft.Reporting.WinForms.ReportParameter("PtichaDate", "", True)
            rp(25) = New Microsoft.Reporting.WinForms.ReportParameter("ItratPticha", "", True)
        Else
            rp(24) = New Microsoft.Reporting.WinForms.ReportParameter("PtichaDate", "הדוח כולל יתרת פתיחה מתאריך " & txtPtichaDate.Value.ToString("dd/MM/yyyy"), True)
            rp(25) = New Microsoft.Reporting.WinForms.ReportParameter("ItratPticha", "בסך של " & txtItratPticha.Text, True)
        End If
        rp(26) = New Microsoft.Reporting.WinForms.ReportParameter("SikumKolel", lblSikumKolel.Text, True)
        ' The logo is passed as a file path. Local reports refuse external images unless
        ' EnableExternalImages is set, which is why the next line sets it before SetParameters.
        rp(27) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvMaazan.LocalReport.EnableExternalImages = True

        rp(28) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeKamutHbankait", lblIncomeKamutHbankait.Text, True)
        rp(29) = New Microsoft.Reporting.WinForms.ReportParameter("IncomeSachHbankait", lblIncomeSachHbankait.Text, True)
        rp(30) = New Microsoft.Reporting.WinForms.ReportParameter("OutKamutHbankait", lblOutKamutHbankait.Text, True)
        rp(31) = New Microsoft.Reporting.WinForms.ReportParameter("OutSachHbankait", lblOutSachHbankait.Text, True)
        frmReview.rpvMaazan.LocalReport.SetParameters(rp)
        ReviewIndicator = 5
        ' ShowDialog blocks until the preview closes. The form is then disposed so the next print
        ' starts from a fresh instance.
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default 'Cursor Visualisation
        Peilut = Peilut & "מדפיס דוח הכנסות הוצאות" & vbCrLf
    End Sub
    Private Sub btnPrint_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub
    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Rebuilds the whole summary. It converts the range into query text, clears RecValues, loads
    ''' expenses before receipts (each fills its own half of the array), computes the net total from
    ''' their totals, and finally merges both halves into dtgSikum.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        FromTemp = txtFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        ToTemp = txtTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        '------------------------------------------
        '---Empty Array for Hotzaot and Takbulim---
        '------------------------------------------
        For Mone = 0 To 1000
            For MoneIn = 1 To 4
                RecValues(MoneIn, Mone) = "0"
            Next
        Next
        LoadHotzaotList()
        LoadTakbulimList()
        HatzegSikum()       'Calculating the complete summary

        '-----------------------------------------------
        PrepareSikumTableForPrint()

        Peilut = Peilut & "הציג הכנסות הוצאות" & vbCrLf

    End Sub
    ''' <summary>
    ''' Finds how many merged rows are needed and rebuilds dtgSikum from RecValues. Example: 3
    ''' expense groups and 5 receipt groups leave row 5 as the first all-"0" row, so RecCountBigger
    ''' is 5 and rows 3 and 4 show "0" on the expense side.
    ''' </summary>
    Private Sub PrepareSikumTableForPrint()

        For Mone = 0 To 1000
            ' A row is empty only when all four slots are "0"; that happens first at the larger of
            ' the two group counts.
            If RecValues(1, Mone) = "0" And RecValues(2, Mone) = "0" And RecValues(3, Mone) = "0" And RecValues(4, Mone) = "0" Then
                RecCountBigger = Mone
                Exit For
            End If
        Next
        ' The columns are recreated on every run so the names DescOut, SchumOut, DescIn and
        ' SchumIn that btnPrint_Click looks up always exist.
        dtgSikum.Columns.Clear()
        With dtgSikum
            .Columns.Add("DescOut", "סוג הוצאה")
            .Columns.Add("SchumOut", "סך הוצאה")
            .Columns.Add("DescIn", "סוג תקבול")
            .Columns.Add("SchumIn", "סך תקבול")
        End With
        dtgSikum.Rows.Clear()
        For Mone = 0 To RecCountBigger - 1
            dtgSikum.Rows.Add()
            With dtgSikum.Rows(Mone)
                .Cells("DescOut").Value = RecValues(1, Mone)
                .Cells("SchumOut").Value = RecValues(2, Mone)
                .Cells("DescIn").Value = RecValues(3, Mone)
                .Cells("SchumIn").Value = RecValues(4, Mone)
            End With
        Next
    End Sub

    ''' <summary>
    ''' Computes the net result as receipts minus expenses, adding the opening balance only when the
    ''' opening date falls inside the range with both ends inclusive. Example: receipts 1,000,
    ''' expenses 400 and balance 250 give 850 in range and 600 out of range. It relies on both list
    ''' loaders having run first.
    ''' </summary>
    Private Sub HatzegSikum()
        dteFromTemp = CDate(txtFrom.Text)
        dteToTemp = CDate(txtTo.Text)
        dteItratPtichaDateTemp = CDate(txtPtichaDate.Text)
        If dteItratPtichaDateTemp >= dteFromTemp And dteItratPtichaDateTemp <= dteToTemp Then
            lblRemarkDoch.Visible = True
            SachSikumKolel = SachSchumTakbulim - SachSchumHotzaot + ItratPtichaBank
        Else
            lblRemarkDoch.Visible = False
            SachSikumKolel = SachSchumTakbulim - SachSchumHotzaot
        End If

        lblSikumKolel.Text = Format(SachSikumKolel, "#,##0.00")
        ' Zero counts as a positive result and is shown in blue; only negative totals turn red.
        If SachSikumKolel >= 0 Then
            lblSikumKolel.ForeColor = Color.Blue
        Else
            lblSikumKolel.ForeColor = Color.Red
        End If

    End Sub
    ''' <summary>
    ''' Groups receipts of the range by type, stores the grand total, fills slots 3 and 4 of
    ''' RecValues, binds the grouped table to dtgTakbulim, and then calls SikumTakbulim for the
    ''' payment-method breakdown.
    ''' </summary>
    Private Sub LoadTakbulimList()  'Takbulim Summary

        ' IsConnOpen is true when the connection was closed, meaning this method opened it.
        Dim IsConnOpen As Boolean = con.State = ConnectionState.Closed
        If IsConnOpen Then
            con.Open()
        End If
        dsTK.Clear()
        ' Between is inclusive, so receipts dated on either boundary day are counted. Each result
        ' row is one SugTakbul value with the sum of its amounts as SachSchum.
        sqlTK = "SELECT DISTINCTROW SugTakbul,SUM(Schum) AS [SachSchum] FROM tblTakbulim WHERE (NechesId = " & NechesIdChoose & ") AND (Pdate Between #" & FromTemp & "# And #" & ToTemp & "#) GROUP BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.Fill(dsTK, "TakbulimList")
        MaxRowsTK = dsTK.Tables("TakbulimList").Rows.Count
        '-----------------------------------------------------           
        SachSchumTakbulim = 0
        ' On an empty result Compute returns DBNull. Its text is empty and Val turns that into 0,
        ' so a range with no receipts totals 0 instead of failing.
        SachSchumTakbulim = Val(dsTK.Tables("TakbulimList").Compute("SUM(SachSchum)", "").ToString)
        lblSachSchumTakbulim.Text = Format(SachSchumTakbulim, "#,##0.00")
        '-----------------------------------------------------
        '------------------------------------
        For Mone = 0 To MaxRowsTK - 1
            RecValues(3, Mone) = dsTK.Tables("TakbulimList").Rows(Mone)("SugTakbul")
            RecValues(4, Mone) = dsTK.Tables("TakbulimList").Rows(Mone)("SachSchum")
        Next
        '-----------------------------------
        '---Displaying Takbulim list on dtgTakbulim screen grid---
        '-----------------------------------
        With dtgTakbulim
            .DataSource = dsTK.Tables("TakbulimList")
            .DefaultCellStyle.BackColor = Color.LightBlue
            .Columns(0).HeaderText = "סוג תקבול"
            ' The type column takes the grid width less 170 pixels, leaving 100 for the amount
            ' column and the rest for the row header and margins.
            .Columns(0).Width = .Width - 170
            .Columns(0).ReadOnly = True
            .Columns(1).HeaderText = "סכום"
            .Columns(1).Width = 100
            .Columns(1).DefaultCellStyle.Format = "##,0.00"
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).ReadOnly = True
        End With
        con.Close()
        ' Called after the connection is closed here; SikumTakbulim opens it again for its own
        ' query.
        SikumTakbulim()

    End Sub
    ''' <summary>
    ''' Re-reads every receipt row of the range and counts and sums them per OfenTashlum text, then
    ''' writes the results to the lblIncome labels that the print report uses.
    ''' </summary>
    Private Sub SikumTakbulim()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsTS.Clear()
        '---
        sqlTS = "SELECT * From tblTakbulim WHERE (((tblTakbulim.PDate) Between #" & FromTemp & "# And #" & ToTemp & "#)) AND (NechesId = " & NechesIdChoose & ")"
        daTS = New OleDbDataAdapter(sqlTS, con)
        daTS.Fill(dsTS, "TakbulimSikum")
        MaxRowsTS = dsTS.Tables("TakbulimSikum").Rows.Count
        '---
        OutSachMezuman = 0 : OutSachChecks = 0 : OutKamutChecks = 0
        OutSachAshray = 0 : OutKamutAshray = 0
        OutSachKeva = 0 : OutKamutKeva = 0
        OutSachHbankait = 0 : OutKamutHbankait = 0
        '---
        dtTS = dsTS.Tables(0)
        ' Each row is compared with five payment-method texts. Cash is only summed, while the
        ' others are both counted and summed, and a row matching none of them is left out of every
        ' tally.
        For Each drTS In dtTS.Rows
            If drTS("OfenTashlum") = "מזומן" Then
                OutSachMezuman = OutSachMezuman + drTS("Schum")
            End If
            If drTS("OfenTashlum") = "המחאה" Then
                OutKamutChecks = OutKamutChecks + 1
                OutSachChecks = OutSachChecks + drTS("Schum")
            End If
            If drTS("OfenTashlum") = "אשראי" Then
                OutKamutAshray = OutKamutAshray + 1
                OutSachAshray = OutSachAshray + drTS("Schum")
            End If
            If drTS("OfenTashlum") = "הוראת קבע" Then
                OutKamutKeva = OutKamutKeva + 1
                OutSachKeva = OutSachKeva + drTS("Schum")
            End If
            If drTS("OfenTashlum") = "ה.בנקאית" Then
                OutKamutHbankait = OutKamutHbankait + 1
                OutSachHbankait = OutSachHbankait + drTS("Schum")
            End If
        Next

        dsTS.Dispose()


        con.Close()

        lblIncomeSachMezuman.Text = Format(OutSachMezuman, "#,##0.00")
        lblIncomeKamutChecks.Text = OutKamutChecks
        lblIncomeSachChecks.Text = Format(OutSachChecks, "#,##0.00")
        lblIncomeKamutAshray.Text = OutKamutAshray
        lblIncomeSachAshray.Text = Format(OutSachAshray, "#,##0.00")
        lblIncomeKamutKeva.Text = OutKamutKeva
        lblIncomeSachKeva.Text = Format(OutSachKeva, "#,##0.00")

        lblIncomeKamutHbankait.Text = OutKamutHbankait
        lblIncomeSachHbankait.Text = Format(OutSachHbankait, "#,##0.00")

    End Sub

    ''' <summary>
    ''' The expense counterpart of LoadTakbulimList. It groups tblHotzaot by SugHotzaa, fills slots
    ''' 1 and 2 of RecValues, binds dtgHotzaot, and then calls SikumHotzaot.
    ''' </summary>
    Private Sub LoadHotzaotList()  'Hotzaot summary

        Dim IsConnOpen As Boolean = con.State = ConnectionState.Closed
        If IsConnOpen Then
            con.Open()
        End If
        dsHO.Clear()
        sqlHO = "SELECT DISTINCTROW SugHotzaa,SUM(Schum) AS [SachSchum] FROM tblHotzaot WHERE (NechesId = " & NechesIdChoose & ") AND (Pdate Between #" & FromTemp & "# And #" & ToTemp & "#) GROUP BY SugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.Fill(dsHO, "HotzaotList")
        MaxRowsHO = dsHO.Tables("HotzaotList").Rows.Count
        '------------------------------------------------------
        SachSchumHotzaot = 0
        ' As with receipts, an empty range yields DBNull from Compute, which Val turns into 0.
        SachSchumHotzaot = Val(dsHO.Tables("HotzaotList").Compute("SUM(SachSchum)", "").ToString)
        lblSachSchumHotzaa.Text = Format(SachSchumHotzaot, "#,##0.00")
        '-----------------------------------------------------
        '------------------------------------------------------
        For Mone = 0 To MaxRowsHO - 1
            RecValues(1, Mone) = dsHO.Tables("HotzaotList").Rows(Mone)("SugHotzaa")
            RecValues(2, Mone) = dsHO.Tables("HotzaotList").Rows(Mone)("SachSchum")
        Next
        '------------------------------------------------------
        '---Displaying Hotzaot list on dtgHotzaot screen grid---
        '------------------------------------------------------

        With dtgHotzaot
            .DataSource = dsHO.Tables("HotzaotList")
            .DefaultCellStyle.BackColor = Color.LightPink
            .Columns(0).HeaderText = "סוג הוצאה"
            .Columns(0).Width = .Width - 170
            .Columns(0).ReadOnly = True
            .Columns(1).HeaderText = "סכום"
            .Columns(1).Width = 100
            .Columns(1).DefaultCellStyle.Format = "##,0.00"
            .Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(1).ReadOnly = True
        End With
        con.Close()
        SikumHotzaot()

    End Sub
    ''' <summary>
    ''' The expense tally mirrors SikumTakbulim but adds a sixth payment method tracked in the
    ''' Tcheshbon fields, which appear only on the expense side of the report.
    ''' </summary>
    Private Sub SikumHotzaot()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsHS.Clear()
        '---
        sqlHS = "SELECT * From tblHotzaot WHERE (((tblHotzaot.PDate) Between #" & FromTemp & "# And #" & ToTemp & "#)) AND (NechesId = " & NechesIdChoose & ")"
        daHS = New OleDbDataAdapter(sqlHS, con)
        daHS.Fill(dsHS, "HotzaotSikum")
        MaxRowsHS = dsHS.Tables("HotzaotSikum").Rows.Count
        '---
        OutSachMezuman = 0 : OutSachChecks = 0 : OutKamutChecks = 0
        OutSachAshray = 0 : OutKamutAshray = 0
        OutSachKeva = 0 : OutKamutKeva = 0
        OutSachTcheshbon = 0 : OutKamutTcheshbon = 0
        OutSachHbankait = 0 : OutKamutHbankait = 0
        '---
        dtHS = dsHS.Tables(0)
        For Each drHS In dtHS.Rows
            If drHS("OfenTashlum") = "מזומן" Then
                OutSachMezuman = OutSachMezuman + drHS("Schum")
            End If
            If drHS("OfenTashlum") = "המחאה" Then
                OutKamutChecks = OutKamutChecks + 1
                OutSachChecks = OutSachChecks + drHS("Schum")
            End If
            If drHS("OfenTashlum") = "אשראי" Then
                OutKamutAshray = OutKamutAshray + 1
                OutSachAshray = OutSachAshray + drHS("Schum")
            End If
            If drHS("OfenTashlum") = "הוראת קבע" Then
                OutKamutKeva = OutKamutKeva + 1
                OutSachKeva = OutSachKeva + drHS("Schum")
            End If
            If drHS("OfenTashlum") = "תשלום מחשבון" Then
                OutKamutTcheshbon = OutKamutTcheshbon + 1
                OutSachTcheshbon = OutSachTcheshbon + drHS("Schum")
            End If
            If drHS("OfenTashlum") = "ה.בנקאית" Then
                OutKamutHbankait = OutKamutHbankait + 1
                OutSachHbankait = OutSachHbankait + drHS("Schum")
            End If
        Next

        dsHS.Dispose()


        con.Close()

        lblOutSachMezuman.Text = Format(OutSachMezuman, "#,##0.00")
        lblOutKamutChecks.Text = OutKamutChecks
        lblOutSachChecks.Text = Format(OutSachChecks, "#,##0.00")
        lblOutKamutAshray.Text = OutKamutAshray
        lblOutSachAshray.Text = Format(OutSachAshray, "#,##0.00")
        lblOutKamutKeva.Text = OutKamutKeva
        lblOutSachKeva.Text = Format(OutSachKeva, "#,##0.00")
        lblOutKamutTcheshbon.Text = OutKamutTcheshbon
        lblOutSachTcheshbon.Text = Format(OutSachTcheshbon, "#,##0.00")

        lblOutKamutHbankait.Text = OutKamutHbankait
        lblOutSachHbankait.Text = Format(OutSachHbankait, "#,##0.00")

    End Sub

    Private Sub btnShow_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub
    Private Sub btnShow_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Validates the bank fields and then writes them back to the record's tblVcheshbon row. It
    ''' then refreshes ItratPtichaBank and reruns the summary so the net total reflects the new
    ''' balance.
    ''' </summary>
    Private Sub btnCheshbonBankDetailsUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheshbonBankDetailsUpdate.Click
        '--------------------------------------------------------------------------------------------------------
        '---Updating Cheshbon Bank details in database---
        '--------------------------------------------------------------------------------------------------------
        If String.IsNullOrEmpty(txtBankNum.Text) Or String.IsNullOrEmpty(txtSnifNum.Text) Or String.IsNullOrEmpty(txtCheshbonNum.Text) Then
            MsgBox("לא ניתן לבצע פעולה זו מאחר ואחד מפרטי הבנק ריק", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה בפרטי חשבון")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtItratPticha.Text) Then
            MsgBox("לא ניתן לבצע פעולה זו מאחר ולא צויין סכום יתרת פתיחה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "סכום שגוי")
            Exit Sub
        End If
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsBD.Clear()
        ' Unlike the load query, this SELECT includes VcheshbonId. OleDbCommandBuilder needs a key
        ' column in the select to generate the UPDATE that daBD.Update issues.
        sqlBD = "SELECT VcheshbonId,NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = " & NechesIdChoose
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.Fill(dsBD, "BankDetailsUpdate")
        Dim cb_bd As New OleDbCommandBuilder(daBD)
        ' Only the first row is edited, matching the one row that LoadCheshbonBankDetails
        ' displays.
        dsBD.Tables("BankDetailsUpdate").Rows(0)("ItratPticha") = txtItratPticha.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("PtichaDate") = txtPtichaDate.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("BankNum") = txtBankNum.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("SnifNum") = txtSnifNum.Text
        dsBD.Tables("BankDetailsUpdate").Rows(0)("CheshbonNum") = txtCheshbonNum.Text
        daBD.Update(dsBD, "BankDetailsUpdate")
        con.Close()

        MsgBox("פרטי חשבון בנק הועד עודכנו בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטי חשבון")
        Peilut = Peilut & "עידכן יתרת פתיחה" & vbCrLf
        ItratPtichaBank = txtItratPticha.Text

        ' Rerunning the summary re-evaluates whether the possibly changed opening date falls in
        ' the range.
        btnShow_Click(sender, e)
    End Sub
    ''' <summary>
    ''' KeyDown always fires before KeyPress for the same key. KeyDown sets the shared
    ''' nonNumberEntered flag and KeyPress cancels the character when it is set; the same pair is
    ''' repeated for the branch and account number boxes.
    ''' </summary>
    Private Sub txtBankNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBankNum.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtBankNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBankNum.KeyDown
        nonNumberEntered = False
        ' Allowed are top-row digits, numpad digits and Backspace; any other key marks the input
        ' as non-numeric.
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'Suppress shift + numeric entries (since they are not filtered by the KeyPress event.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtBankNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBankNum.TextChanged

    End Sub
    Private Sub txtSnifNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSnifNum.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtSnifNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSnifNum.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'Suppress shift + numeric entries (since they are not filtered by the KeyPress event.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtSnifNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSnifNum.TextChanged

    End Sub
    Private Sub txtCheshbonNum_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCheshbonNum.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'Suppress shift + numeric entries (since they are not filtered by the KeyPress event.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub
    Private Sub txtCheshbonNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCheshbonNum.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtCheshbonNum_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCheshbonNum.TextChanged

    End Sub
    Private Sub txtItratPticha_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtItratPticha.KeyPress
        ' Only digit, period and minus characters are accepted; any other typed character is
        ' cancelled.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = "-")
    End Sub
    Private Sub txtItratPticha_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtItratPticha_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtItratPticha.TextChanged

    End Sub
End Class
