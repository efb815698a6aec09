Imports System.Data.OleDb

Public Class frmHafkadot
    Private con As New OleDbConnection
    Private ds As New DataSet
    Private da As New OleDbDataAdapter
    Private sql As String
    Private dsBD As New DataSet
    Private daBD As New OleDbDataAdapter
    Private sqlBD As String

    Private SachMezuman, SachChecks, SachSchum As Double
    Private KamutChecks As Integer

    Private Sub frmHafkadot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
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
    End Sub
    Private Sub LoadCheshbonBankDetails()
        ' The committee's account, which the deposit goes into.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        dsBD.Clear()
        sqlBD = "SELECT NechesId,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon WHERE NechesId = ?"
        daBD = New OleDbDataAdapter(sqlBD, con)
        daBD.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daBD.Fill(dsBD, "BankDetails")
        If dsBD.Tables("BankDetails").Rows.Count > 0 Then
            With dsBD.Tables("BankDetails").Rows(0)
                lblBankNum.Text = .Item("BankNum").ToString
                lblSnifNum.Text = .Item("SnifNum").ToString
                lblCheshbonNum.Text = .Item("CheshbonNum").ToString
            End With
        End If
        con.Close()
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        LoadHafkadot()
        SikumHafkadot()
        Peilut = Peilut & "הציג דוח הפקדות" & vbCrLf
    End Sub
    Private Sub LoadHafkadot()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' Only cash and cheques are taken to the bank; the other methods reach the account by
        ' themselves. The period ends before the day after txtTo, so the whole last day is in.
        ds.Clear()
        sql = "SELECT tblTakbulim.Pdate,tblDayarim.DiraNum,tblDayarim.Lname,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.BankNum,tblTakbulim.SnifNum,tblTakbulim.CheshbonNum,tblTakbulim.Schum FROM tblTakbulim LEFT JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = ?) AND (tblTakbulim.Pdate >= ?) AND (tblTakbulim.Pdate < ?) AND ((tblTakbulim.OfenTashlum = ?) OR (tblTakbulim.OfenTashlum = ?)) ORDER BY tblTakbulim.OfenTashlum,tblTakbulim.Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        da.SelectCommand.Parameters.AddWithValue("?", txtFrom.Value.Date)
        da.SelectCommand.Parameters.AddWithValue("?", txtTo.Value.Date.AddDays(1))
        da.SelectCommand.Parameters.AddWithValue("?", "מזומן")
        da.SelectCommand.Parameters.AddWithValue("?", "המחאה")
        da.Fill(ds, "Hafkadot")
        con.Close()

        With dtgHafkadot
            .DataSource = ds.Tables("Hafkadot")
            .Columns(0).HeaderText = "ת.פרעון"
            .Columns(0).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(1).HeaderText = "דירה"
            .Columns(2).HeaderText = "שם משפחה"
            .Columns(3).HeaderText = "א.תשלום"
            .Columns(4).HeaderText = "מס.צק"
            .Columns(5).HeaderText = "בנק"
            .Columns(6).HeaderText = "סניף"
            .Columns(7).HeaderText = "חשבון"
            .Columns(8).HeaderText = "סכום"
            .Columns(8).DefaultCellStyle.Format = "##,0.00"
            .Columns(8).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        End With
    End Sub
    Private Sub SikumHafkadot()
        SachMezuman = 0 : SachChecks = 0 : KamutChecks = 0
        For Each drHF As DataRow In ds.Tables("Hafkadot").Rows
            If drHF("OfenTashlum") = "מזומן" Then
                SachMezuman = SachMezuman + drHF("Schum")
            End If
            If drHF("OfenTashlum") = "המחאה" Then
                KamutChecks = KamutChecks + 1
                SachChecks = SachChecks + drHF("Schum")
            End If
        Next
        SachSchum = SachMezuman + SachChecks

        lblSachMezuman.Text = Format(SachMezuman, "#,##0.00")
        lblKamutChecks.Text = KamutChecks
        lblSachChecks.Text = Format(SachChecks, "#,##0.00")
        lblSachSchum.Text = Format(SachSchum, "#,##0.00")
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
        With dt
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("Shem")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("BankNum")
            .Columns.Add("SnifNum")
            .Columns.Add("CheshbonNum")
            .Columns.Add("SchumIn")
        End With
        For Each row As DataGridViewRow In dtgHafkadot.Rows
            dt.Rows.Add(Format(row.Cells("Pdate").Value, "dd/MM/yyyy"), row.Cells("DiraNum").Value, row.Cells("Lname").Value, row.Cells("OfenTashlum").Value, _
                        row.Cells("CheckNum").Value, row.Cells("BankNum").Value, row.Cells("SnifNum").Value, row.Cells("CheshbonNum").Value, _
                        Format(row.Cells("Schum").Value, "#,##0.00"))
        Next
        frmReview.rpvHafkadot.LocalReport.DataSources(0).Value = dt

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
        rp(9) = New Microsoft.Reporting.WinForms.ReportParameter("SachMezuman", lblSachMezuman.Text, True)
        rp(10) = New Microsoft.Reporting.WinForms.ReportParameter("KamutChecks", lblKamutChecks.Text, True)
        rp(11) = New Microsoft.Reporting.WinForms.ReportParameter("SachChecks", lblSachChecks.Text, True)
        rp(12) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchum", lblSachSchum.Text, True)
        rp(13) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvHafkadot.LocalReport.EnableExternalImages = True
        frmReview.rpvHafkadot.LocalReport.SetParameters(rp)
        ReviewIndicator = 8
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
        Peilut = Peilut & "הדפיס דוח הפקדות" & vbCrLf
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
        Peilut = Peilut & "הציג וידאו על הפקדות" & vbCrLf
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
