' Runs the letters section of the residents form. Choosing a resident in dtgDayarimLetter loads
' that resident's rows from tblLetter into dtgLettersHistory. Choosing a history row fills the
' detail fields, and those fields supply the letter that is printed through frmReview or deleted
' by LetterIdChoose. New-letter mode swaps the history controls for tlpDayarNewLetter, and Save
' inserts a row built from the new-letter fields. Handlers share the connection con, the
' module-level datasets and adapters (dsNW, daNW, dsDE), and the Peilut action log, which gets a
' line after each completed action.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.Sql
Imports Microsoft.Reporting.WinForms
Imports System.Management

Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

#Region "Letters"

    ''' <summary>
    ''' Builds a one-row table from the history detail fields, puts it into the first data source of
    ''' frmReview's letter report, sets the report parameters, and then shows the report modally.
    ''' </summary>
    Private Sub btnLetterPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnLetterPrint.Click
        Me.Cursor = Cursors.WaitCursor

        'Organize local report datasource
        Dim dt As New DataTable
        ' The columns are untyped, so every value goes in as text, and the single row always
        ' describes the letter currently shown in the detail fields.
        With dt
            .Columns.Add("Ldate")
            .Columns.Add("To")
            .Columns.Add("Message")
        End With

        ' The picker's DateTime is turned into a String by implicit conversion, so its format
        ' follows the current culture rather than the dd/MM/yyyy format used for PrintDate.
        Dim Ldate As String = txtLdateHistory.Value
        Dim LTo As String = txtToHistory.Text
        Dim LMessage As String = txtTochenHistory.Text

        dt.Rows.Add(Ldate, LTo, LMessage)

        ' Item(0) replaces the value of a data source the report must already have, and indexing
        ' throws if the collection is empty.
        frmReview.rpvLetter.LocalReport.DataSources.Item(0).Value = dt

        'Load parameters and set report
        Dim pg(5) As ReportParameter
        ' Day and month are padded to two digits and the year has four digits.
        pg(0) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        pg(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        pg(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        pg(3) = New ReportParameter("ToDayar", LTo, True)
        pg(4) = New ReportParameter("LDate", Ldate, True)
        pg(5) = New ReportParameter("Logo", LogoImage, True)
        ' Logo is passed as the string LogoImage, and the local report renders externally
        ' referenced images only when this flag is true, so it is set before SetParameters.
        frmReview.rpvLetter.LocalReport.EnableExternalImages = True
        frmReview.rpvLetter.LocalReport.SetParameters(pg)

        ReviewIndicator = 2
        frmReview.ShowDialog()
        ' Disposing the default instance makes the next use of frmReview create a fresh form, so
        ' this report's data source and parameters do not carry over to the next call.
        frmReview.Dispose()

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each button in this region has the same hover pair: MouseMove borrows the green round image
    ''' from frmNeches with a hand cursor, and MouseLeave restores the blue image and the default
    ''' cursor.
    ''' </summary>
    Private Sub btnLetterPrint_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnLetterPrint.MouseLeave
        btnLetterPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnLetterPrint_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnLetterPrint.MouseMove
        btnLetterPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterPrint.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterEmail_Click(sender As System.Object, e As System.EventArgs) Handles btnLetterEmail.Click
        ' Opens the email dialog modally, and nothing from the selected letter is passed to it
        ' here.
        frmEmail.ShowDialog()
    End Sub

    Private Sub btnLetterEmail_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnLetterEmail.MouseLeave
        btnLetterEmail.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterEmail.Cursor = Cursors.Default
    End Sub

    Private Sub btnLetterEmail_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnLetterEmail.MouseMove
        btnLetterEmail.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterEmail.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Switches to new-letter mode by hiding the history panel and the four action buttons. Save
    ''' becomes visible only after LoadDayarimForNewLetter returns, so it stays hidden if that call
    ''' throws.
    ''' </summary>
    Private Sub btnLetterNew_Click(sender As System.Object, e As System.EventArgs) Handles btnLetterNew.Click
        tlpDayarimLetters.Visible = False
        btnLetterPrint.Visible = False
        btnLetterEmail.Visible = False
        btnLetterNew.Visible = False
        btnLetterDelete.Visible = False
        tlpDayarNewLetter.Visible = True
        LoadDayarimForNewLetter()
        btnLetterSave.Visible = True
    End Sub

    Private Sub btnLetterNew_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnLetterNew.MouseLeave
        btnLetterNew.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterNew.Cursor = Cursors.Default
    End Sub

    Private Sub btnLetterNew_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnLetterNew.MouseMove
        btnLetterNew.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterNew.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnLetterDelete.Click
        ' The date in the prompt comes from txtLdateHistory, while the row deleted is
        ' LetterIdChoose; dtgLettersHistory_CellEnter sets both from the same grid row.
        Dim msg As String = ""
        msg += "אזהרה" + vbNewLine
        msg += vbNewLine
        msg += "פעולה זו תבצע מחיקה של" + vbNewLine
        msg += "מכתב לדייר מתאריך: " + txtLdateHistory.Value.ToShortDateString() + vbNewLine
        msg += vbNewLine
        msg += "האם לבצע פעולה זו" + vbNewLine
        msg += vbNewLine

        Dim ansMikza As Long
        ' The flags add together to give Yes/No buttons, a critical icon, and right-aligned,
        ' right-to-left text; only a Yes answer deletes.
        ansMikza = MsgBox(msg, vbYesNo + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "מחיקה")
        If ansMikza = vbYes Then
            Try
                con.Open()

                dsDE.Clear()
                sqlDE = "DELETE FROM tblLetter WHERE letterId = " & LetterIdChoose
                daDE = New OleDbDataAdapter(sqlDE, con)
                ' Fill runs the DELETE statement. The statement returns no rows, so MechakLetter
                ' receives no rows and the call only executes the command.
                daDE.Fill(dsDE, "MechakLetter")

            Finally
                ' The connection closes even if the delete throws; the exception then leaves the
                ' handler, so the success message, the form close and the log line are skipped.
                con.Close()
            End Try

            MsgBox("המחיקה בוצעה בהצלחה", vbInformation, "מחיקה")

            ' Close does not end this handler, so the log line below is still appended after the
            ' form closes.
            Me.Close()

            'Maarechet peilut
            Peilut += "מחק מכתב לדייר" & vbNewLine
        Else
            MsgBox("פעולת מחיקת המכתב בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If
    End Sub

    Private Sub btnLetterDelete_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnLetterDelete.MouseLeave
        btnLetterDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnLetterDelete_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnLetterDelete.MouseMove
        btnLetterDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterDelete.Cursor = Cursors.Hand
    End Sub

    Private Sub btnLetterSave_Click(sender As System.Object, e As System.EventArgs) Handles btnLetterSave.Click
        ' Only null or empty content is rejected; content made only of spaces passes.
        If String.IsNullOrEmpty(txtTochenLetterNew.Text) Then
            MsgBox("תוכן המכתב ריק, נא להוסיף", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtTochenLetterNew.Focus()
            Exit Sub
        End If

        dsNW.Clear()
        ' The whole table is loaded to give the adapter a schema. LetterId is left out of the
        ' column list, so the new row supplies no value for it.
        sqlNW = "SELECT DayarId,NechesId,Ldate,ToLetter,TochenLetter FROM tblLetter"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "LetterSave")
        ' The command builder derives the INSERT from this single-table SELECT when Update runs;
        ' it must exist before Update is called.
        Dim ocbNW As New OleDbCommandBuilder(daNW)

        Dim newRowNW As DataRow = dsNW.Tables("LetterSave").NewRow()

        ' DayarIdLetter is whatever either resident grid's CellEnter stored last, and NechesId is
        ' taken from NechesIdChoose.
        newRowNW("DayarId") = DayarIdLetter
        newRowNW("NechesId") = NechesIdChoose
        ' The date is stored as a culture-dependent short-date string, not as a DateTime.
        newRowNW("Ldate") = txtLdate.Value.ToShortDateString()
        newRowNW("ToLetter") = txtToLetterNew.Text
        newRowNW("TochenLetter") = txtTochenLetterNew.Text

        dsNW.Tables("LetterSave").Rows.Add(newRowNW)
        ' Update sends the one Added row as an INSERT and opens the closed connection for the call
        ' itself.
        daNW.Update(dsNW, "LetterSave")

        con.Close()

        MsgBox("המכתב החדש נשמר  בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "מכתב חדש לדייר")
        Me.Close()

        'Maarechet peilut
        Peilut += "שמר מכתב דייר חדש" & vbNewLine

    End Sub

    Private Sub btnLetterSave_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnLetterSave.MouseLeave
        btnLetterSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnLetterSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnLetterSave_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnLetterSave.MouseMove
        btnLetterSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnLetterSave.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgDayarimLetter_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarimLetter.CellEnter
        ' CurrentRow is read before the Try, so if it is Nothing the exception is not handled by
        ' the Catch below.
        Dim rowClick As Integer = Me.dtgDayarimLetter.CurrentRow.Index
        Try
            ' If a cell value is null, ToString fails and the Catch below reports it.
            ' The history is then not loaded for that row.
            DayarIdLetter = dtgDayarimLetter.Item(0, rowClick).Value.ToString()

            ' The string is converted to Long implicitly, so non-numeric text raises an error here,
            ' which the Catch below also reports.
            NechesIdLetter = dtgDayarimLetter.Item(1, rowClick).Value.ToString()

            ' HatzegLetterHistory builds its query from the DayarIdLetter value just set.
            HatzegLetterHistory()
        Catch ex As Exception
            ' Closes the connection if the history load failed after opening it, and hides the
            ' controls that act on a selected letter.
            If con.State = ConnectionState.Open Then con.Close()
            dtgLettersHistory.Visible = False
            btnLetterPrint.Visible = False
            btnLetterEmail.Visible = False
            btnLetterDelete.Visible = False
            MsgBox(ex.Message, MsgBoxStyle.Critical, "שגיאה")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the connection only if it is closed and loads the chosen resident's letters with the
    ''' newest first. The grid's column positions follow the SELECT order, and
    ''' dtgLettersHistory_CellEnter reads cells 0, 3, 4 and 5, so reordering the SELECT changes what
    ''' both methods see.
    ''' </summary>
    Private Sub HatzegLetterHistory()
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        ' Clearing empties every table in dsNW, including the LetterSave table used by Save,
        ' before the new rows are filled in.
        dsNW.Clear()
        sqlNW = "SELECT LetterId,DayarId,NechesId,Ldate,ToLetter,TochenLetter FROM tblLetter WHERE (DayarId = " & DayarIdLetter & ") ORDER BY Ldate DESC"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "LetterHistory")

        MaxRowsNW = dsNW.Tables("LetterHistory").Rows.Count
        ' With no letters, only the New button stays visible, and the method closes the connection
        ' and returns before binding, so the grid keeps its previous source but is hidden.
        If MaxRowsNW = 0 Then
            lblLettersNote.Text = "אין מכתבים להצגה "
            btnLetterNew.Visible = True
            btnLetterPrint.Visible = False
            btnLetterEmail.Visible = False
            btnLetterDelete.Visible = False
            dtgLettersHistory.Visible = False
            txtToHistory.Visible = False
            txtLdateHistory.Visible = False
            txtTochenHistory.Visible = False
            con.Close()
            Exit Sub
        Else
            lblLettersNote.Text = "היסטוריית מכתבים לדייר"
            btnLetterNew.Visible = True
            btnLetterPrint.Visible = True
            btnLetterEmail.Visible = True
            btnLetterDelete.Visible = True
            dtgLettersHistory.Visible = True
            txtToHistory.Visible = True
            txtLdateHistory.Visible = True
            txtTochenHistory.Visible = True
            With dtgLettersHistory
                ' Binding generates one column per SELECT column, which is why the formatting
                ' below can address columns by index.
                .DataSource = dsNW.Tables("LetterHistory")
                .Columns(0).HeaderText = "קוד מכתב"
                .Columns(0).Visible = False
                .Columns(1).HeaderText = "קוד דייר"
                .Columns(1).Visible = False
                .Columns(2).HeaderText = "קוד נכס"
                .Columns(2).Visible = False
                .Columns(3).HeaderText = "תאריך"
                .Columns(3).Width = 70
                .Columns(3).ReadOnly = True
                .Columns(4).HeaderText = "לכבוד"
                .Columns(4).Width = 100
                .Columns(4).ReadOnly = True
                .Columns(5).HeaderText = "תוכן הודעה"
                .Columns(5).Width = 350
                .Columns(5).ReadOnly = True
            End With
            con.Close()
        End If
    End Sub

    Private Sub dtgLettersHistory_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgLettersHistory.CellEnter
        ' Unlike the resident grid, this handler has no Try, so a null cell throws out of the
        ' event.
        Dim rowClick As Integer = Me.dtgLettersHistory.CurrentRow.Index

        LetterIdChoose = dtgLettersHistory.Item(0, rowClick).Value.ToString()
        ' Assigning the cell text to the picker's Value converts it to a Date by implicit
        ' conversion, so text that does not parse as a date raises an error here.
        txtLdateHistory.Value = dtgLettersHistory.Item(3, rowClick).Value.ToString()
        txtToHistory.Text = dtgLettersHistory.Item(4, rowClick).Value.ToString()
        txtTochenHistory.Text = dtgLettersHistory.Item(5, rowClick).Value.ToString()
    End Sub

    Private Sub dtgLetterNew_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgLetterNew.CellEnter
        Dim rowClick As Integer = Me.dtgLetterNew.CurrentRow.Index

        DayarIdLetter = dtgLetterNew.Item(0, rowClick).Value.ToString()
        NechesIdLetter = dtgLetterNew.Item(1, rowClick).Value.ToString()
        ' The To field is prefilled with a fixed label followed by the values of columns 2 and 3,
        ' separated by a dash.
        txtToLetterNew.Text = "דירה " & dtgLetterNew.Item(2, rowClick).Value.ToString() & " - " & dtgLetterNew.Item(3, rowClick).Value.ToString()
    End Sub

#End Region

    Private Sub dtgAsefotDayarimList_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgAsefotDayarimList.CellContentClick

    End Sub

    Private Sub dtgAsefotDayarimList_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgAsefotDayarimList.CellEnter
        Dim rowClick As Integer = Me.dtgAsefotDayarimList.CurrentRow.Index
        Try
            ' As in the residents grid, a null id cell is reported by the Catch below, and the
            ' details are not reloaded.
            AsefaIdChoose = dtgAsefotDayarimList.Item(0, rowClick).Value.ToString()

            ' AsefaIdChoose is set first so that HatzegPirteyAsefa runs with the newly selected
            ' id.
            HatzegPirteyAsefa()
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "שגיאה")
        End Try
    End Sub

    Private Sub btnVideo_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click
        ' The log line is appended only after NavigateWebURL returns without throwing.
        NavigateWebURL(VideoNativ, "default") 'Open website
        Peilut += "הציג וידאו בנושא דיירים" & vbNewLine
    End Sub
End Class
