' Works the tenant-meeting side of a building's tenant form on an OleDb database, and the edit
' fields for a single tenant. The Down and Up buttons move names between the tenant list and the
' participant list. Saving inserts a row into tblAsefa, reads back its AsefaId, then inserts one
' tblAsefaMishtatfim row per participant, so those three steps must run in that order. Showing,
' printing and deleting a meeting all work on the meeting picked in AsefaIdChoose. Print buttons
' fill a DataTable and report parameters on the shared frmReview viewer. The class shares the
' connection con and several class-level dataset, adapter, SQL and counter fields.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

#Region " הצגת נתוני דייר לבניין לצורך עדכון פרטיו "

    Private Sub HatzegPirteyDayar()
        ' The connection is opened only when closed, so calling this while another routine holds
        ' con open does not raise an error.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' Clearing first drops rows from an earlier load, so Rows(0) below is the tenant just
        ' queried and not a stale one.
        dsUC.Clear()
        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = " & DayarIdChoose & ") AND (NechesId = " & NechesIdChoose & ")"
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "IdkunDayar")

        ' Reads only the first matching row and needs at least one: if the tenant and building ids
        ' match nothing, Rows(0) raises an error. Each field also has to hold a value, because a
        ' DBNull cannot convert to a String for the Text property.
        txtDiraNum.Text = dsUC.Tables("IdkunDayar").Rows(0)("DiraNum")
        txtDayar1.Text = dsUC.Tables("IdkunDayar").Rows(0)("Dayar1")
        txtDayar2.Text = dsUC.Tables("IdkunDayar").Rows(0)("Dayar2")
        txtLname.Text = dsUC.Tables("IdkunDayar").Rows(0)("Lname")
        cmbStatus.Text = dsUC.Tables("IdkunDayar").Rows(0)("Status")
        cmbPaeil.Text = dsUC.Tables("IdkunDayar").Rows(0)("Paeil")
        txtTel.Text = dsUC.Tables("IdkunDayar").Rows(0)("Tel")
        txtPel.Text = dsUC.Tables("IdkunDayar").Rows(0)("Pel")
        txtAvoda.Text = dsUC.Tables("IdkunDayar").Rows(0)("Avoda")
        txtEmail.Text = dsUC.Tables("IdkunDayar").Rows(0)("Email")
        txtRemark.Text = dsUC.Tables("IdkunDayar").Rows(0)("Remark")

        ' Keeps the matched row count and sets the row index back to the first row.
        MaxRowsUC = dsUC.Tables("IdkunDayar").Rows.Count
        incDecUC = 0

        ' The connection is closed on exit even if it was already open on entry.
        con.Close()
    End Sub
#End Region


