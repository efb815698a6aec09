' Lets the user pick an existing tblNeches record to make active, add a new one, or delete one
' along with every row keyed to it, with the mode taken from Variables.NechesPeulaIndikator at
' load. Every query runs on one OleDb connection: selects and inserts share the ds/da pair,
' deletes share dsDL/daDL, and each helper clears its dataset before filling a freshly named
' table. The grid's CellEnter handler stores the selected row's id and address in fields that the
' activate and delete buttons later read. Saving inserts the record, reads back its new id, then
' seeds default rows in five related tables with that id. Activating and deleting both end by
' writing the active address and city onto frmMain's labels, and activating, saving, deleting and
' opening the video each append a line to Variables.Peilut.
Imports System.Data.OleDb
Public Class frmNeches
    
    ''' <summary>
    ''' One connection for the whole form. LoadNechasimList and NechesNivchar open and close it
    ''' themselves, while the insert and delete helpers expect btnSave_Click or btnDelete_Click to
    ''' have opened it, so the self-opening methods must only be called while it is closed.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' Shared by every select and insert: each method clears it, replaces da and sql, and fills a
    ''' table under its own name, so nothing kept here outlives the next call.
    ''' </summary>
    Private ds As New DataSet
    Private da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' Separate dataset and adapter pair used only by the Delete* helpers.
    ''' </summary>
    Private dsDL As New DataSet
    Private daDL As New OleDbDataAdapter
    Dim sqlDL As String
    Dim incDecDL As Integer
    Dim MaxRowsDL As Integer
    ''' <summary>
    ''' Set by dtgNechasim_CellEnter from the hidden id column; read by btnHafel_Click and by every
    ''' Delete* helper as the query parameter.
    ''' </summary>
    Dim NechesIdFromGrid As Long
    ''' <summary>
    ''' Filled by KodNechesChadash and written as the NechesId of each seeded default row.
    ''' </summary>
    Dim NechesIdChadash As Long
    Dim AddressFromGrid As String
    Dim CityFromGrid As String
    Dim ZipFromGrid As String
    ''' <summary>
    ''' Pieces of the first-run summary text assembled in btnSave_Click.
    ''' </summary>
    Dim HarshamaFullAddress As String
    Dim HarshamaSochen As String
    Dim HarshamaDate As String
    Dim HarshamaHakol As String

    Private Sub frmNeches_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string is provider and source joined together, so both must be set before
        ' this form loads.
        con.ConnectionString = Variables.DbProvider + Variables.DbSource
        Hagdarot()
        ' With KnisaRishona equal to 1 the form runs as a first-run step: no cancel button, a
        ' borderless window, and the instruction label built below.
        If Variables.KnisaRishona = 1 Then
            btnBitul.Visible = False
            lblPaamRishona.Text = ""
            lblPaamRishona.Text = lblPaamRishona.Text + "לאחר השלמת פרטי הנכס לחץ שמור והמתן עוד מספר שניות להשלמת הפעלת התוכנה." + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + "לאחר מכן יש לאשר התקנת Microsoft Report ליצירת דוחות" + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + "**   חשוב מאד: נא להמתין עד לסיום ההתקנה   ***" + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + "בסיום ההתקנה, ניתן יהיה כבר להתחיל בהוספת דיירים" + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + vbCrLf
            lblPaamRishona.Text = lblPaamRishona.Text + "בהצלחה" + vbCrLf
            lblPaamRishona.Visible = True
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Else
            btnBitul.Visible = True
            lblPaamRishona.Visible = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        End If

        ' Hagdarot has hidden every button and panel, so each mode turns on only its own: 1 shows
        ' the grid with btnHafel, 2 shows the entry panel with btnSave, 3 shows the grid with
        ' btnDelete. Any other value leaves them all hidden.
        Select Case Variables.NechesPeulaIndikator
            Case 1
                btnHafel.Visible = True
                lblPeula.Text = "בחר מהטבלה את הנכס הדרוש להפעלה"
                tlpNechasim.Visible = True
                lblResultFromTavla.Visible = True
                LoadNechasimList()
            Case 2
                btnSave.Visible = True
                lblPeula.Text = "נא מלא את השדות שלפניך להפעלת נכס חדש"
                tlpNechesChadash.Visible = True
                txtAddress.Focus()
            Case 3
                btnDelete.Visible = True
                lblPeula.Text = "בחר מהטבלה את הנכס אותו הינך מעונין למחוק"
                tlpNechasim.Visible = True
                lblResultFromTavla.Visible = True
                LoadNechasimList()
        End Select

    End Sub

    ''' <summary>
    ''' Resets the form to its hidden state before a mode is chosen; the zip box starts at five
    ''' zeros so it passes the length check in btnSave_Click if left untouched.
    ''' </summary>
    Private Sub Hagdarot()
        btnSave.Visible = False
        btnDelete.Visible = False
        btnHafel.Visible = False
        tlpNechesChadash.Visible = False
        tlpNechasim.Visible = False
        lblResultFromTavla.Visible = False

        txtAddress.Text = ""
        txtCity.Text = ""
        txtZip.Text = "00000"
    End Sub

    Private Sub LoadNechasimList()
        con.Open()
        ds.Clear()

        sql = "SELECT NechesId,Address,City,Zip FROM tblNeches ORDER BY Address,City"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechasimList")

        'SET UP DATA GRID =================================================================================>
        With dtgNechasim
            .DataSource = ds.Tables("NechasimList")
            ' Column order follows the SELECT list; column 0 holds NechesId and is hidden, but
            ' CellEnter still reads it by index.
            .Columns(0).HeaderText = "קוד נכס"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "כתובת"
            ' The address column takes what is left after a 260-pixel allowance, e.g. a 700-pixel
            ' grid gives it 440.
            .Columns(1).Width = .Width - 260
            .Columns(1).ReadOnly = True
            .Columns(2).HeaderText = "עיר"
            .Columns(2).Width = 120
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "מיקוד"
            .Columns(3).Width = 60
            .Columns(3).ReadOnly = True

        End With
        ' With exactly one building there is nothing to choose between, and deleting it would
        ' leave none. So modes 1 and 3 close the form in that case, except for the reload right
        ' after a delete, when NechesNimchak is already 1.
        MaxRows = ds.Tables("NechasimList").Rows.Count
        If MaxRows = 1 Then
            If Variables.NechesPeulaIndikator = 3 And Variables.NechesNimchak = 0 Then
                MsgBox("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת מחיקת נכס", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "קיים נכס אחד בלבד")
                con.Close()
                Me.Close()
            End If
            If Variables.NechesPeulaIndikator = 1 Then
                MsgBox("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת בחירת נכס", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "קיים נכס אחד בלבד")
                con.Close()
                Me.Close()
            End If
        End If
        ' Close on an OleDb connection that is already closed raises no error, so this line also
        ' runs safely after the early branches above.
        con.Close()
    End Sub

    Private Sub btnHafel_Click(sender As Object, e As EventArgs) Handles btnHafel.Click

        ' Uses whatever row CellEnter last stored; the id goes to Variables.NechesIdChoose, which
        ' NechesNivchar reads.
        Variables.NechesIdChoose = NechesIdFromGrid
        NechesNivchar()
        Variables.Peilut = Variables.Peilut + "הפעיל נכס קיים" + vbCrLf

        Me.Close()

    End Sub

    ''' <summary>
    ''' Loads the record named by Variables.NechesIdChoose and copies its Address and City onto
    ''' frmMain. Rows(0) assumes the id exists; an id with no row makes the indexer throw before the
    ''' connection is closed.
    ''' </summary>
    Private Sub NechesNivchar()
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblNeches WHERE NechesId = ?"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = Variables.NechesIdChoose
        da.Fill(ds, "NechesNivchar")

        My.Forms.frmMain.lblAddress.Text = ds.Tables("NechesNivchar").Rows(0).Item("Address")
        My.Forms.frmMain.lblCity.Text = ds.Tables("NechesNivchar").Rows(0).Item("City")

        con.Close()
    End Sub

    ''' <summary>
    ''' Hover effect repeated for every button on the form: MouseMove borrows the green image from
    ''' btnLightGreenRound, MouseLeave restores the blue one from btnLightBlueRound.
    ''' </summary>
    Private Sub btnHafel_MouseLeave(sender As Object, e As EventArgs) Handles btnHafel.MouseLeave
        btnHafel.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnHafel.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnHafel_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHafel.MouseMove
        btnHafel.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnHafel.Cursor = Cursors.Hand
    End Sub

    Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgNechasim_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgNechasim.CellContentClick

    End Sub

    ''' <summary>
    ''' Fires whenever the current cell changes, so the stored fields follow the highlighted row.
    ''' Cell values are read as strings, and the id string is converted implicitly to Long.
    ''' </summary>
    Private Sub dtgNechasim_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgNechasim.CellEnter
        Dim currentrow As Integer = dtgNechasim.CurrentRow.Index
        Dim ResultFromTavla As String

        NechesIdFromGrid = dtgNechasim.Item(0, currentrow).Value.ToString
        AddressFromGrid = dtgNechasim.Item(1, currentrow).Value.ToString
        CityFromGrid = dtgNechasim.Item(2, currentrow).Value.ToString
        ZipFromGrid = dtgNechasim.Item(3, currentrow).Value.ToString
        ResultFromTavla = "הנכס שנבחר מהטבלה הוא: " + AddressFromGrid + " " + CityFromGrid + ", " + ZipFromGrid
        lblResultFromTavla.Text = ResultFromTavla

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Address and city must be non-empty; text made only of spaces still passes
        ' String.IsNullOrEmpty.
        If String.IsNullOrEmpty(txtAddress.Text) Or String.IsNullOrEmpty(txtCity.Text) Then
            MsgBox("שם רחוב ושם עיר הם שדות חובה", MsgBoxStyle.Critical, "שגיאה")
            txtAddress.Focus()
            Exit Sub
        End If

        ' Only the length is tested: "1234" fails, while "12345" and the default "00000" pass.
        If Not Len(txtZip.Text) = 5 Then
            MsgBox("אורך שדה מיקוד חייב להיות 5 ספרות. במידה ולא ידוע המיקוד יש להקליד 5 אפסים", MsgBoxStyle.Critical, "שגיאה")
            txtZip.Focus()
            Exit Sub
        End If

        con.Open()
        ds.Clear()

        ' The select lists the columns to insert; OleDbCommandBuilder derives the INSERT from it,
        ' so a column missing here cannot be set on the new row. The fill reads every existing
        ' record first.
        sql = "SELECT Address,City,Zip,VaadEmail FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesChadash")

        Dim odc As New OleDbCommandBuilder(da)
        Dim dr As DataRow

        dr = ds.Tables("NechesChadash").NewRow()
        dr("Address") = txtAddress.Text
        dr("City") = txtCity.Text
        dr("Zip") = txtZip.Text
        ' The form has no field for this column, so a fixed text is stored.
        dr("VaadEmail") = "vaademail"
        ds.Tables("NechesChadash").Rows.Add(dr)
        ' Update sends only the added row; the connection stays open so KodNechesChadash reads the
        ' id in this same session.
        da.Update(ds, "NechesChadash")
        ' The new id must be read before any seeding call, since each of them writes
        ' NechesIdChadash into its row.
        KodNechesChadash()
        HosefDayarChadash()
        HosefVMemberChadash()
        HosefSugTakbulChadash()
        HosefSugHotzaaChadash()
        HosefVcheshbonChadash()

        con.Close()
        MsgBox("הוספת הנכס החדש בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "נכס חדש")
        ' After a first-run save, a summary text is built and the report installer is started.
        If Variables.KnisaRishona = 1 Then
            Cursor = Cursors.WaitCursor
            '===== Harshama
            HarshamaDate = Variables.NihulRegStartDate & " עד " & Variables.NihulRegEndDate
            HarshamaFullAddress = txtAddress.Text + ", " + txtCity.Text + "  " + txtZip.Text
            HarshamaSochen = Variables.SochenFullName
            HarshamaHakol = ""
            ' Four lines joined by vbCrLf: the time of the save, the period from HarshamaDate, the
            ' full address, and HarshamaSochen.
            HarshamaHakol = HarshamaHakol + "הרשמה חדשה בוצעה ב " & Now & vbCrLf
            HarshamaHakol = HarshamaHakol + "החל מ: " + HarshamaDate + vbCrLf
            HarshamaHakol = HarshamaHakol + "למנוי בכתובת: " + HarshamaFullAddress + vbCrLf
            HarshamaHakol = HarshamaHakol + "שם סוכן: " + HarshamaSochen

            HafelReportViewerSetUp()
            Cursor = Cursors.Default
        End If
        
        Variables.Peilut = Variables.Peilut + "שמר נכס חדש" + vbCrLf
        Me.Close()
        
    End Sub

    Private Sub HafelReportViewerSetUp()
        Dim appstartpath As String = Variables.App_Path() + "\ReportInstaller.bat"
        ' The batch file is taken from the folder Variables.App_Path() returns; Wait is False, so
        ' the form goes on and closes without waiting for it.
        Shell(appstartpath, AppWinStyle.MinimizedFocus, False)
    End Sub

    ''' <summary>
    ''' Reads the id that the open connection assigned to the building just inserted. It comes
    ''' back as a single row, and that row's NechesId becomes NechesIdChadash. It must run after
    ''' da.Update in btnSave_Click on the same connection, or the new id is not available yet.
    ''' </summary>
    Private Sub KodNechesChadash()
        ds.Clear()

        sql = "SELECT @@IDENTITY AS NechesId"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodNechesChadash")
        MaxRows = ds.Tables("KodNechesChadash").Rows.Count
        ' One row normally comes back, giving MaxRows 1 and index 0; an empty result would give -1
        ' and the indexer would throw.
        incDec = MaxRows - 1

        NechesIdChadash = ds.Tables("KodNechesChadash").Rows(incDec).Item("NechesId")
    End Sub

    ''' <summary>
    ''' Each seeding helper follows one pattern on the open connection: fill the target table, let a
    ''' command builder derive the INSERT, add one row with NechesIdChadash and fixed default
    ''' values, then Update.
    ''' </summary>
    Private Sub HosefSugTakbulChadash()
        ds.Clear()

        sql = "SELECT NechesId, SugTakbul FROM tblSugTakbul"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "SugTakbul")
        Dim Cbr As New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("SugTakbul").NewRow()
        dr("NechesId") = NechesIdChadash
        dr("SugTakbul") = "ועד בית"
        ds.Tables("SugTakbul").Rows.Add(dr)
        da.Update(ds, "SugTakbul")
    End Sub

    Private Sub HosefVcheshbonChadash()
        ds.Clear()

        sql = "SELECT NechesId, ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Vcheshbon")
        Dim Cbr As New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("Vcheshbon").NewRow()
        dr("NechesId") = NechesIdChadash
        dr("ItratPticha") = "0"
        ' Today.Date is today with the time at midnight, used as the opening date.
        dr("PtichaDate") = Today.Date
        dr("BankNum") = "0"
        dr("SnifNum") = "0"
        dr("CheshbonNum") = "0"
        ds.Tables("Vcheshbon").Rows.Add(dr)
        da.Update(ds, "Vcheshbon")
    End Sub

    Private Sub HosefSugHotzaaChadash()
        ds.Clear()

        sql = "SELECT NechesId, SugHotzaa FROM tblSugHotzaa"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "SugHotzaa")
        Dim Cbr As New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("SugHotzaa").NewRow()
        dr("NechesId") = NechesIdChadash
        dr("SugHotzaa") = "שונות"
        ds.Tables("SugHotzaa").Rows.Add(dr)
        da.Update(ds, "SugHotzaa")
    End Sub

    Private Sub HosefDayarChadash()

        ds.Clear()

        sql = "SELECT NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, " &
              "Pel, Avoda, Email, Remark FROM tblDayarim;"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "nunu")
        Dim odc As New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("nunu").NewRow()
        dr("NechesId") = NechesIdChadash
        ' One placeholder tenant row for apartment 1, with fixed names and zeroed phone numbers.
        dr("DiraNum") = 1
        dr("Dayar1") = "אלמוני"
        dr("Dayar2") = "אלמונית"
        dr("Lname") = "פלוני"
        dr("Status") = "בעל בית"
        dr("Paeil") = "כן"
        dr("Tel") = "00-0000000"
        dr("Pel") = "000-0000000"
        dr("Avoda") = "00-0000000"
        dr("Email") = "None"
        dr("Remark") = "ללא הערות"
        ds.Tables("nunu").Rows.Add(dr)
        da.Update(ds, "nunu")
    End Sub

    Private Sub HosefVMemberChadash()

        ds.Clear()

        sql = "SELECT NechesId, VMemberName FROM tblVaadMembers;"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Vmembers")
        Dim odc As New OleDbCommandBuilder(da)
        Dim dr As DataRow
        dr = ds.Tables("Vmembers").NewRow()
        dr("NechesId") = NechesIdChadash
        dr("VMemberName") = "הנהלה"
        ds.Tables("Vmembers").Rows.Add(dr)
        da.Update(ds, "Vmembers")
    End Sub

    Private Sub btnSave_MouseLeave(sender As Object, e As EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnSave.Cursor = Cursors.Default
    End Sub

    Private Sub btnSave_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnSave.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Deletes after a Yes answer, using the fields last stored by CellEnter both for the warning
    ''' text and for the id.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Dim Msg As String
        Dim Ans As Long

        Msg = ""
        Msg = Msg + "אזהרה" + vbCrLf
        Msg = Msg + vbCrLf
        Msg = Msg + "פעולה זו תבצע מחיקה של" + vbCrLf
        Msg = Msg + AddressFromGrid + " " + CityFromGrid + ", " + ZipFromGrid + vbCrLf
        Msg = Msg + "כולל רשימת הדיירים, התקבולים, הוצאות, אסיפות הדיירים" + vbCrLf
        Msg = Msg + "וכל שאר הנתונים הקשורים לנכס זה" + vbCrLf
        Msg = Msg + vbCrLf
        Msg = Msg + "האם לבצע פעולה זו" + vbCrLf
        Msg = Msg + vbCrLf

        Ans = MsgBox(Msg, MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")
        If Ans = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            ' The Delete* helpers do not open the connection themselves, so it is opened once here
            ' for all twelve calls.
            con.Open()

            ' Rows keyed by NechesId are removed from each related table first, and the tblNeches
            ' record itself last.
            DeleteAsefot()
            DeleteMishtatfimBaAsefot()
            DeleteDayarim()
            DeleteLetters()
            DeleteGviya()
            DeleteVaadMembers()
            DeleteTakbulim()
            DeleteSugTakbul()
            DeleteHotzaot()
            DeleteSugHotzaa()
            DeleteVcheshbon()
            DeleteNeches()

            ' Closed before LoadNechasimList, which opens the connection on its own.
            con.Close()

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            ' With NechesNimchak at 1 the reload keeps the form open even when only one record
            ' remains; the first grid row then becomes the active record through NechesNivchar.
            Variables.NechesNimchak = 1
            LoadNechasimList()
            ' Row 0 follows ORDER BY Address,City, so the first remaining record by address, then
            ' city, becomes active.
            Variables.NechesIdChoose = dtgNechasim.Item(0, 0).Value.ToString
            NechesNivchar()
            Cursor = Cursors.Default
            Me.Close()
        Else
            MsgBox("פעולת מחיקת השעות בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
            Exit Sub
        End If
        ' Me.Close does not end this method, so the log line is appended after a confirmed delete;
        ' the No branch exits before it.
        Variables.Peilut = Variables.Peilut + "מחק נכס קיים" + vbCrLf
    End Sub

    ''' <summary>
    ''' Fill runs the DELETE text through the adapter's select command; no rows come back, so dsDL
    ''' stays empty and only the side effect matters. Every Delete* helper below shares this pattern
    ''' and the NechesIdFromGrid parameter.
    ''' </summary>
    Private Sub DeleteSugTakbul()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugTakbul WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakSugTakbul")
    End Sub

    Private Sub DeleteSugHotzaa()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugHotzaa WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakSugHotzaa")
    End Sub

    Private Sub DeleteVaadMembers()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVaadMembers WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakVaadMembers")
    End Sub

    Private Sub DeleteGviya()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblGviya WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakGviya")
    End Sub

    Private Sub DeleteLetters()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblLetter WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakLetters")
    End Sub
    Private Sub DeleteAsefot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblAsefa WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakAsefot")
    End Sub
    Private Sub DeleteMishtatfimBaAsefot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblAsefaMishtatfim WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakMishtatfimBaAsefot")
    End Sub
    Private Sub DeleteTakbulim()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblTakbulim WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakTakbulim")
    End Sub
    Private Sub DeleteVcheshbon()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVcheshbon WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakVcheshbon")
    End Sub
    Private Sub DeleteHotzaot()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblHotzaot WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakHotzaot")
    End Sub
    Private Sub DeleteDayarim()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblDayarim WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakDayarim")
    End Sub
    ''' <summary>
    ''' Removes the record itself; btnDelete_Click calls it after all the related tables.
    ''' </summary>
    Private Sub DeleteNeches()
        dsDL.Clear()
        sqlDL = "DELETE FROM tblNeches WHERE NechesId = ?"
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.SelectCommand.Parameters.Add("?", OleDbType.Integer).Value = NechesIdFromGrid
        daDL.Fill(dsDL, "MechakNeches")
    End Sub

    Private Sub btnDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand

    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        Variables.NavigateWebURL(Variables.VideoNativ, "default")
        Variables.Peilut = Variables.Peilut + "הציג וידאו על נכסים" + vbCrLf
    End Sub
End Class
