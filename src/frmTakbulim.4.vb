' Lists the receipt rows of the chosen property (NechesIdChoose) by date range and search text,
' and lets the user add, edit or delete one. Selecting a grid row copies its key and display
' fields into the *Choose fields, which btnUpdate_Click, btnDelete_Click and the dues routines
' then read, so a row must be entered before those handlers run. Add and edit both end by writing
' the chosen flat's year record in tblGviya through ShmorGviyaShnati, which also makes sure a
' record exists for the following year. Every write then calls btnShow_Click to refresh the list
' and appends a line to Peilut. The handlers share the connection con and the form-level datasets
' and adapters, and each clears its dataset before filling it again.
Imports System.Data.OleDb
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    Private Sub LoadTakbulimList()
        Dim fromDach As String
        Dim toDach As String

        ' Access reads #...# date literals month first, so both ends are formatted MM/dd/yyyy with
        ' the invariant culture whatever the machine's locale: 3 April 2024 becomes #04/03/2024#.
        fromDach = txtFrom.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)
        toDach = txtTo.Value.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture)

        If con.State = ConnectionState.Closed Then con.Open()
        ' Fill appends to an existing table, so ds is emptied first. Without this, each refresh
        ' would add the same rows again under "TakbulimList".
        ds.Clear()
        ' With an empty search box the query filters only by property and Pdate range. The other
        ' branch adds eight LIKE tests joined by OR.
        If String.IsNullOrEmpty(txtSearch.Text) Then
            sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.VaadMember,tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = " & NechesIdChoose & ") AND (tblTakbulim.Pdate Between #" & fromDach & "# And #" & toDach & "#) ORDER BY Pdate"
        Else
            sql = "SELECT tblTakbulim.TakbulId,tblDayarim.NechesId,tblDayarim.DayarId,Tdate,tblTakbulim.Pdate,tblDayarim.DiraNum,tblDayarim.Lname,tblTakbulim.SugTakbul,tblTakbulim.Perut,tblTakbulim.OfenTashlum,tblTakbulim.VaadMember,tblTakbulim.KabalaNum,tblTakbulim.Schum FROM tblTakbulim INNER JOIN tblDayarim ON tblDayarim.DayarId = tblTakbulim.DayarId WHERE (tblTakbulim.NechesId = " & NechesIdChoose & ") AND (tblTakbulim.Pdate Between #" & fromDach & "# And #" & toDach & "#) AND ((Lname  LIKE ?) OR (SugTakbul  LIKE ?) OR (DiraNum  LIKE ?) OR (Perut  LIKE ?) OR (OfenTashlum  LIKE ?) OR (VaadMember  LIKE ?) OR (Schum  LIKE ?) OR (KabalaNum  LIKE ?))ORDER BY Pdate"
        End If
        da = New OleDbDataAdapter(sql, con)
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            ' OleDb binds "?" placeholders by position, not by name, so exactly eight parameters
            ' are added, one per LIKE. All get the same value: searching 12 gives "%12%", which
            ' matches any row whose surname, flat, amount, receipt number or other listed field
            ' contains 12.
            For i As Integer = 1 To 8
                da.SelectCommand.Parameters.AddWithValue("?", "%" & txtSearch.Text & "%")
            Next
        End If
        da.Fill(ds, "TakbulimList")
        ' MaxRows keeps the row count of the last load.
        MaxRows = ds.Tables("TakbulimList").Rows.Count
        lblCount.Text = MaxRows
        Dim sumTakbul As Double = 0
        ' Compute returns DBNull when the table has no rows, and DBNull.ToString is empty, which
        ' Val turns into 0. Rows of 100 and 250.5 give 350.5, shown as "350.50".
        sumTakbul = Val(ds.Tables("TakbulimList").Compute("SUM(Schum)", "").ToString())
        lblSachSchum.Text = Format(sumTakbul, "#,##0.00")
        ' Columns are addressed by their place in the SELECT list, so reordering that list shifts
        ' every header and width below. Columns 0 to 2 are hidden but still hold the ids that
        ' dtgTakbulim_CellEnter reads by index.
        With dtgTakbulim
            .DataSource = ds.Tables("TakbulimList")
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
            .Columns(6).HeaderText = "שם משפחה"
            .Columns(6).Width = 80
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "סוג תקבול"
            .Columns(7).Width = 80
            .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "פירוט"
            ' The fixed visible widths here add up to 590, so the description column takes what is
            ' left of the grid after 650. A 900-pixel grid gives it 250.
            .Columns(8).Width = .Width - 650
            .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "א.תשלום"
            .Columns(9).Width = 60
            .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "שם מקבל"
            .Columns(10).Width = 80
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
        ' The connection is closed again, so the other handlers each find it closed on entry.
        con.Close()
    End Sub

    ''' <summary>
    ''' Every button on the form has the same hover pair: MouseMove shows frmNeches' light green
    ''' image with a hand cursor, and MouseLeave restores the light blue image and the default
    ''' cursor.
    ''' </summary>
    Private Sub btnShow_MouseLeave(sender As Object, e As EventArgs) Handles btnShow.MouseLeave
        btnShow.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnShow.Cursor = Cursors.Default
    End Sub

    Private Sub btnShow_MouseMove(sender As Object, e As MouseEventArgs) Handles btnShow.MouseMove
        btnShow.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnShow.Cursor = Cursors.Hand
    End Sub

    Private Sub txtSearch_KeyDown(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyDown
    End Sub

    ''' <summary>
    ''' Runs only when the box loses focus. By then TextChanged has already searched with the text.
    ''' The first double quote or apostrophe found brings up one message and puts focus back in the
    ''' box, and Exit For stops further messages.
    ''' </summary>
    Private Sub txtSearch_LostFocus(sender As Object, e As EventArgs) Handles txtSearch.LostFocus
        Dim x As Integer
        If Len(txtSearch.Text) = 0 Then
            Exit Sub
        End If
        For x = 1 To Len(txtSearch.Text)
            If Mid(txtSearch.Text, x, 1) = """" Or Mid(txtSearch.Text, x, 1) = "'" Then
                MsgBox("שים לב !" & Chr(13) & Chr(10) & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "שגיאת טקסט")
                txtSearch.Focus()
                Exit For
            End If
        Next x
    End Sub

    ''' <summary>
    ''' The list is reloaded on every change to the box, one query per character typed or deleted.
    ''' </summary>
    Private Sub txtSearch_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        btnShow_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Writes the edit fields back to the receipt chosen in the grid. Before writing, it fills in
    ''' defaults, checks that the amount is non-zero, then updates the yearly dues record and
    ''' refreshes the list.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If String.IsNullOrEmpty(txtPerut.Text) Then txtPerut.Text = "ללא פרוט"
        ' When the payment type equals this literal, each blank cheque field is written as "0"
        ' rather than empty. For any other payment type the cheque fields are saved as typed.
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheckNum.Text) Then txtCheckNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtBankNum.Text) Then txtBankNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtSnifNum.Text) Then txtSnifNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheshbonNum.Text) Then txtCheshbonNum.Text = "0"

        ' An empty box is 0 to Val, as are "0.00" and "00".
        If Val(txtSchum.Text) = 0 Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            txtSchum.Text = "0"
            txtSchum.Focus()
            Exit Sub
        End If
        ' A blank annual sum becomes "0" so that ShmorGviyaShnati stores a number in SchumShnati.
        If String.IsNullOrEmpty(txtGviyaShnati.Text) Then txtGviyaShnati.Text = "0"
        ' The connection is opened only if it is closed, as in LoadTakbulimList. LoadTakbulimList
        ' and the other handlers close it when they finish.
        If con.State = ConnectionState.Closed Then con.Open()
        ' The row is re-read by TakbulIdChoose, which dtgTakbulim_CellEnter sets. If no row
        ' matches, Rows(0) below raises an exception before anything is written.
        dsTU.Clear()
        ' === Update Tbale 
        sqlTU = "SELECT TakbulId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,Schum,KabalaNum FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "IdkunTakbulKayam")
        ' The command builder derives the UPDATE from this SELECT. That needs the key TakbulId in
        ' the column list, which is why it is selected although no field edits it.
        Dim cmdTU As OleDbCommandBuilder = New OleDbCommandBuilder(daTU)
        ' KabalaNum is read but not assigned, so an edit keeps the receipt's number.
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("Tdate") = txtTdate.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("SugTakbul") = cmbSugTakbul.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("OfenTashlum") = cmbOfenTashlum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("Perut") = txtPerut.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("CheckNum") = txtCheckNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("BankNum") = txtBankNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("SnifNum") = txtSnifNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("CheshbonNum") = txtCheshbonNum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("Pdate") = txtPdate.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("Schum") = txtSchum.Text
        dsTU.Tables("IdkunTakbulKayam").Rows(0)("VaadMember") = cmbVMembers.Text
        ' Update sends only the one modified row as an UPDATE.
        daTU.Update(dsTU, "IdkunTakbulKayam")
        con.Close()
        ' ShmorGviyaShnati runs after con.Close. Its adapters open and close a closed connection
        ' by themselves.
        ShmorGviyaShnati()
        MsgBox("פרטי התקבול עודכנו בהצלחה", vbInformation, "עדכון פרטי תקבול קיים")
        ' The refresh comes before the Peilut entry, so the log line is added only after the
        ' update and the dues writes have all returned without error.
        btnShow_Click(sender, e)
        Peilut += "עדכן תקבול קיים" & vbCrLf
    End Sub

    Private Sub btnUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnUpdate.MouseLeave
        btnUpdate.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnUpdate.MouseMove
        btnUpdate.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' The confirmation text uses the flat, surname, description and amount that
    ''' dtgTakbulim_CellEnter stored, so it describes the last row entered in the grid.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        Dim ans As Long
        Dim DeleteStr As String = ""
        DeleteStr &= "אזהרה" & vbCrLf
        DeleteStr &= vbCrLf
        DeleteStr &= "פעולה זו תבצע מחיקה של" & vbCrLf
        DeleteStr &= "תקבול מדירה: " & DiraNumChoose & " / משפחת " & LnameChoose & vbCrLf
        DeleteStr &= "עבור: " & PerutChoose & vbCrLf
        DeleteStr &= "בסכום של: " & Format(SchumChoose, "#,##0.00") & vbCrLf
        DeleteStr &= vbCrLf
        DeleteStr &= "האם לבצע פעולה זו" & vbCrLf
        DeleteStr &= vbCrLf
        ' MsgBox returns a MsgBoxResult, which is held here as a number and compared with vbYes.
        ans = MsgBox(DeleteStr, vbYesNo + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "מחיקה")
        ' Any answer but Yes cancels the delete.
        If ans = vbYes Then
            dsDE.Clear()
            ' The DELETE is run through an adapter's Fill, which executes the command. No rows
            ' come back, so dsDE stays empty, and the receipt with TakbulIdChoose is removed.
            sqlDE = "DELETE FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakTakbul")
            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")
            Peilut += "מחק תקבול קיים" & vbCrLf
        Else
            MsgBox("פעולת מחיקת התקבול בוטלה", vbExclamation, "ביטול מחיקה")
        End If
        ' The close and the refresh run on both answers, so a cancelled delete still reloads the
        ' list.
        con.Close()
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Adds a new receipt for NechesIdChoose and DayarIdChoose. It applies the same defaults and
    ''' non-zero amount check as btnUpdate_Click, then inserts the row, writes the dues records and
    ''' resets the entry fields for the next receipt.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If String.IsNullOrEmpty(txtPerut.Text) Then txtPerut.Text = "ללא פרוט"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheckNum.Text) Then txtCheckNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtBankNum.Text) Then txtBankNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtSnifNum.Text) Then txtSnifNum.Text = "0"
        If cmbOfenTashlum.Text = "המחאה" And String.IsNullOrEmpty(txtCheshbonNum.Text) Then txtCheshbonNum.Text = "0"
        If Val(txtSchum.Text) = 0 Then
            MsgBox("לא הוגדר סכום לפעולה זו", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "סכום שגוי")
            txtSchum.Text = "0"
            txtSchum.Focus()
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtGviyaShnati.Text) Then txtGviyaShnati.Text = "0"
        dsSV.Clear()
        ' The whole table is read so the command builder has the column schema for an INSERT. Only
        ' the row added below is sent by Update.
        sqlSV = "SELECT * FROM tblTakbulim"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "TakbulChadash")
        Dim cmdSV As OleDbCommandBuilder = New OleDbCommandBuilder(daSV)
        ' TakbulId is left unset. Every other stored field is taken from the entry controls and
        ' the chosen ids.
        Dim nRowSV As DataRow = dsSV.Tables("TakbulChadash").NewRow
        nRowSV("NechesId") = NechesIdChoose
        nRowSV("DayarId") = DayarIdChoose
        nRowSV("Tdate") = txtTdate.Text
        nRowSV("SugTakbul") = cmbSugTakbul.Text
        nRowSV("OfenTashlum") = cmbOfenTashlum.Text
        nRowSV("Perut") = txtPerut.Text
        nRowSV("CheckNum") = txtCheckNum.Text
        nRowSV("BankNum") = txtBankNum.Text
        nRowSV("SnifNum") = txtSnifNum.Text
        nRowSV("CheshbonNum") = txtCheshbonNum.Text
        nRowSV("Pdate") = txtPdate.Text
        nRowSV("VaadMember") = cmbVMembers.Text
        nRowSV("Schum") = txtSchum.Text
        nRowSV("KabalaNum") = txtKabalaNum.Text
        dsSV.Tables("TakbulChadash").Rows.Add(nRowSV)
        daSV.Update(dsSV, "TakbulChadash")
        ' The dues for the year in cmbShana are saved even when the receipt's dates fall in
        ' another year.
        ShmorGviyaShnati()
        con.Close()
        MsgBox("הוספת התקבול החדש בוצעה בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "תקבול חדש")
        btnShow_Click(sender, e)
        ' The order matters. The entry fields are cleared first, and MisparKabalaChadash then
        ' writes the next receipt number, which already counts the row just inserted: highest
        ' 00041 gives 00042.
        NakeSadotNewTakbul()
        MisparKabalaChadash()
        Peilut += "שמר תקבול חדש" & vbCrLf
    End Sub

    ''' <summary>
    ''' Writes the annual sum and the twelve month boxes to the flat's tblGviya record for the year
    ''' Val(cmbShana.Text). It updates the record if one is found and inserts one otherwise, then
    ''' calls BdokDayarimLeLoGviyaShnatitVeAdken for the next year.
    ''' </summary>
    Private Sub ShmorGviyaShnati()

        dsGV.Clear()
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumChoose & ") AND (Shana = ?)"
        daGV = New OleDbDataAdapter(sqlGV, con)
        ' Val turns "2024" into 2024. A non-numeric year box gives 0 and looks up year 0.
        daGV.SelectCommand.Parameters.AddWithValue("?", Val(cmbShana.Text))
        daGV.Fill(dsGV, "GviyaShnatiShmor")
        MaxRowsGV = dsGV.Tables("GviyaShnatiShmor").Rows.Count
        ' Only the first matching record is changed. Any further records for the same flat and
        ' year are left as they were.
        If MaxRowsGV <> 0 Then
            ' Update Code
            Dim cmdGV As OleDbCommandBuilder = New OleDbCommandBuilder(daGV)
            ' The command builder created above derives the UPDATE, using GviyaId from the SELECT
            ' as the key.
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("SchumShnati") = txtGviyaShnati.Text
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Jan01") = chkJan.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Feb02") = chkFeb.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Mar03") = chkMar.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Apr04") = chkApr.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("May05") = chkMay.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Jun06") = chkJun.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Jul07") = chkJul.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Aug08") = chkAug.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Sep09") = chkSep.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Oct10") = chkOct.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Nov11") = chkNov.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows(0)("Dec12") = chkDec.Checked
            daGV.Update(dsGV, "GviyaShnatiShmor")
        Else
            ' Insert Code
            Dim cmdGV As OleDbCommandBuilder = New OleDbCommandBuilder(daGV)
            ' The insert writes the same thirteen values as the update branch, plus the property,
            ' flat and year that identify the record.
            Dim nRowGV As DataRow = dsGV.Tables("GviyaShnatiShmor").NewRow
            nRowGV("NechesId") = NechesIdChoose
            nRowGV("DiraNum") = DiraNumChoose
            nRowGV("Shana") = cmbShana.Text
            nRowGV("SchumShnati") = txtGviyaShnati.Text
            nRowGV("Jan01") = chkJan.Checked
            nRowGV("Feb02") = chkFeb.Checked
            nRowGV("Mar03") = chkMar.Checked
            nRowGV("Apr04") = chkApr.Checked
            nRowGV("May05") = chkMay.Checked
            nRowGV("Jun06") = chkJun.Checked
            nRowGV("Jul07") = chkJul.Checked
            nRowGV("Aug08") = chkAug.Checked
            nRowGV("Sep09") = chkSep.Checked
            nRowGV("Oct10") = chkOct.Checked
            nRowGV("Nov11") = chkNov.Checked
            nRowGV("Dec12") = chkDec.Checked
            dsGV.Tables("GviyaShnatiShmor").Rows.Add(nRowGV)
            daGV.Update(dsGV, "GviyaShnatiShmor")
        End If

        ' Runs after either branch, so every save also checks the following year.
        BdokDayarimLeLoGviyaShnatitVeAdken()
    End Sub

    ''' <summary>
    ''' Makes sure the chosen flat has a tblGviya record for the year after cmbShana. It does
    ''' nothing if one exists; otherwise it inserts a record with sum "0" and every month unchecked.
    ''' </summary>
    Private Sub BdokDayarimLeLoGviyaShnatitVeAdken()

        dsGV.Clear()
        ' In VB, & binds more loosely than +, so Val(cmbShana.Text) + 1 is added before it is
        ' joined into the text: "2024" puts 2025 into the query.
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumChoose & ") AND (Shana = " & Val(cmbShana.Text) + 1 & ")"
        daGV = New OleDbDataAdapter(sqlGV, con)
        daGV.Fill(dsGV, "GviyaShnatiShanaHabaa")
        MaxRowsGV = dsGV.Tables("GviyaShnatiShanaHabaa").Rows.Count
        ' An existing record for next year is never changed here.
        If MaxRowsGV <> 0 Then Exit Sub
        ' Insert Code
        Dim cmdGV As OleDbCommandBuilder = New OleDbCommandBuilder(daGV)
        Dim nRowGV As DataRow = dsGV.Tables("GviyaShnatiShanaHabaa").NewRow
        nRowGV("NechesId") = NechesIdChoose
        nRowGV("DiraNum") = DiraNumChoose
        nRowGV("Shana") = Val(cmbShana.Text) + 1
        nRowGV("SchumShnati") = "0"
        nRowGV("Jan01") = False
        nRowGV("Feb02") = False
        nRowGV("Mar03") = False
        nRowGV("Apr04") = False
        nRowGV("May05") = False
        nRowGV("Jun06") = False
        nRowGV("Jul07") = False
        nRowGV("Aug08") = False
        nRowGV("Sep09") = False
        nRowGV("Oct10") = False
        nRowGV("Nov11") = False
        nRowGV("Dec12") = False
        dsGV.Tables("GviyaShnatiShanaHabaa").Rows.Add(nRowGV)
        daGV.Update(dsGV, "GviyaShnatiShanaHabaa")

    End Sub

    Private Sub btnSave_KeyUp(sender As Object, e As KeyEventArgs) Handles btnSave.KeyUp
    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSave.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgTakbulim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgTakbulim.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the entered row's cells into the *Choose fields by column index: 0 TakbulId, 5
    ''' DiraNum, 6 Lname, 8 Perut, 12 Schum. The indexes follow the SELECT order in
    ''' LoadTakbulimList.
    ''' </summary>
    Private Sub dtgTakbulim_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgTakbulim.CellEnter
        Dim iRow As Integer
        Dim iCol As Integer

        iRow = dtgTakbulim.CurrentRow.Index
        iCol = 0

        ' CLng and CDbl convert through the cell text, so an empty id, flat or amount cell makes
        ' the conversion raise an exception.
        TakbulIdChoose = CLng(dtgTakbulim(0, iRow).Value.ToString)
        DiraNumChoose = CLng(dtgTakbulim(5, iRow).Value.ToString)
        LnameChoose = dtgTakbulim(6, iRow).Value.ToString
        PerutChoose = dtgTakbulim(8, iRow).Value.ToString
        SchumChoose = CDbl(dtgTakbulim(12, iRow).Value.ToString)

        ' The edit fields are reloaded only when TakbulimPeulaIndicator equals 2; for any other
        ' value, entering a row just records the choice.
        If TakbulimPeulaIndicator = 2 Then
            HatzegPirteyTakbulForIdkun()
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen receipt by TakbulIdChoose into the entry controls so btnUpdate_Click can
    ''' write them back. Every selected column goes through CStr, which raises an exception on a
    ''' null column, so each field must hold a value.
    ''' </summary>
    Private Sub HatzegPirteyTakbulForIdkun()

        dsTU.Clear()
        sqlTU = "SELECT TakbulId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,Schum,KabalaNum FROM tblTakbulim WHERE TakbulId = " & TakbulIdChoose
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "PirteyTakbulForIdkun")

        txtKabalaNum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("KabalaNum"))
        ' The date pickers take a Text value and parse it into their dates.
        txtTdate.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("Tdate"))
        cmbSugTakbul.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("SugTakbul"))
        cmbOfenTashlum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("OfenTashlum"))
        txtPerut.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("Perut"))
        txtCheckNum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("CheckNum"))
        txtBankNum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("BankNum"))
        txtSnifNum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("SnifNum"))
        txtCheshbonNum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("CheshbonNum"))
        txtPdate.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("Pdate"))
        txtSchum.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("Schum"))
        cmbVMembers.Text = CStr(dsTU.Tables("PirteyTakbulForIdkun").Rows(0)("VaadMember"))


    End Sub

    ''' <summary>
    ''' Opens VideoNativ through Variables.NavigateWebURL and records the action in Peilut.
    ''' </summary>
    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        Variables.NavigateWebURL(VideoNativ, "default")
        Peilut += "הציג וידאו על תקבולים" & vbCrLf
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgDayarListTakbulim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgDayarListTakbulim.CellContentClick

    End Sub
    ''' <summary>
    ''' Shows the chosen flat's dues record for the year in cmbShana: the annual sum, the paid
    ''' months and the charge block, and the balance after the year's receipts. A flat with no
    ''' record for that year shows zeros. It writes nothing.
    ''' </summary>
    Private Sub HatzegGviyaShnati()
        ' The year is passed as a parameter, as in ShmorGviyaShnati, so both look up the same
        ' record.
        dsGV.Clear()
        sqlGV = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & DiraNumChoose & ") AND (Shana = ?)"
        daGV = New OleDbDataAdapter(sqlGV, con)
        daGV.SelectCommand.Parameters.AddWithValue("?", Val(cmbShana.Text))
        daGV.Fill(dsGV, "GviyaShnatiHatzega")
        ' The two arrays are parallel: index i links a month box to its column, so both must stay
        ' in the same January-to-December order.
        Dim Chodashim() As CheckBox = {chkJan, chkFeb, chkMar, chkApr, chkMay, chkJun, chkJul, chkAug, chkSep, chkOct, chkNov, chkDec}
        Dim Amudot() As String = {"Jan01", "Feb02", "Mar03", "Apr04", "May05", "Jun06", "Jul07", "Aug08", "Sep09", "Oct10", "Nov11", "Dec12"}
        Dim SchumShnati As Double = 0
        Dim KamutShulam As Integer = 0
        With dsGV.Tables("GviyaShnatiHatzega")
            ' Only the first matching record is read.
            If .Rows.Count > 0 Then SchumShnati = Val(.Rows(0)("SchumShnati").ToString)
            For i = 0 To 11
                ' AndAlso stops before Rows(0) when no record exists, so all twelve boxes are
                ' cleared and the paid count stays 0.
                Chodashim(i).Checked = .Rows.Count > 0 AndAlso CBool(.Rows(0)(Amudot(i)))
                If Chodashim(i).Checked Then KamutShulam += 1
            Next
        End With
        txtGviyaShnati.Text = SchumShnati
        ' The monthly charge is the annual sum divided by 12: 1200 gives "100.00".
        lblChyuvChodshi.Text = Format(SchumShnati / 12, "#,##0.00")
        lblChyuvShulam.Text = KamutShulam
        ' Unchecked months count as unpaid: 9 checked gives 3.
        lblChyuvLoShulam.Text = 12 - KamutShulam

        ' dsGV is cleared again so the receipts table is filled into an emptied dataset.
        dsGV.Clear()
        ' The receipts are joined to tblDayarim to filter by flat number. Their year is taken from
        ' Pdate, so a receipt dated 31 December counts in that year.
        sqlGV = "SELECT tblTakbulim.Schum FROM tblDayarim INNER JOIN tblTakbulim ON tblDayarim.DayarId = tblTakbulim.DayarId " &
            "WHERE (tblTakbulim.NechesId = ?) AND (DiraNum = ?) AND (DATEPART('yyyy',Pdate) = ?)"
        daGV = New OleDbDataAdapter(sqlGV, con)
        ' The three parameters are added in the order of their placeholders: property, flat, year.
        daGV.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daGV.SelectCommand.Parameters.AddWithValue("?", CInt(DiraNumChoose))
        daGV.SelectCommand.Parameters.AddWithValue("?", CInt(Val(cmbShana.Text)))
        daGV.Fill(dsGV, "TakbuleyShana")
        ' With no receipts the sum is DBNull, which gives 0 through ToString and Val.
        SachSchumKolel = Val(dsGV.Tables("TakbuleyShana").Compute("SUM(Schum)", "").ToString)
        ' The balance is the annual sum minus that year's receipts. 1200 against 1500 paid shows
        ' "-300.00".
        lblChyuvItra.Text = Format(SchumShnati - SachSchumKolel, "#,##0.00")
        ' Shown only when receipts exceed the annual sum. An exact match of 1200 and 1200 hides
        ' it.
        lblAtraa.Visible = SachSchumKolel > SchumShnati
    End Sub

    ''' <summary>
    ''' Clears the new-receipt entry row back to its defaults. The year panel is left alone, since
    ''' btnShow_Click has just refreshed it.
    ''' </summary>
    Private Sub NakeSadotNewTakbul()
        ' Both dates return to today. The receipt number is not touched here; MisparKabalaChadash
        ' sets it after this call.
        txtTdate.Value = Today.Date : txtPdate.Value = Today.Date
        cmbSugTakbul.Text = "ועד בית" : cmbOfenTashlum.Text = "מזומן" : cmbVMembers.Text = "הנהלה"
        txtPerut.Text = "" : txtSchum.Text = ""
        txtCheckNum.Text = "" : txtBankNum.Text = "" : txtSnifNum.Text = "" : txtCheshbonNum.Text = ""
        ' Focus goes to the amount, the one field that must be filled before the next save.
        txtSchum.Focus()
    End Sub

    ''' <summary>
    ''' The property's next receipt number: one more than the highest it has issued.
    ''' </summary>
    Private Sub MisparKabalaChadash()
        ' All receipt numbers of NechesIdChoose are read and the highest is found here in code,
        ' not by the query.
        dsKN.Clear()
        sqlKN = "SELECT KabalaNum FROM tblTakbulim WHERE NechesId = ?"
        daKN = New OleDbDataAdapter(sqlKN, con)
        daKN.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daKN.Fill(dsKN, "MisparKabala")
        Dim MisparGavoah As Double = 0
        For Each rowKN As DataRow In dsKN.Tables("MisparKabala").Rows
            ' Val reads only leading digits, so "12a" counts as 12 and a non-numeric number counts
            ' as 0.
            If Val(rowKN("KabalaNum").ToString) > MisparGavoah Then MisparGavoah = Val(rowKN("KabalaNum").ToString)
        Next
        ' A property with no receipts starts at 00001. The format pads to five digits but never
        ' cuts, so 123456 is shown in full.
        txtKabalaNum.Text = Format(MisparGavoah + 1, "00000")
    End Sub
End Class
