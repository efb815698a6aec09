Imports System.Data.OleDb

Public Class frmBank
    Private con As New OleDbConnection
    Private dsBD As New DataSet
    Private daBD As New OleDbDataAdapter
    Private sqlBD As String
    Private dsTK As New DataSet
    Private daTK As New OleDbDataAdapter
    Private sqlTK As String
    Private dsHO As New DataSet
    Private daHO As New OleDbDataAdapter
    Private sqlHO As String
    Private dtBK As DataTable

    Private ItratPtichaBank, ItraPtichaTkufa, SachSchumIn, SachSchumOut, ItraSofit As Double
    Private PtichaDateBank As Date

    Private Sub frmBank_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        Hagdarot()
        LoadCheshbonBankDetails()
        btnShow_Click(sender, e)
    End Sub
    Private Sub Hagdarot()
        '--------------------------------------------------
        '---Setting DateTimePicker's Date Format---
        '--------------------------------------------------
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"
        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"
        '--------------------------------------------------
        '---Setting DateTimePicker's default Date value---
        '--------------------------------------------------
        txtFrom.Value = New Date(Today.Year, 1, 1)
        txtTo.Value = New Date(Today.Year, 12, 31)
        '---------------------------------------------------------------
        lblBankNum.Text = ""
        lblSnifNum.Text = ""
        lblCheshbonNum.Text = ""
        lblPtichaDate.Text = ""
        ItratPtichaBank = 0
    End Sub
    Private Sub LoadCheshbonBankDetails()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsBD.Clear()
        sqlBD = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = ?"
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daBD.Fill(dsBD, "BankDetails")
        If dsBD.Tables("BankDetails").Rows.Count > 0 Then
            With dsBD.Tables("BankDetails").Rows(0)
                lblBankNum.Text = .Item("BankNum").ToString
                lblSnifNum.Text = .Item("SnifNum").ToString
                lblCheshbonNum.Text = .Item("CheshbonNum").ToString
                lblPtichaDate.Text = Format(.Item("PtichaDate"), "dd/MM/yyyy")
                ItratPtichaBank = Val(.Item("ItratPticha").ToString)
                PtichaDateBank = CDate(.Item("PtichaDate")).Date
            End With
        End If
        con.Close()
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        LoadTnuotBank()
        HatzegItra()
        Peilut = Peilut & "הציג דוח התאמת בנק" & vbCrLf
    End Sub
    Private Sub LoadTnuotBank()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' Cash never passes through the account, so every other payment method is listed. The
        ' tenant is joined with LEFT JOIN, so receipts of a deleted tenant still count. The period
        ' ends before the day after txtTo, so the whole last day is in.
        dsTK.Clear()
        sqlTK = "SELECT tblTakbulim.Pdate,tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.Schum FROM tblTakbulim LEFT JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = ?) AND (tblTakbulim.Pdate >= ?) AND (tblTakbulim.Pdate < ?) AND (tblTakbulim.OfenTashlum <> ?)"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daTK.SelectCommand.Parameters.AddWithValue("?", txtFrom.Value.Date)
        daTK.SelectCommand.Parameters.AddWithValue("?", txtTo.Value.Date.AddDays(1))
        daTK.SelectCommand.Parameters.AddWithValue("?", "מזומן")
        daTK.Fill(dsTK, "TakbulimBank")
        '---
        dsHO.Clear()
        sqlHO = "SELECT Pdate,Sapak,SugHotzaa,Perut,OfenTashlum,CheckNum,Schum FROM tblHotzaot WHERE (NechesId = ?) AND (Pdate >= ?) AND (Pdate < ?) AND (OfenTashlum <> ?)"
        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daHO.SelectCommand.Parameters.AddWithValue("?", txtFrom.Value.Date)
        daHO.SelectCommand.Parameters.AddWithValue("?", txtTo.Value.Date.AddDays(1))
        daHO.SelectCommand.Parameters.AddWithValue("?", "מזומן")
        daHO.Fill(dsHO, "HotzaotBank")
        ' The period opens with the account's opening balance and its movements from the opening
        ' date to the day before txtFrom; a period that ends before the account opened, with 0.
        ItraPtichaTkufa = 0
        If txtTo.Value.Date >= PtichaDateBank Then ItraPtichaTkufa = ItratPtichaBank + SchumLifneyTkufa("tblTakbulim") - SchumLifneyTkufa("tblHotzaot")
        con.Close()
        '------------------------------------------------------
        '---One list of receipts (in) and expenses (out) by Pdate---
        '------------------------------------------------------
        dtBK = New DataTable
        With dtBK
            .Columns.Add("Pdate", GetType(Date))
            .Columns.Add("Shem")
            .Columns.Add("Sug")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("SchumIn", GetType(Double))
            .Columns.Add("SchumOut", GetType(Double))
        End With
        For Each drTK As DataRow In dsTK.Tables("TakbulimBank").Rows
            dtBK.Rows.Add(drTK("Pdate"), drTK("Lname"), drTK("SugTakbul"), drTK("Perut"), drTK("OfenTashlum"), drTK("CheckNum"), drTK("Schum"), DBNull.Value)
        Next
        For Each drHO As DataRow In dsHO.Tables("HotzaotBank").Rows
            dtBK.Rows.Add(drHO("Pdate"), drHO("Sapak"), drHO("SugHotzaa"), drHO("Perut"), drHO("OfenTashlum"), drHO("CheckNum"), DBNull.Value, drHO("Schum"))
        Next
        dtBK.DefaultView.Sort = "Pdate"
        '------------------------------------------------------
        ' SUM over no rows is DBNull, and Val("") is 0.
        SachSchumIn = Val(dtBK.Compute("SUM(SchumIn)", "").ToString)
        SachSchumOut = Val(dtBK.Compute("SUM(SchumOut)", "").ToString)
        lblSachSchumIn.Text = Format(SachSchumIn, "#,##0.00")
        lblSachSchumOut.Text = Format(SachSchumOut, "#,##0.00")

        With dtgBank
            .DataSource = dtBK
            .Columns(0).HeaderText = "ת.פרעון"
            .Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(1).HeaderText = "שם"
            .Columns(2).HeaderText = "סוג"
            .Columns(3).HeaderText = "פירוט"
            .Columns(4).HeaderText = "א.תשלום"
            .Columns(5).HeaderText = "מס.צק"
            .Columns(6).HeaderText = "זכות"
            .Columns(6).DefaultCellStyle.Format = "##,0.00"
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(7).HeaderText = "חובה"
            .Columns(7).DefaultCellStyle.Format = "##,0.00"
            .Columns(7).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
    End Sub
    Private Function SchumLifneyTkufa(ByVal Tavla As String) As Double
        Dim dsLT As New DataSet
        Dim daLT As New OleDbDataAdapter("SELECT SUM(Schum) AS SachSchum FROM " & Tavla & " WHERE (NechesId = ?) AND (Pdate >= ?) AND (Pdate < ?) AND (OfenTashlum <> ?)", con)
        daLT.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daLT.SelectCommand.Parameters.AddWithValue("?", PtichaDateBank)
        daLT.SelectCommand.Parameters.AddWithValue("?", txtFrom.Value.Date)
        daLT.SelectCommand.Parameters.AddWithValue("?", "מזומן")
        daLT.Fill(dsLT, "LifneyTkufa")
        Return Val(dsLT.Tables("LifneyTkufa").Rows(0)("SachSchum").ToString)
    End Function
    Private Sub HatzegItra()
        lblItratPticha.Text = Format(ItraPtichaTkufa, "#,##0.00")
        ItraSofit = ItraPtichaTkufa + SachSchumIn - SachSchumOut
        lblItraSofit.Text = Format(ItraSofit, "#,##0.00")
        If ItraSofit >= 0 Then
            lblItraSofit.ForeColor = Color.Blue
        Else
            lblItraSofit.ForeColor = Color.Red
        End If
    End Sub
    Private Sub btnShow_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub
    Private Sub btnShow_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        '--------------------------------------------------
        '---Creating a new empty table For the report---
        '--------------------------------------------------
        Dim dt As New DataTable
        Dim SchumIn, SchumOut As String
        With dt
            .Columns.Add("Pdate")
            .Columns.Add("Shem")
            .Columns.Add("Sug")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("SchumIn")
            .Columns.Add("SchumOut")
        End With
        ' The grid rows come in Pdate order; the side a row does not use prints blank.
        For Each row As DataGridViewRow In dtgBank.Rows
            SchumIn = ""
            If Not IsDBNull(row.Cells("SchumIn").Value) Then SchumIn = Format(row.Cells("SchumIn").Value, "#,##0.00")
            SchumOut = ""
            If Not IsDBNull(row.Cells("SchumOut").Value) Then SchumOut = Format(row.Cells("SchumOut").Value, "#,##0.00")
            dt.Rows.Add(Format(row.Cells("Pdate").Value, "dd/MM/yyyy"), row.Cells("Shem").Value, row.Cells("Sug").Value, row.Cells("Perut").Value, _
                        row.Cells("OfenTashlum").Value, row.Cells("CheckNum").Value, SchumIn, SchumOut)
        Next
        frmReview.rpvBank.LocalReport.DataSources(0).Value = dt

        Dim rp(13) As Microsoft.Reporting.WinForms.ReportParameter
        rp(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", lblPeula.Text, True)
        rp(1) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True)
        rp(2) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True)
        rp(3) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        rp(4) = New Microsoft.Reporting.WinForms.ReportParameter("FromDate", txtFrom.Value.ToString("dd/MM/yyyy"), True)
        rp(5) = New Microsoft.Reporting.WinForms.ReportParameter("ToDate", txtTo.Value.ToString("dd/MM/yyyy"), True)
        rp(6) = New Microsoft.Reporting.WinForms.ReportParameter("BankNum", lblBankNum.Text, True)
        rp(7) = New Microsoft.Reporting.WinForms.ReportParameter("SnifNum", lblSnifNum.Text, True)
        rp(8) = New Microsoft.Reporting.WinForms.ReportParameter("CheshbonNum", lblCheshbonNum.Text, True)
        rp(9) = New Microsoft.Reporting.WinForms.ReportParameter("ItratPticha", lblItratPticha.Text, True)
        rp(10) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchumIn", lblSachSchumIn.Text, True)
        rp(11) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchumOut", lblSachSchumOut.Text, True)
        rp(12) = New Microsoft.Reporting.WinForms.ReportParameter("ItraSofit", lblItraSofit.Text, True)
        rp(13) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvBank.LocalReport.EnableExternalImages = True
        frmReview.rpvBank.LocalReport.SetParameters(rp)
        ReviewIndicator = 7
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
        Peilut = Peilut & "הדפיס דוח התאמת בנק" & vbCrLf
    End Sub
    Private Sub btnPrint_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub
    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub

    Private Sub btnBitul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub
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
        Peilut = Peilut & "הציג וידאו על התאמת בנק" & vbCrLf
    End Sub
    Private Sub btnVideo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub
    Private Sub btnVideo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub
End Class
