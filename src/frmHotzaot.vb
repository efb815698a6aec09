Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class frmHotzaot
    Private con As New OleDbConnection
    Private ds As New DataSet
    Private da As New OleDbDataAdapter
    Private sql As String
    Private MaxRows As Integer
    Private dsSH As New DataSet
    Private daSH As New OleDbDataAdapter
    Private sqlSH As String
    Private dsTU As New DataSet
    Private daTU As New OleDbDataAdapter
    Private sqlTU As String
    Private dsSV As New DataSet
    Private daSV As New OleDbDataAdapter
    Private sqlSV As String
    Private dsDE As New DataSet
    Private daDE As New OleDbDataAdapter
    Private sqlDE As String

    Dim HotzaaIdChoose As Long
    Dim SugHotzaaChoose As String
    Dim PerutChoose As String
    Dim SchumChoose As Double

    Private Sub frmHotzaot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        Hagdarot()

        Select Case HotzaotPeulaIndicator
            Case 1
                'new hotzaa
                lblPeula.Text = "מלא את פרטי ההוצאה החדשה ולחץ שמור"
                tlpHotzaaNew.Visible = True
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(1, 175)
                    .Height = Me.Height - 275
                End With
                If Matzav = 1 Or Matzav = 2 Then
                    btnSave.Visible = False
                Else
                    btnSave.Visible = True
                End If
                LoadSugHotzaa()
                btnShow_Click(sender, e)

            Case 2
                'update hotzaa
                lblPeula.Text = "בחר מהטבלה את ההוצאה הנדרשת לעדכון"
                tlpHotzaaNew.Visible = True
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(1, 175)
                    .Height = Me.Height - 275
                End With
                LoadSugHotzaa()
                btnShow_Click(sender, e)

            Case 3
                'delete hotzaa
                lblPeula.Text = "בחר מהטבלה את ההוצאה למחיקה"
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                txtSearch.Visible = True
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            Case 4
                'Hotzaot list
                lblPeula.Text = "רשימת הוצאות"
                With tlpHotzaot
                    .Visible = True
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                btnPrintHotzaotList.Visible = True
                txtSearch.Visible = True
                lblSearch.Visible = True
                btnShow_Click(sender, e)
        End Select

    End Sub

    Private Sub Hagdarot()
        tlpHotzaaNew.Visible = False
        tlpHotzaot.Visible = False
        btnPrintHotzaotList.Visible = False
        btnUpdate.Visible = False
        btnDelete.Visible = False
        btnSave.Visible = False
        lblSearch.Visible = False
        txtSearch.Visible = False
        txtSearch.Text = ""

        txtFrom.Value = DateSerial(Today.Year, 1, 1)
        txtTo.Value = DateSerial(Today.Year, 12, 31)
        NakeSadotNewHotzaa()
    End Sub

    Private Sub NakeSadotNewHotzaa()
        txtHdate.Value = Today.Date : txtPdate.Value = Today.Date
        cmbSugHotzaa.Text = "שונות" : cmbOfenTashlum.Text = "מזומן"
        txtSapak.Text = "" : txtPerut.Text = "" : txtKabala.Text = "" : txtSchum.Text = ""
        txtCheckNum.Text = "" : txtBankNum.Text = "" : txtSnifNum.Text = "" : txtCheshbonNum.Text = ""
    End Sub

    Private Sub LoadSugHotzaa()
        cmbSugHotzaa.Items.Clear()
        dsSH.Clear()
        sqlSH = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE NechesId = ? ORDER BY SugHotzaa"
        daSH = New OleDbDataAdapter(sqlSH, con)
        daSH.SelectCommand.Parameters.AddWithValue("?", NechesIdChoose)
        daSH.Fill(dsSH, "SugHotzaaList")
        For Each rowSH As DataRow In dsSH.Tables("SugHotzaaList").Rows
            cmbSugHotzaa.Items.Add(rowSH("SugHotzaa"))
        Next
        cmbSugHotzaa.Text = "שונות"
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        For i = 1 To Len(txtSearch.Text)
            If Mid(txtSearch.Text, i, 1) = Chr(34) Or Mid(txtSearch.Text, i, 1) = Chr(39) Then
                MsgBox("שים לב !" & vbNewLine &
                "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת טקסט")
                txtSearch.Focus()
                Exit Sub
            End If
        Next
        LoadHotzaotList()
        If HotzaotPeulaIndicator = 4 Then
            lblPeula.Text = "רשימת הוצאות מתאריך: " & txtFrom.Value.ToString("dd/MM/yyyy") & " עד " & txtTo.Value.ToString("dd/MM/yyyy") & " ממויין לפי תאריכי פרעון"
            Peilut = Peilut & "הציג דוח הוצאות" & vbNewLine
        End If
    End Sub

    Private Sub LoadHotzaotList()
        ds.Clear()
        sql = "SELECT HotzaaId,NechesId,Hdate,Pdate,SugHotzaa,Perut,OfenTashlum,CheckNum,Sapak,Kabala,Schum FROM tblHotzaot " &
              "WHERE (NechesId = ?) AND (Pdate >= ?) AND (Pdate < ?)"
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            sql &= " AND ((SugHotzaa LIKE ?) OR (Perut LIKE ?) OR (OfenTashlum LIKE ?) OR (CheckNum LIKE ?) OR (Sapak LIKE ?) OR (Kabala LIKE ?) OR (Schum LIKE ?))"
        End If
        sql &= " ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("?", NechesIdChoose)
        da.SelectCommand.Parameters.AddWithValue("?", txtFrom.Value.Date)
        ' The whole last day, as the income/expense report counts it.
        da.SelectCommand.Parameters.AddWithValue("?", txtTo.Value.Date.AddDays(1))
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            For i As Integer = 1 To 7
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            Next
        End If
        da.Fill(ds, "HotzaotList")
        MaxRows = ds.Tables("HotzaotList").Rows.Count
        lblCount.Text = MaxRows
        lblSachSchum.Text = Format(Val(ds.Tables("HotzaotList").Compute("SUM(Schum)", "").ToString), "#,##0.00")
        If HotzaotPeulaIndicator = 2 Then btnUpdate.Visible = MaxRows > 0
        If HotzaotPeulaIndicator = 3 Then btnDelete.Visible = MaxRows > 0

        With dtgHotzaot
            .DataSource = ds.Tables("HotzaotList")
            .Columns(0).HeaderText = "קוד הוצאה"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "ת.הוצאה"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(3).HeaderText = "ת.פרעון"
            .Columns(3).Width = 70
            .Columns(3).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(4).HeaderText = "סוג הוצאה"
            .Columns(4).Width = 80
            .Columns(5).HeaderText = "פירוט"
            .Columns(5).Width = .Width - 650
            .Columns(6).HeaderText = "א.תשלום"
            .Columns(6).Width = 70
            .Columns(7).HeaderText = "מס.צק"
            .Columns(7).Width = 60
            .Columns(8).HeaderText = "ספק"
            .Columns(8).Width = 90
            .Columns(9).HeaderText = "קבלה"
            .Columns(9).Width = 60
            .Columns(10).HeaderText = "סכום"
            .Columns(10).Width = 60
            .Columns(10).DefaultCellStyle.Format = "##,0.00"
            .Columns(10).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .ReadOnly = True
        End With
    End Sub

    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        btnShow_Click(sender, e)
    End Sub

    Private Sub dtgHotzaot_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgHotzaot.CellEnter
        Dim iRow As Integer = e.RowIndex

        HotzaaIdChoose = CLng(dtgHotzaot(0, iRow).Value.ToString)
        SugHotzaaChoose = dtgHotzaot(4, iRow).Value.ToString
        PerutChoose = dtgHotzaot(5, iRow).Value.ToString
        SchumChoose = Val(dtgHotzaot(10, iRow).Value.ToString)

        If HotzaotPeulaIndicator = 2 Then
            HatzegPirteyHotzaaForIdkun()
        End If
    End Sub

    Private Sub HatzegPirteyHotzaaForIdkun()
        dsTU.Clear()
        sqlTU = "SELECT HotzaaId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum FROM tblHotzaot WHERE HotzaaId = ?"
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.SelectCommand.Parameters.AddWithValue("?", HotzaaIdChoose)
        daTU.Fill(dsTU, "PirteyHotzaaForIdkun")

        With dsTU.Tables("PirteyHotzaaForIdkun").Rows(0)
            If Not IsDBNull(.Item("Hdate")) Then txtHdate.Value = .Item("Hdate")
            If Not IsDBNull(.Item("Pdate")) Then txtPdate.Value = .Item("Pdate")
            cmbSugHotzaa.Text = .Item("SugHotzaa").ToString
            cmbOfenTashlum.Text = .Item("OfenTashlum").ToString
            txtPerut.Text = .Item("Perut").ToString
            txtCheckNum.Text = .Item("CheckNum").ToString
            txtBankNum.Text = .Item("BankNum").ToString
            txtSnifNum.Text = .Item("SnifNum").ToString
            txtCheshbonNum.Text = .Item("CheshbonNum").ToString
            txtSapak.Text = .Item("Sapak").ToString
            txtKabala.Text = .Item("Kabala").ToString
            txtSchum.Text = .Item("Schum").ToString
        End With
    End Sub

    ''' <summary>
    ''' Fills the defaults of an expense about to be stored and checks its amount; False when the
    ''' amount is missing, zero or not a number.
    ''' </summary>
    Private Function BdokSadotHotzaa() As Boolean
        If String.IsNullOrEmpty(txtPerut.Text) Then txtPerut.Text = "ללא פרוט"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheckNum.Text) Then txtCheckNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtBankNum.Text) Then txtBankNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtSnifNum.Text) Then txtSnifNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheshbonNum.Text) Then txtCheshbonNum.Text = "0"

        If Not IsNumeric(txtSchum.Text) OrElse CDbl(txtSchum.Text) = 0 Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            txtSchum.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If Not BdokSadotHotzaa() Then Exit Sub

        dsSV.Clear()
        sqlSV = "SELECT * FROM tblHotzaot"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "HotzaaChadasha")
        Dim cmdSV As OleDbCommandBuilder = New OleDbCommandBuilder(daSV)
        Dim nRowSV As DataRow = dsSV.Tables("HotzaaChadasha").NewRow
        nRowSV("NechesId") = NechesIdChoose
        nRowSV("Hdate") = txtHdate.Value.Date
        nRowSV("SugHotzaa") = cmbSugHotzaa.Text
        nRowSV("Perut") = txtPerut.Text
        nRowSV("OfenTashlum") = cmbOfenTashlum.Text
        nRowSV("CheckNum") = txtCheckNum.Text
        nRowSV("BankNum") = txtBankNum.Text
        nRowSV("SnifNum") = txtSnifNum.Text
        nRowSV("CheshbonNum") = txtCheshbonNum.Text
        nRowSV("Pdate") = txtPdate.Value.Date
        nRowSV("Sapak") = txtSapak.Text
        nRowSV("Kabala") = txtKabala.Text
        nRowSV("Schum") = CDbl(txtSchum.Text)
        dsSV.Tables("HotzaaChadasha").Rows.Add(nRowSV)
        daSV.Update(dsSV, "HotzaaChadasha")
        MsgBox("הוספת ההוצאה החדשה בוצעה בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "הוצאה חדשה")
        btnShow_Click(sender, e)
        NakeSadotNewHotzaa()
        txtSchum.Focus()
        Peilut += "שמר הוצאה חדשה" & vbCrLf
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If Not BdokSadotHotzaa() Then Exit Sub

        dsTU.Clear()
        sqlTU = "SELECT HotzaaId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum FROM tblHotzaot WHERE HotzaaId = ?"
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.SelectCommand.Parameters.AddWithValue("?", HotzaaIdChoose)
        daTU.Fill(dsTU, "IdkunHotzaaKayemet")
        Dim cmdTU As OleDbCommandBuilder = New OleDbCommandBuilder(daTU)
        With dsTU.Tables("IdkunHotzaaKayemet").Rows(0)
            .Item("Hdate") = txtHdate.Value.Date
            .Item("SugHotzaa") = cmbSugHotzaa.Text
            .Item("Perut") = txtPerut.Text
            .Item("OfenTashlum") = cmbOfenTashlum.Text
            .Item("CheckNum") = txtCheckNum.Text
            .Item("BankNum") = txtBankNum.Text
            .Item("SnifNum") = txtSnifNum.Text
            .Item("CheshbonNum") = txtCheshbonNum.Text
            .Item("Pdate") = txtPdate.Value.Date
            .Item("Sapak") = txtSapak.Text
            .Item("Kabala") = txtKabala.Text
            .Item("Schum") = CDbl(txtSchum.Text)
        End With
        daTU.Update(dsTU, "IdkunHotzaaKayemet")
        MsgBox("פרטי ההוצאה עודכנו בהצלחה", vbInformation, "עדכון פרטי הוצאה קיימת")
        btnShow_Click(sender, e)
        Peilut += "עדכן הוצאה קיימת" & vbCrLf
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim ans As Long
        Dim DeleteStr As String = ""
        DeleteStr &= "אזהרה" & vbCrLf
        DeleteStr &= vbCrLf
        DeleteStr &= "פעולה זו תבצע מחיקה של" & vbCrLf
        DeleteStr &= "הוצאה מסוג: " & SugHotzaaChoose & vbCrLf
        DeleteStr &= "עבור: " & PerutChoose & vbCrLf
        DeleteStr &= "בסכום של: " & Format(SchumChoose, "#,##0.00") & vbCrLf
        DeleteStr &= vbCrLf
        DeleteStr &= "האם לבצע פעולה זו" & vbCrLf
        ans = MsgBox(DeleteStr, vbYesNo + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "מחיקה")
        If ans = vbYes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblHotzaot WHERE HotzaaId = ?"
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.SelectCommand.Parameters.AddWithValue("?", HotzaaIdChoose)
            daDE.Fill(dsDE, "MechakHotzaa")
            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")
            Peilut += "מחק הוצאה קיימת" & vbCrLf
        Else
            MsgBox("פעולת מחיקת ההוצאה בוטלה", vbExclamation, "ביטול מחיקה")
        End If
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnPrintHotzaotList_Click(sender As Object, e As EventArgs) Handles btnPrintHotzaotList.Click
        HadpesHotzaotList()
        Peilut = Peilut & "הדפיס דוח רשימת הוצאות" & vbNewLine
    End Sub

    Private Sub HadpesHotzaotList()
        Me.Cursor = Cursors.WaitCursor
        Dim dtRows As New DataTable
        With dtRows
            .Columns.Add("Hdate")
            .Columns.Add("Pdate")
            .Columns.Add("SugHotzaa")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("Sapak")
            .Columns.Add("Kabala")
            .Columns.Add("Schum")
        End With
        For Each row As DataGridViewRow In dtgHotzaot.Rows
            dtRows.Rows.Add(Format(row.Cells("Hdate").Value, "dd/MM/yyyy"),
                            Format(row.Cells("Pdate").Value, "dd/MM/yyyy"),
                            row.Cells("SugHotzaa").Value.ToString,
                            row.Cells("Perut").Value.ToString,
                            row.Cells("OfenTashlum").Value.ToString,
                            row.Cells("CheckNum").Value.ToString,
                            row.Cells("Sapak").Value.ToString,
                            row.Cells("Kabala").Value.ToString,
                            Format(Val(row.Cells("Schum").Value.ToString), "#,##0.00"))
        Next
        frmReview.rpvHotzaot.LocalReport.DataSources(0).Value = dtRows
        Dim rp(6) As ReportParameter
        rp(0) = New ReportParameter("Title", lblPeula.Text, True) 'כותרת הדוח
        rp(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True) 'כתובת
        rp(2) = New ReportParameter("City", frmMain.lblCity.Text, True) 'עיר
        rp(3) = New ReportParameter("SachSchum", lblSachSchum.Text, True) 'סך הוצאות
        rp(4) = New ReportParameter("SachPeulot", lblCount.Text, True) 'מספר שורות
        rp(5) = New ReportParameter("PrintDate", Date.Today.Date.ToString("dd/MM/yyyy"), True) 'מודפסת בתאריך
        rp(6) = New ReportParameter("Logo", LogoImage, True) 'לוגו
        frmReview.rpvHotzaot.LocalReport.EnableExternalImages = True
        frmReview.rpvHotzaot.LocalReport.SetParameters(rp)
        ReviewIndicator = 4
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        NavigateWebURL(VideoNativ, "default")
        Peilut += "הציג וידאו על הוצאות" & vbCrLf
    End Sub

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    Private Sub Kaftor_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave, btnVideo.MouseLeave, btnShow.MouseLeave,
            btnSave.MouseLeave, btnUpdate.MouseLeave, btnDelete.MouseLeave, btnPrintHotzaotList.MouseLeave
        Dim Kaftor As Button = sender
        Kaftor.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        Kaftor.Cursor = Cursors.Default
    End Sub

    Private Sub Kaftor_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove, btnVideo.MouseMove, btnShow.MouseMove,
            btnSave.MouseMove, btnUpdate.MouseMove, btnDelete.MouseMove, btnPrintHotzaotList.MouseMove
        Dim Kaftor As Button = sender
        Kaftor.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        Kaftor.Cursor = Cursors.Hand
    End Sub

End Class
