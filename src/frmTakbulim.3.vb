' Loads the receipts of one chosen property and tenant for a payment-date range from the OleDb
' database into a shared DataSet and the dtgTakbulim grid, and prints the grid through a local
' report on frmReview. btnShow_Click first rejects search text that contains quote characters,
' then picks a loader from TakbulimPeulaIndicator. Each loader reuses the shared con, ds, da, sql
' and MaxRows, refills the grid and writes the row count to lblCount and the amount total to
' lblSachSchum. The two print routines copy the current grid rows into a fresh DataTable and pass
' those two labels to the report as its totals, so a load must run before a print. Each print
' routine then sets the report parameters and shows frmReview modally.
Imports System.Data.OleDb
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the per-tenant report from whatever the grid holds now, plus tenant details, totals,
    ''' the date range, month choices and the logo, then shows it. It reads grid cells by column
    ''' name, and the grid loaded by LoadTakbulimListKartisDayar has every column it needs.
    ''' </summary>
    Private Sub HadpesKartisDayar()
        Me.Cursor = Cursors.WaitCursor

        ' Columns.Add with only a name makes String columns, so every value, the amount included,
        ' reaches the report as text. The report receives the table through its first data source.
        Dim dtRows As New DataTable
        With dtRows
            .Columns.Add("Tdate")
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("VaadMember")
            .Columns.Add("SugTakbul")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("CheckNum")
            .Columns.Add("KabalaNum")
            .Columns.Add("Schum")
        End With
        Dim row As DataGridViewRow
        For Each row In dtgTakbulim.Rows
            ' A DBNull cell is copied as an empty string, and an empty amount counts as 0.
            Dim Tdate As String = Convert.ToString(row.Cells("Tdate").Value)
            Dim Pdate As String = Convert.ToString(row.Cells("Pdate").Value)
            Dim DiraNum As String = Convert.ToString(row.Cells("DiraNum").Value)
            Dim VaadMember As String = Convert.ToString(row.Cells("VaadMember").Value)
            Dim SugTakbul As String = Convert.ToString(row.Cells("SugTakbul").Value)
            Dim Perut As String = Convert.ToString(row.Cells("Perut").Value)
            Dim OfenTashlum As String = Convert.ToString(row.Cells("OfenTashlum").Value)
            ' The cell of the CheckNum column is held in MoneyComment and lands in the CheckNum
            ' column, because Rows.Add fills the columns by position.
            Dim MoneyComment As String = Convert.ToString(row.Cells("CheckNum").Value)
            Dim KabalaNum As String = Convert.ToString(row.Cells("KabalaNum").Value)
            ' For example, a DBNull amount gives 0 and prints as "0.00", and 1500 prints as
            ' "1,500.00".
            Dim Schum As Double = If(IsDBNull(row.Cells("Schum").Value), 0, CDbl(row.Cells("Schum").Value))
            ' The arguments must stay in the same order as the columns added above, since they are
            ' matched by position and not by name.
            dtRows.Rows.Add(Tdate, Pdate, DiraNum, VaadMember, SugTakbul, Perut, OfenTashlum, MoneyComment, KabalaNum, Format(Schum, "#,##0.00"))
        Next
        ' This replaces the value of the report's first data source. The report must already
        ' define that data source.
        frmReview.rpvKartisDayar.LocalReport.DataSources(0).Value = dtRows

        ' The array has 34 slots, indices 0 to 33. Every slot is filled below before SetParameters
        ' is called.
        Dim rp(33) As Microsoft.Reporting.WinForms.ReportParameter
        ' Report dates are shown as day/month/year. The SQL in the loaders uses month/day/year
        ' instead.
        rp(0) = New Microsoft.Reporting.WinForms.ReportParameter("FromDate", txtFrom.Value.ToString("dd/MM/yyyy"), True) 'מתאריך
        rp(1) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True) 'כתובת הנכס
        rp(2) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True) 'עיר
        rp(3) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchum", lblSachSchum.Text, True) 'סך הכל תקבולים
        rp(4) = New Microsoft.Reporting.WinForms.ReportParameter("SachPeulot", lblCount.Text, True) 'סך הכל תנועות
        Dim Pratim As String = ""
        ' The tenant line is built from the three labels. With no first names it is the last name
        ' alone. With the first name only it is "X A". With both names it is "X A וB", where the
        ' second name gets the Hebrew "and" prefix.
        If Len(lblDayar1K.Text) = 0 And Len(lblDayar2K.Text) = 0 Then Pratim = lblLnameK.Text
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) = 0 Then Pratim = lblLnameK.Text & " " & lblDayar1K.Text
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) > 0 Then Pratim = lblLnameK.Text & " " & lblDayar1K.Text & " ו" & lblDayar2K.Text
        rp(5) = New Microsoft.Reporting.WinForms.ReportParameter("Pratim", Pratim, True) 'פרטי דייר
        rp(6) = New Microsoft.Reporting.WinForms.ReportParameter("Tel", lblTelK.Text, True) 'טלפון
        rp(7) = New Microsoft.Reporting.WinForms.ReportParameter("Pel", lblPelK.Text, True) 'פלאפון
        rp(8) = New Microsoft.Reporting.WinForms.ReportParameter("Avoda", lblAvodaK.Text, True) 'עבודה
        rp(9) = New Microsoft.Reporting.WinForms.ReportParameter("Email", lblEmailK.Text, True) 'מייל
        rp(10) = New Microsoft.Reporting.WinForms.ReportParameter("Paeil", lblPaeilK.Text, True) 'פעיל
        rp(11) = New Microsoft.Reporting.WinForms.ReportParameter("Status", lblStatusk.Text, True) 'דייר/בעלים
        rp(12) = New Microsoft.Reporting.WinForms.ReportParameter("ToDate", txtTo.Value.ToString("dd/MM/yyyy"), True) 'עד תאריך
        rp(13) = New Microsoft.Reporting.WinForms.ReportParameter("Shana", cmbShana.Text, True) 'שנת סיכום
        rp(14) = New Microsoft.Reporting.WinForms.ReportParameter("TaktzivShnati", txtGviyaShnati.Text, True) 'תקציב שנתי
        rp(15) = New Microsoft.Reporting.WinForms.ReportParameter("DiraNum", lblDiraNumK.Text, True) 'מס.דירה
        rp(16) = New Microsoft.Reporting.WinForms.ReportParameter("ChyuvChodshi", lblChyuvChodshi.Text, True) 'חיוב חודשי
        rp(17) = New Microsoft.Reporting.WinForms.ReportParameter("ChyuvItra", lblChyuvItra.Text, True) 'חיוב יתרה
        ' This asks the user, while the report is being prepared, whether to show the debt
        ' balance. On No, the ChyuvItra value set just above is overwritten with an empty string.
        If MsgBox("האם להציג יתרת חוב בדוח זה", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight, "אפשרויות תצוגת דוח") = vbNo Then
            rp(17) = New Microsoft.Reporting.WinForms.ReportParameter("ChyuvItra", "", True) 'חיוב יתרה
        End If
        rp(18) = New Microsoft.Reporting.WinForms.ReportParameter("ChyuvShulam", lblChyuvShulam.Text, True) 'חיוב שולם
        rp(19) = New Microsoft.Reporting.WinForms.ReportParameter("ChyuvLoShulam", lblChyuvLoShulam.Text, True) 'חיוב לא שולם
        ' Each of the twelve month checkboxes maps to Month1 through Month12. A checked box sends
        ' its Hebrew month name and an unchecked box sends an empty string, so every month
        ' parameter always has a value.
        If chkJan.Checked = True Then
            rp(20) = New Microsoft.Reporting.WinForms.ReportParameter("Month1", "ינואר", True)
        Else
            rp(20) = New Microsoft.Reporting.WinForms.ReportParameter("Month1", "", True)
        End If
        If chkFeb.Checked = True Then
            rp(21) = New Microsoft.Reporting.WinForms.ReportParameter("Month2", "פברואר", True)
        Else
            rp(21) = New Microsoft.Reporting.WinForms.ReportParameter("Month2", "", True)
        End If
        If chkMar.Checked = True Then
            rp(22) = New Microsoft.Reporting.WinForms.ReportParameter("Month3", "מרץ", True)
        Else
            rp(22) = New Microsoft.Reporting.WinForms.ReportParameter("Month3", "", True)
        End If
        If chkApr.Checked = True Then
            rp(23) = New Microsoft.Reporting.WinForms.ReportParameter("Month4", "אפריל", True)
        Else
            rp(23) = New Microsoft.Reporting.WinForms.ReportParameter("Month4", "", True)
        End If
        If chkMay.Checked = True Then
            rp(24) = New Microsoft.Reporting.WinForms.ReportParameter("Month5", "מאי", True)
        Else
            rp(24) = New Microsoft.Reporting.WinForms.ReportParameter("Month5", "", True)
        End If
        If chkJun.Checked = True Then
            rp(25) = New Microsoft.Reporting.WinForms.ReportParameter("Month6", "יוני", True)
        Else
            rp(25) = New Microsoft.Reporting.WinForms.ReportParameter("Month6", "", True)
        End If
        If chkJul.Checked = True Then
            rp(26) = New Microsoft.Reporting.WinForms.ReportParameter("Month7", "יולי", True)
        Else
            rp(26) = New Microsoft.Reporting.WinForms.ReportParameter("Month7", "", True)
        End If
        If chkAug.Checked = True Then
            rp(27) = New Microsoft.Reporting.WinForms.ReportParameter("Month8", "אוגוסט", True)
        Else
            rp(27) = New Microsoft.Reporting.WinForms.ReportParameter("Month8", "", True)
        End If
        If chkSep.Checked = True Then
            rp(28) = New Microsoft.Reporting.WinForms.ReportParameter("Month9", "ספטמבר", True)
        Else
            rp(28) = New Microsoft.Reporting.WinForms.ReportParameter("Month9", "", True)
        End If
        If chkOct.Checked = True Then
            rp(29) = New Microsoft.Reporting.WinForms.ReportParameter("Month10", "אוקטובר", True)
        Else
            rp(29) = New Microsoft.Reporting.WinForms.ReportParameter("Month10", "", True)
        End If
        If chkNov.Checked = True Then
            rp(30) = New Microsoft.Reporting.WinForms.ReportParameter("Month11", "נובמבר", True)
        Else
            rp(30) = New Microsoft.Reporting.WinForms.ReportParameter("Month11", "", True)
        End If
        If chkDec.Checked = True Then
            rp(31) = New Microsoft.Reporting.WinForms.ReportParameter("Month12", "דצמבר", True)
        Else
            rp(31) = New Microsoft.Reporting.WinForms.ReportParameter("Month12", "", True)
        End If
        ' The print date is today's date, in the same day/month/year form as the range dates.
        rp(32) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Date.Today.Date.ToString("dd/MM/yyyy"), True) 'מודפסת בתאריך
        rp(33) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", LogoImage, True) 'לוגו
        ' External images are turned on before the parameters are set. Without this, the local
        ' report does not render image items that point outside the report definition.
        frmReview.rpvKartisDayar.LocalReport.EnableExternalImages = True
        frmReview.rpvKartisDayar.LocalReport.SetParameters(rp)

        ' ReviewIndicator is set before the dialog opens, so its value is in place while frmReview
        ' is shown.
        ReviewIndicator = 10
        frmReview.ShowDialog()
        ' The dialog is disposed once it closes. Through the Visual Basic default form instance,
        ' the next reference to frmReview then creates a new form.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Prints the grid as a general receipts list with a title, the address, the totals, the print
    ''' date and the logo. It reads an Lname column, so the grid must be bound to a table that has
    ''' one. The per-tenant loaders in this file do not select it.
    ''' </summary>
    Private Sub HadpesTakbulimList()
        Me.Cursor = Cursors.WaitCursor
        Dim dtRows As New DataTable
        With dtRows
            .Columns.Add("Tdate")
            .Columns.Add("Pdate")
            .Columns.Add("DiraNum")
            .Columns.Add("Lname")
            .Columns.Add("SugTakbul")
            .Columns.Add("Perut")
            .Columns.Add("OfenTashlum")
            .Columns.Add("VaadMember")
            .Columns.Add("KabalaNum")
            .Columns.Add("Schum")
        End With
        Dim row As DataGridViewRow
        ' CStr and CDbl are used here without a DBNull check, so each cell read below is expected
        ' to hold a value.
        For Each row In dtgTakbulim.Rows
            Dim Tdate As String = CStr(row.Cells("Tdate").Value)
            Dim Pdate As String = CStr(row.Cells("Pdate").Value)
            Dim DiraNum As String = CStr(row.Cells("DiraNum").Value)
            Dim Lname As String = CStr(row.Cells("Lname").Value)
            Dim SugTakbul As String = CStr(row.Cells("SugTakbul").Value)
            Dim Perut As String = CStr(row.Cells("Perut").Value)
            Dim OfenTashlum As String = CStr(row.Cells("OfenTashlum").Value)
            Dim VaadMember As String = CStr(row.Cells("VaadMember").Value)
            Dim KabalaNum As String = CStr(row.Cells("KabalaNum").Value)
            Dim Schum As Double = CDbl(row.Cells("Schum").Value)
            ' The values go in by position in column order. VaadMember sits in a different slot
            ' here than in the per-tenant table.
            dtRows.Rows.Add(Tdate, Pdate, DiraNum, Lname, SugTakbul, Perut, OfenTashlum, VaadMember, KabalaNum, Format(Schum, "#,##0.00"))
        Next
        frmReview.rpvTakbulim.LocalReport.DataSources(0).Value = dtRows
        Dim rp(6) As Microsoft.Reporting.WinForms.ReportParameter
        ' The title comes from lblPeula. btnShow_Click writes that label in case 4, before that
        ' case loads the list.
        rp(0) = New Microsoft.Reporting.WinForms.ReportParameter("Title", lblPeula.Text, True) 'כותרת הדוח
        rp(1) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True) 'כתובת
        rp(2) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True) 'עיר
        rp(3) = New Microsoft.Reporting.WinForms.ReportParameter("SachSchum", lblSachSchum.Text, True) 'סך תקבולים
        rp(4) = New Microsoft.Reporting.WinForms.ReportParameter("SachPeulot", lblCount.Text, True) 'מספר שורות
        rp(5) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Date.Today.Date.ToString("dd/MM/yyyy"), True) 'מודפסת בתאריך
        rp(6) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", LogoImage, True) 'לוגו
        frmReview.rpvTakbulim.LocalReport.EnableExternalImages = True
        frmReview.rpvTakbulim.LocalReport.SetParameters(rp)
        ' The value 9 is used here, while the per-tenant report uses 10. Both are set before
        ' frmReview opens.
        ReviewIndicator = 9
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Leaving the button restores the background image borrowed from a button on frmNeches.
    ''' </summary>
    Private Sub btnPrintTakbulimList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintTakbulimList.MouseLeave
        btnPrintTakbulimList.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrintTakbulimList.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hovering swaps in a different borrowed image and shows the hand cursor. The MouseLeave
    ''' handler undoes both changes.
    ''' </summary>
    Private Sub btnPrintTakbulimList_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrintTakbulimList.MouseMove
        btnPrintTakbulimList.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrintTakbulimList.Cursor = Cursors.Hand
    End Sub
    ''' <summary>
    ''' Validates the search text, sets the summary year, then runs the loader chosen by
    ''' TakbulimPeulaIndicator.
    ''' </summary>
    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' The text is scanned one character at a time. Any double quote (Chr 34) or single quote
        ' (Chr 39) stops the method before anything is loaded. For example, "ab'c" stops at i = 3
        ' and returns focus to the search box.
        For i = 1 To Len(txtSearch.Text)
            If Mid(txtSearch.Text, i, 1) = Chr(34) Or Mid(txtSearch.Text, i, 1) = Chr(39) Then
                MsgBox("שים לב !" & vbNewLine & _
                "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת טקסט")
                txtSearch.Focus()
                Exit Sub
            End If
        Next
        'When button Show is clicked: this source run only for Idkunim or SearchByTakbul
        Dim sFrom As String = txtFrom.Value.ToString("dd/MM/yyyy")
        Dim sTo As String = txtTo.Value.ToString("dd/MM/yyyy")
        ' The summary year is taken from the To date.
        cmbShana.Text = DatePart("yyyy", txtTo.Value) 'כדי שלא יאפס את התצוגה האישית
        ' Cases 1, 2 and 5 each call HatzegGviyaShnati after their load. Cases 3 and 4 load
        ' through LoadTakbulimList. Any other value loads nothing and leaves the grid as it was.
        Select Case TakbulimPeulaIndicator
            Case 1
                LoadTakbulimListNewTakbul()
                HatzegGviyaShnati()
            Case 2
                LoadTakbulimListIdkunTakbul()
                HatzegGviyaShnati()
            Case 3
                'new search by takbul method
                LoadTakbulimList()
            Case 4
                'new search by takbul method
                lblPeula.Text = "רשימת תקבולים מתאריך: " & sFrom & " עד " & sTo & " ממויין לפי תאריכי פרעון"
                LoadTakbulimList()
                ' The action is appended to the Peilut text, one line per action.
                Peilut = Peilut & "הציג דוח תקבולים" & vbNewLine
            Case 5
                LoadTakbulimListKartisDayar()
                HatzegGviyaShnati()
        End Select
    End Sub
    ''' <summary>
    ''' Loads one tenant's receipts of the single type in SugTakbulKartisDayar, ordered by payment
    ''' date. HadpesKartisDayar later prints this grid.
    ''' </summary>
    Private Sub LoadTakbulimListKartisDayar()
        ' The dates are formatted as month/day/year with the invariant culture because the SQL
        ' embeds them in # date literals. That keeps the text the same whatever the user's
        ' regional settings are.
        Dim FromDate As String = txtFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Dim ToDate As String = txtTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        ' The connection is opened only when it is closed. Both branches reach ContinueHere, so an
        ' already open connection is reused as it is.
        If con.State = ConnectionState.Closed Then
            con.Open()
        Else
            GoTo ContinueHere
        End If
ContinueHere:
        ' Clearing the shared DataSet empties the rows of every table already in it, including
        ' tables filled by the other loaders, before the new fill.
        ds.Clear()
        ' The property and tenant ids are joined into the SQL as text. Between includes both end
        ' dates, and only rows whose tenant exists in tblDayarim come back, because of the inner
        ' join.
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblTakbulim.VaadMember," & _
        "tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " & _
        "WHERE (tblTakbulim.NechesId = " & NechesIdChoose & ") AND (tblDayarim.DayarId = " & DayarIdChoose & ") AND (tblTakbulim.SugTakbul = ?) AND (tblTakbulim.Pdate Between #" & FromDate & "# And #" & ToDate & "#) " & _
        "ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        ' OleDb binds parameters by position, so this value fills the single ? and the name is not
        ' used. If SugTakbulKartisDayar is Nothing, an empty string is sent, and the query then
        ' matches only rows whose type equals the empty string.
        da.SelectCommand.Parameters.AddWithValue("@SugTakbul", If(SugTakbulKartisDayar, ""))
        da.Fill(ds, "TakbulimListKartisDayar")
        MaxRows = ds.Tables("TakbulimListKartisDayar").Rows.Count
        lblCount.Text = MaxRows
        Dim tTakbul As Double = 0
        ' With zero rows, Compute returns DBNull, ToString gives "", and Val turns that into 0, so
        ' the label shows "0.00". A sum of 1234.5 shows as "1,234.50".
        tTakbul = Val(ds.Tables("TakbulimListKartisDayar").Compute("SUM(Schum)", "").ToString)
        lblSachSchum.Text = Format(tTakbul, "#,##0.00")

        ' The column indices follow the SELECT order: 0 to 2 are hidden ids, 3 is Tdate and 12 is
        ' Schum. Reordering the SELECT would put the headers and formats on the wrong columns.
        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimListKartisDayar")
            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            ' The fixed widths of the other visible columns add up to 570. Perut takes the grid
            ' width minus 650, so a grid 900 pixels wide gives it 250.
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            ' This format applies only to how the grid displays the amount. The stored value stays
            ' a number for the SUM above and for the printing code.
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        ' The connection is closed even if it was already open on entry.
        con.Close()
    End Sub
    ''' <summary>
    ''' Loads every receipt of the chosen tenant in the date range, with no type filter, for
    ''' editing. It also shows btnUpdate only when there is something to update.
    ''' </summary>
    Private Sub LoadTakbulimListIdkunTakbul()
        Dim FromDate As String = txtFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Dim ToDate As String = txtTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        If con.State = ConnectionState.Closed Then
            con.Open()
        Else
            GoTo ContinueHere
        End If
ContinueHere:
        ' After this line any error jumps to the handler at the end, which closes the connection
        ' and shows the error.
        On Error GoTo LoadError
        ds.Clear()
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblTakbulim.VaadMember," & _
        "tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " & _
        "WHERE (tblTakbulim.NechesId = " & NechesIdChoose & ") AND (tblDayarim.DayarId = " & DayarIdChoose & ") AND (tblTakbulim.Pdate Between #" & FromDate & "# And #" & ToDate & "#) " & _
        "ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "TakbulimListIdkunTakbul")
        MaxRows = ds.Tables("TakbulimListIdkunTakbul").Rows.Count
        ' With no rows the update button is hidden, so no update can start from an empty grid.
        If MaxRows = 0 Then
            btnUpdate.Visible = False
        Else
            btnUpdate.Visible = True
        End If
        lblCount.Text = MaxRows
        Dim tTakbul As Double = 0
        tTakbul = Val(ds.Tables("TakbulimListIdkunTakbul").Compute("SUM(Schum)", "").ToString)
        lblSachSchum.Text = Format(tTakbul, "#,##0.00")

        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimListIdkunTakbul")
            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
        Exit Sub
' The handler closes the connection, hides the update button, and zeroes both totals, so the
' labels do not keep figures from an earlier load. It then reports the error text.
LoadError:
        con.Close()
        btnUpdate.Visible = False
        lblCount.Text = 0
        lblSachSchum.Text = Format(0, "#,##0.00")
        MsgBox(Err.Description, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading)
    End Sub
    ''' <summary>
    ''' Runs the same query and grid setup as LoadTakbulimListIdkunTakbul, filling a differently
    ''' named table. It leaves btnUpdate unchanged and has no error handler.
    ''' </summary>
    Private Sub LoadTakbulimListNewTakbul()
        Dim FromDate As String = txtFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        Dim ToDate As String = txtTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        If con.State = ConnectionState.Closed Then
            con.Open()
        Else
            GoTo ContinueHere
        End If
ContinueHere:
        ds.Clear()
        ' The filter is the property, the tenant and the inclusive payment-date range, ordered by
        ' payment date. As in the other two loaders, the ids and dates are joined into the text.
        sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblTakbulim.VaadMember," & _
        "tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.CheckNum,tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId " & _
        "WHERE (tblTakbulim.NechesId = " & NechesIdChoose & ") AND (tblDayarim.DayarId = " & DayarIdChoose & ") AND (tblTakbulim.Pdate Between #" & FromDate & "# And #" & ToDate & "#) " & _
        "ORDER BY Pdate"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "TakbulimListNewTakbul")
        MaxRows = ds.Tables("TakbulimListNewTakbul").Rows.Count
        lblCount.Text = MaxRows
        Dim tTakbul As Double = 0
        tTakbul = Val(ds.Tables("TakbulimListNewTakbul").Compute("SUM(Schum)", "").ToString)
        lblSachSchum.Text = Format(tTakbul, "#,##0.00")

        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimListNewTakbul")
            .Columns(0).HeaderText = "קוד תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "קוד דייר"
            .Columns(2).Visible = False
            .Columns(3).HeaderText = "ת.תשלום"
            .Columns(3).Width = 70
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "ת.פרעון"
            .Columns(4).Width = 70
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "דירה"
            .Columns(5).Width = 40
            .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "שם מקבל"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "מס.צק"
            .Columns(10).Width = 60
            .Columns(10).ReadOnly = True
            .Columns(11).HeaderText = "קבלה"
            .Columns(11).Width = 50
            .Columns(11).ReadOnly = True
            .Columns(12).HeaderText = "סכום"
            .Columns(12).Width = 60
            .Columns(12).DefaultCellStyle.Format = "##,0.00"
            .Columns(12).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(12).ReadOnly = True
        End With
        con.Close()
    End Sub
End Class