#Region " כפתור הדפסה - רשימת דיירים "

    ''' <summary>
    ''' Copies every row now in the grid, so the printed list matches what the user sees, including
    ''' any sorting or filtering already applied.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        ' Column names must match the fields of the report's dataset, since the table is bound to
        ' the report's first data source by position, not by name.
        Dim dtDay As New Data.DataTable

        With dtDay
            .Columns.Add("DiraNum")
            .Columns.Add("Dayar1")
            .Columns.Add("Dayar2")
            .Columns.Add("Lname")
            .Columns.Add("Status")
            .Columns.Add("Paeil")
            .Columns.Add("Tel")
            .Columns.Add("Pel")
            .Columns.Add("Avoda")
            .Columns.Add("Email")
        End With

        For Each rowDayarim As DataGridViewRow In dtgDayarim.Rows
            Dim DiraNum As String = rowDayarim.Cells("DiraNum").Value
            Dim Dayar1 As String = rowDayarim.Cells("Dayar1").Value
            Dim Dayar2 As String = rowDayarim.Cells("Dayar2").Value
            Dim Lname As String = rowDayarim.Cells("Lname").Value
            Dim Status As String = rowDayarim.Cells("Status").Value
            Dim Paeil As String = rowDayarim.Cells("Paeil").Value
            Dim Tel As String = rowDayarim.Cells("Tel").Value
            Dim Pel As String = rowDayarim.Cells("Pel").Value
            Dim Avoda As String = rowDayarim.Cells("Avoda").Value
            Dim Email As String = rowDayarim.Cells("Email").Value

            dtDay.Rows.Add(DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email)
        Next

        ' Replaces the value of data source 0, the only one this report is expected to have.
        frmReview.rpvDayarim.LocalReport.DataSources.Item(0).Value = dtDay

        ' A VB array declared with upper bound 2 has three slots, 0 to 2, one for each parameter
        ' below.
        Dim MyRptParam(2) As ReportParameter

        MyRptParam(0) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        MyRptParam(1) = New ReportParameter("City", frmMain.lblCity.Text, True)
        MyRptParam(2) = New ReportParameter("Logo", LogoImage, True)

        ' External images must be enabled for the Logo parameter, which passes LogoImage to the
        ' report as a string.
        frmReview.rpvDayarim.LocalReport.EnableExternalImages = True
        frmReview.rpvDayarim.LocalReport.SetParameters(MyRptParam)

        ' ReviewIndicator is set before the dialog opens, so frmReview can read it while it loads.
        ReviewIndicator = 1
        frmReview.ShowDialog()
        ' Disposing the default frmReview instance means the next use of frmReview creates a fresh
        ' form, so the report set here does not carry over.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Hover effect: leaving the button takes the blue image from frmNeches's button, and moving
    ''' over it takes the green one.
    ''' </summary>
    Private Sub btnPrint_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub

#End Region


#Region " כפתור חץ למטה "

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        If lstDayarim.Items.Count = 0 Then
            MsgBox("אין יותר דיירים להוספה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "אין נתונים נוספים")
        Else
            ' Or evaluates both tests. Either an empty text or no selection blocks the move.
            If (lstDayarim.Text = "") Or (lstDayarim.SelectedIndex() < 0) Then
                MsgBox("נא בחר את הדייר אותו הינך מעונין להוסיף כמשתתף", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא נבחר דייר")
            Else
                ' The text is added before the item is removed, because lstDayarim.Text follows
                ' the current selection, and the selection is gone once the item is removed.
                lstMishtatfim.Items.Add(lstDayarim.Text)
                lstDayarim.Items.Remove(lstDayarim.SelectedItem)
                ' Index 0 always exists here, since the participant list has just had an item
                ' added.
                lstMishtatfim.SelectedIndex = 0
                ' The count label is the participant total that saving writes to SachMishtatfim.
                lblSachMishtatfim.Text = lstMishtatfim.Items.Count
            End If
        End If
    End Sub

    Private Sub btnDown_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.MouseLeave
        btnDown.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDown.Cursor = Cursors.Default
    End Sub

    Private Sub btnDown_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnDown.MouseMove
        btnDown.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDown.Cursor = Cursors.Hand
    End Sub

#End Region


#Region " כפתור חץ למעלה "

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click
        If lstMishtatfim.Items.Count = 0 Then
            MsgBox("אין יותר דיירים להסרה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "אין נתונים נוספים")
        Else
            ' Mirrors btnDown_Click with the lists swapped: the selected participant goes back to
            ' the tenant list.
            If (lstMishtatfim.Text = "") Or (lstMishtatfim.SelectedIndex() < 0) Then
                MsgBox("נא בחר את הדייר אותו הינך מעונין להסיר מרשימת המשתתפים", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא נבחר דייר")
            Else
                lstDayarim.Items.Add(lstMishtatfim.Text)
                lstMishtatfim.Items.Remove(lstMishtatfim.SelectedItem)
                ' Safe index, because lstDayarim has just had an item added.
                lstDayarim.SelectedIndex = 0
                lblSachMishtatfim.Text = lstMishtatfim.Items.Count
            End If
        End If
    End Sub

    Private Sub btnUp_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.MouseLeave
        btnUp.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUp.Cursor = Cursors.Default
    End Sub

    Private Sub btnUp_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnUp.MouseMove
        btnUp.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUp.Cursor = Cursors.Hand
    End Sub

#End Region


#Region " שמירת אסיפה חדשה "

    Private Sub btnAsefaSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaSave.Click
        ' Checks run in order: participants, then subject, then message. Only the first failing
        ' check shows a message, and for the text fields focus moves to the empty field.
        If lstMishtatfim.Items.Count = 0 Then
            MsgBox("עדיין לא נבחרו משתתפים באסיפה. נא להוסיף משתתפים חדשים", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "רשימת משתתפים ריקה")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtSubject.Text) Then
            MsgBox("יש לציין נושא אסיפה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSubject.Focus()
        Else
            If String.IsNullOrEmpty(txtMessage.Text) Then
                MsgBox("תוכן האסיפה ריק, נא להוסיף", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
                txtMessage.Focus()
            Else

                ' Empty vote counts become "0" in the text boxes themselves, so the saved row and
                ' the screen agree.
                If String.IsNullOrEmpty(txtBead.Text) Then
                    txtBead.Text = "0"
                End If
                If String.IsNullOrEmpty(txtNeged.Text) Then
                    txtNeged.Text = "0"
                End If
                If String.IsNullOrEmpty(txtNidcha.Text) Then
                    txtNidcha.Text = "0"
                End If

                dsNW.Clear()
                ' AsefaId is not in this list, so the INSERT built by the command builder never
                ' writes it and the database supplies it.
                sqlNW = "SELECT NechesId,ADate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa"
                daNW = New OleDbDataAdapter(sqlNW, con)
                ' The whole tblAsefa is loaded, but only the new row is written: Update sends rows
                ' marked Added.
                daNW.Fill(dsNW, "AsefaChadasha")
                ' The command builder attaches itself to daNW and generates its INSERT command
                ' from the SELECT above.
                Dim myComm As New OleDbCommandBuilder(daNW)

                Dim rowNW As DataRow
                rowNW = dsNW.Tables("AsefaChadasha").NewRow

                rowNW("NechesId") = NechesIdChoose
                ' The date is stored as the short date text of the current culture, not as a
                ' DateTime value.
                rowNW("ADate") = txtAdate.Value.ToShortDateString()
                rowNW("Subject") = txtSubject.Text
                rowNW("Message") = txtMessage.Text
                rowNW("SachMishtatfim") = lblSachMishtatfim.Text
                rowNW("Bead") = txtBead.Text
                rowNW("Neged") = txtNeged.Text
                rowNW("Nidcha") = txtNidcha.Text
                rowNW("Huskam") = cmbHuskam.Text
                rowNW("YoshevRoshVaad") = cmbYoshevRoshVaad.Text

                dsNW.Tables("AsefaChadasha").Rows.Add(rowNW)
                ' Fill and Update open con if it is closed and restore its state afterwards, so
                ' the closed connection left by other routines does not block saving.
                daNW.Update(dsNW, "AsefaChadasha")

                'מציאת קוד האסיפה החדשה
                KodAsefaChadasha()

                'הוספת המשתתפים באסיפה לרשימת המשתתפים באסיפה
                HosefMishtatfimBaAsefa()

                ' Close runs before the success message, so the connection is not held open while
                ' the dialog waits.
                con.Close()
                MsgBox("הוספת האסיפה החדשה בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "אסיפה חדשה")
                Me.Close()

                ' Peilut gains its line after Me.Close(), which does not leave this method, so the
                ' line still runs.
                Peilut = Peilut & "שמר אסיפת דיירים" & vbNewLine

            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads every meeting and takes the AsefaId of the last row returned as the new meeting's id.
    ''' This relies on the row just inserted coming back last.
    ''' </summary>
    Private Sub KodAsefaChadasha()
        ds.Clear()
        sql = "SELECT * FROM tblAsefa"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodAsefaChadasha")

        MaxRows = ds.Tables("KodAsefaChadasha").Rows.Count
        ' Example: with 5 meetings, MaxRows is 5 and incDec is 4, the index of the last row.
        incDec = MaxRows - 1

        ' Stored in AsefaIdChadasha for HosefMishtatfimBaAsefa to read next.
        AsefaIdChadasha = CLng(ds.Tables("KodAsefaChadasha").Rows(incDec)("AsefaId"))
    End Sub

    Private Sub HosefMishtatfimBaAsefa()
        ' ds, sql and da are the same class-level fields KodAsefaChadasha used just before.
        ' Clearing drops the meeting rows it loaded.
        ds.Clear()
        sql = "SELECT NechesId, AsefaId, MishtatefName FROM tblAsefaMishtatfim"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HosefMishtatfimBaAsefa")
        Dim myConn As New OleDbCommandBuilder(da)

        Dim Row As DataRow
        Dim ictr As Integer

        ' One row per participant name, in list order.
        For ictr = 0 To lstMishtatfim.Items.Count - 1
            Row = ds.Tables("HosefMishtatfimBaAsefa").NewRow
            Row("NechesId") = NechesIdChoose
            Row("AsefaId") = AsefaIdChadasha
            ' Stores the displayed text, so participants are kept by name, not by tenant id.
            Row("MishtatefName") = lstMishtatfim.Items(ictr).ToString
            ds.Tables("HosefMishtatfimBaAsefa").Rows.Add(Row)
            ' Update runs inside the loop. Rows already sent are Unchanged, so each pass inserts
            ' only the row just added. Three participants give three single inserts.
            da.Update(ds, "HosefMishtatfimBaAsefa")
        Next

    End Sub

    Private Sub btnAsefaSave_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaSave.MouseLeave
        ' Same hover effect as the other buttons, using the shared images on frmNeches.
        btnAsefaSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefaSave_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnAsefaSave.MouseMove
        btnAsefaSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaSave.Cursor = Cursors.Hand
    End Sub

#End Region


#Region " כפתור מחיקה "

    ''' <summary>
    ''' Asks for confirmation by showing the selected meeting's date and subject, then deletes the
    ''' participant rows and the meeting row for AsefaIdChoose.
    ''' </summary>
    Private Sub btnAsefaDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaDelete.Click
        Dim MyMessage As String = ""
        MyMessage = MyMessage & "אזהרה" & vbNewLine
        MyMessage = MyMessage & "" & vbNewLine
        MyMessage = MyMessage & "פעולה זו תבצע מחיקה של" & vbNewLine
        MyMessage = MyMessage & "אסיפת דיירים מתאריך: " & txtAdateChoose.Value.ToShortDateString() & vbNewLine
        MyMessage = MyMessage & "בנושא: " & txtSubjectCoose.Text & vbNewLine
        MyMessage = MyMessage & "" & vbNewLine
        MyMessage = MyMessage & "האם לבצע פעולה זו" & vbNewLine
        MyMessage = MyMessage & "" & vbNewLine

        Dim myMsg As Long
        ' MsgBox returns a MsgBoxResult. Yes is compared with vbYes; every other answer cancels.
        myMsg = MsgBox(MyMessage, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        If myMsg = vbYes Then

            ' Open is unconditional, so con must be closed on entry, as the other routines here
            ' leave it.
            con.Open()

            'מחיקת המשתתפים באסיפה
            dsDE.Clear()
            ' Participant rows are deleted before their meeting, so no participant rows are left
            ' pointing at a meeting that is gone.
            sqlDE = "DELETE FROM tblAsefaMishtatfim WHERE AsefaId = " & AsefaIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill runs the DELETE command. The command returns no result set, so no table is
            ' added to dsDE.
            daDE.Fill(dsDE, "MechakMishtatfim")


            'מחיקת האסיפה עצמה לפי הקוד הנל
            dsDE.Clear()
            ' The meeting row itself is deleted by the same id, after its participants.
            sqlDE = "DELETE FROM tblAsefa WHERE AsefaId = " & AsefaIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakAsefa")

            con.Close()
            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            Me.Close()

            ' Like saving, the action is logged in Peilut only after the delete succeeds.
            Peilut = Peilut & "מחק אסיפת דיירים" & vbNewLine
        Else
            MsgBox("פעולת מחיקת האסיפה בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
            Exit Sub
        End If
    End Sub

    Private Sub btnAsefaDelete_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaDelete.MouseLeave
        btnAsefaDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefaDelete_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnAsefaDelete.MouseMove
        btnAsefaDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaDelete.Cursor = Cursors.Hand
    End Sub

#End Region

#Region " כפתור הדפסה - אסיפה נוכחית "

    Private Sub btnAsefaPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaPrint.Click
        Me.Cursor = Cursors.WaitCursor

        ' A single-row table carries the two long texts, the message and the participant list
        ' joined by line breaks. Short values go in as parameters.
        Dim dtAsefa As New Data.DataTable

        With dtAsefa
            .Columns.Add("Message")
            .Columns.Add("Mishtatfim")
        End With

        Dim _Message As String = txtMessageChoose.Text
        Dim _Mishtatfim As String = txtMishtatfim.Text

        dtAsefa.Rows.Add(_Message, _Mishtatfim)

        frmReview.rpvAsefa.LocalReport.DataSources.Item(0).Value = dtAsefa

        ' Upper bound 11 gives twelve slots, 0 to 11, one per report parameter below.
        Dim MyRptParam(11) As ReportParameter

        ' In .NET custom formats "/" is the culture's date separator, so "dd/MM/yyyy" prints
        ' slashes only where the culture uses them.
        MyRptParam(0) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        MyRptParam(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        MyRptParam(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        MyRptParam(3) = New ReportParameter("Subject", txtSubjectCoose.Text, True)
        MyRptParam(4) = New ReportParameter("ADate", txtAdateChoose.Value.ToString("dd/MM/yyyy"), True)
        MyRptParam(5) = New ReportParameter("Bead", lblBead.Text, True)
        MyRptParam(6) = New ReportParameter("Neged", lblNeged.Text, True)
        MyRptParam(7) = New ReportParameter("Nidcha", lblNidcha.Text, True)
        ' These values come from the labels filled by HatzegPirteyAsefa, so this prints the
        ' meeting last displayed.
        MyRptParam(8) = New ReportParameter("Huskam", lblHuskamChoose.Text, True)
        MyRptParam(9) = New ReportParameter("SachMishtatfim", lblSachMishtatfimChoose.Text, True)
        MyRptParam(10) = New ReportParameter("VaadMember", lblVaadMemberChoose.Text, True)
        MyRptParam(11) = New ReportParameter("Logo", LogoImage, True)

        frmReview.rpvAsefa.LocalReport.EnableExternalImages = True
        frmReview.rpvAsefa.LocalReport.SetParameters(MyRptParam)

        ' Value 3 goes with the meeting report rpvAsefa, where the tenant list used 1 with
        ' rpvDayarim.
        ReviewIndicator = 3
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub btnAsefaPrint_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaPrint.MouseLeave
        btnAsefaPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefaPrint_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnAsefaPrint.MouseMove
        btnAsefaPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaPrint.Cursor = Cursors.Hand
    End Sub

#End Region

#Region " כפתור אסיפה חדשה "

    ''' <summary>
    ''' Switches the form from browsing meetings to entering one: the browse panel and its buttons
    ''' are hidden, and both lists are emptied before the entry panel is filled.
    ''' </summary>
    Private Sub btnAsefaNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaNew.Click
        tlpAsefotDayarim.Visible = False
        btnAsefaNew.Visible = False
        btnAsefaPrint.Visible = False
        btnAsefaEmail.Visible = False
        btnAsefaDelete.Visible = False
        lblPeula.Text = "בחר את הדיירים המשתתפים באסיפה ותעד את פרטי האסיפה"
        lstDayarim.Items.Clear()
        lstMishtatfim.Items.Clear()
        ' Shown before the list is filled: Mono scrolls a list it has not laid out past its first resident.
        tlpAsefatDayarimNew.Visible = True
        HosefDayarimLaReshima()
        ' The defaults match what saving expects: today's date, empty subject and message, zero
        ' counts and approval set to yes.
        txtAdate.Value = Today.Date
        txtSubject.Text = ""
        txtMessage.Text = ""
        lblSachMishtatfim.Text = "0"
        txtBead.Text = "0"
        txtNeged.Text = "0"
        txtNidcha.Text = "0"
        cmbHuskam.Text = "כן"
        ' The committee member combo is refilled each time the entry panel opens.
        HosefShemotVaadMembersToCombo()
        ' The save button is shown only now, after every field has its default.
        btnAsefaSave.Visible = True
    End Sub

    Private Sub btnAsefaNew_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaNew.MouseLeave
        btnAsefaNew.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaNew.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefaNew_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnAsefaNew.MouseMove
        btnAsefaNew.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaNew.Cursor = Cursors.Hand
    End Sub

#End Region


#Region " הצגת נתוני אסיפה קיימת "

    ''' <summary>
    ''' Loads the meeting in AsefaIdChoose into the display controls, then builds a text of its
    ''' participant names, one per line.
    ''' </summary>
    Private Sub HatzegPirteyAsefa()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        dsSH.Clear()
        sqlSH = "SELECT AsefaId,NechesId,ADate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa WHERE AsefaId = " & AsefaIdChoose
        daSH = New OleDbDataAdapter(sqlSH, con)
        daSH.Fill(dsSH, "HatzegPirteyAsefa")

        ' The meeting must exist and its fields must hold values: Rows(0) fails on no match, and a
        ' DBNull does not convert for these properties.
        txtAdateChoose.Value = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("ADate")
        txtSubjectCoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Subject")
        txtMessageChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Message")
        lblSachMishtatfimChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("SachMishtatfim")
        lblBead.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Bead")
        lblNeged.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Neged")
        lblNidcha.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Nidcha")
        lblHuskamChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("Huskam")
        lblVaadMemberChoose.Text = dsSH.Tables("HatzegPirteyAsefa").Rows(0)("YoshevRoshVaad")

        'הצגת שמות המשתתפים באסיפה
        Dim MishtatfimName As String = ""

        ' dsSH is reused. Clear empties the meeting table already read, and the participants go
        ' into a second table.
        dsSH.Clear()
        sqlSH = "SELECT AsefaId,MishtatefName FROM tblAsefaMishtatfim WHERE AsefaId = " & AsefaIdChoose
        daSH = New OleDbDataAdapter(sqlSH, con)
        daSH.Fill(dsSH, "HatzegMishtatfim")

        MaxRowsSH = dsSH.Tables("HatzegMishtatfim").Rows.Count
        ' The index starts at -1 and is raised before each read. With 3 rows it reads 0, 1 and 2
        ' and stops at 2. With 0 rows the stop value is -1, so the loop never runs and the text
        ' stays empty.
        incDecSH = -1

        Do Until incDecSH = MaxRowsSH - 1
            incDecSH = incDecSH + 1
            ' Each name is followed by vbNewLine, so the finished text also ends with a line
            ' break.
            MishtatfimName = MishtatfimName & dsSH.Tables("HatzegMishtatfim").Rows(incDecSH)("MishtatefName") & vbNewLine
        Loop

        txtMishtatfim.Text = MishtatfimName

        con.Close()
    End Sub

    Private Sub btnAsefaEmail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaEmail.Click
        ' The email form opens modally, so this form waits until it is closed.
        frmEmail.ShowDialog()
    End Sub

    Private Sub btnAsefaEmail_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles btnAsefaEmail.MouseLeave
        ' Same hover effect again: blue image on leave, green image and hand cursor on move.
        btnAsefaEmail.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnAsefaEmail.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefaEmail_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles btnAsefaEmail.MouseMove
        btnAsefaEmail.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnAsefaEmail.Cursor = Cursors.Hand
    End Sub


#End Region


End Class
