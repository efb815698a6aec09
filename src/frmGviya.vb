''' <summary>
''' Shows the yearly collection grid for the property in NechesIdChoose and lets the user tick paid
''' months, which are written to tblGviya as soon as a cell edit ends. On load it makes sure
''' tblGviya has a ChyuvItra column, fills the year combo and selects the current year. Each year
''' selection first recomputes ChyuvItra for every apartment of the property as SchumShnati minus
''' that year's tblTakbulim payments, then reloads the grid so it shows the new balances. The print
''' button copies the grid rows into a DataTable and hands it, with five parameters, to the report
''' viewer on frmReview.
''' </summary>
Public Class frmGviya

    ''' <summary>
    ''' Single connection shared by every query in the form; each method opens and closes it itself
    ''' or lets the data adapter do so.
    ''' </summary>
    Private con As New OleDb.OleDbConnection
    ''' <summary>
    ''' ds and da hold only the grid's data; the maintenance queries use dsGV and daGV so that
    ''' refilling them never disturbs the bound grid table.
    ''' </summary>
    Private ds As New DataSet
    Private da As New OleDb.OleDbDataAdapter
    Private sql As String
    Private incDec As Integer
    Private MaxRows As Integer

    ''' <summary>
    ''' Scratch data set reused by several queries in turn; every reuse starts with dsGV.Clear() so
    ''' a table filled in a loop holds only the current pass's rows.
    ''' </summary>
    Private dsGV As New DataSet
    Private daGV As New OleDb.OleDbDataAdapter
    Private sqlGV As String
    Private incDecGV As Integer
    Private MaxRowsGV As Integer

    ''' <summary>
    ''' ShanaNow is set by HaaleShanimLaCombo from the clock; ShanaUser is the year last picked in
    ''' cmbShana and is the one every query filters on.
    ''' </summary>
    Private ShanaNow As Long
    Private ShanaUser As Long

    ''' <summary>
    ''' Closing here undoes nothing: month flags were already saved by CellEndEdit and balances by
    ''' SikumChyuvItraLeDayarLefiShana.
    ''' </summary>
    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", vbMsgBoxRtlReading + vbInformation, "ביטול")
        Me.Close()
    End Sub


    ''' <summary>
    ''' The hover look is borrowed from images on frmNeches buttons, so that form's buttons must
    ''' have those images loaded.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub


    Private Sub btnBitul_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub frmGviya_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The order of the calls below matters: the ChyuvItra column must exist before balances
        ' are written, and HaaleShanimLaCombo must run before ShanaNow is read.
        con.ConnectionString = DbProvider & DbSource
        BdokEimSadeItratChovBeTblGviyaKayam()
        HaaleShanimLaCombo()
        cmbShana.Text = ShanaNow

    End Sub

    ''' <summary>
    ''' Probes for the ChyuvItra column by selecting it; a failing SELECT is taken to mean the
    ''' column is missing, so it is added and every existing row is set to 0.
    ''' </summary>
    Private Sub BdokEimSadeItratChovBeTblGviyaKayam()
        Try
            dsGV.Clear()
            sqlGV = "SELECT ChyuvItra FROM tblGviya"
            daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "BodekGviyaChyuvSade")
        Catch ex As Exception
            dsGV.Clear()
            ' Fill runs the ALTER statement through the select command; it returns no rows, the
            ' table is changed as a side effect.
            sqlGV = "ALTER TABLE tblGviya ADD COLUMN ChyuvItra MONEY"
            daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "HosefGviyaChyuvSade")

            dsGV.Clear()
            ' GviyaId is selected with the new column because the command builder needs a key
            ' column to generate the UPDATE that writes the zeros back.
            sqlGV = "SELECT GviyaId,ChyuvItra FROM tblGviya"
            daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
            daGV.Fill(dsGV, "MeapesGviyaChyuvSade")
            MaxRowsGV = dsGV.Tables("MeapesGviyaChyuvSade").Rows.Count
            Dim cmbGV As New OleDb.OleDbCommandBuilder(daGV)
            For dx = 0 To MaxRowsGV - 1
                dsGV.Tables("MeapesGviyaChyuvSade").Rows(dx).Item("ChyuvItra") = 0
                ' Update runs once per row; each call sends only rows changed since the previous
                ' call, so every row is written once.
                daGV.Update(dsGV, "MeapesGviyaChyuvSade")
            Next

        End Try
    End Sub

    ''' <summary>
    ''' Loads the tblGviya rows of the chosen property and year into the grid, joined to tblDayarim
    ''' for Lname and ordered by DiraNum.
    ''' </summary>
    Private Sub LoadGviyaShnati()
        con.Open()
        ' From here on a failing statement is skipped and execution carries on with the next one,
        ' so con.Close() at the end still runs.
        On Error Resume Next
        ds.Clear()

        ' With chkChayavim checked only rows where at least one of the twelve month flags is False
        ' are kept, e.g. a row with all twelve True is left out.
        If chkChayavim.CheckState = CheckState.Checked Then
            sql = "SELECT tblGviya.GviyaId, tblGviya.NechesId, tblGviya.DiraNum, tblDayarim.Lname, tblGviya.Shana, tblGviya.SchumShnati, tblGviya.ChyuvItra, tblGviya.Jan01, tblGviya.Feb02, tblGviya.Mar03, tblGviya.Apr04, tblGviya.May05, tblGviya.Jun06, tblGviya.Jul07, tblGviya.Aug08, tblGviya.Sep09, tblGviya.Oct10, tblGviya.Nov11, tblGviya.Dec12 " & _
           "FROM (tblNeches INNER JOIN tblDayarim ON tblNeches.[NechesId] = tblDayarim.[NechesId]) INNER JOIN tblGviya ON (tblDayarim.DiraNum = tblGviya.DiraNum) AND (tblNeches.[NechesId] = tblGviya.[NechesId]) " & _
           "WHERE ((tblGviya.Jan01 = False) OR (tblGviya.Feb02 = False) OR (tblGviya.Mar03 = False) OR (tblGviya.Apr04 = False) OR (tblGviya.May05 = False) OR (tblGviya.Jun06 = False) OR (tblGviya.Jul07 = False) OR (tblGviya.Aug08 = False) OR (tblGviya.Sep09 = False) OR (tblGviya.Oct10 = False) OR (tblGviya.Nov11 = False) OR (tblGviya.Dec12 = False)) AND (((tblGviya.NechesId)=?) AND ((tblGviya.Shana)=?)) " & _
           "ORDER BY tblGviya.DiraNum;"
        Else
            sql = "SELECT tblGviya.GviyaId, tblGviya.NechesId, tblGviya.DiraNum, tblDayarim.Lname, tblGviya.Shana, tblGviya.SchumShnati, tblGviya.ChyuvItra, tblGviya.Jan01, tblGviya.Feb02, tblGviya.Mar03, tblGviya.Apr04, tblGviya.May05, tblGviya.Jun06, tblGviya.Jul07, tblGviya.Aug08, tblGviya.Sep09, tblGviya.Oct10, tblGviya.Nov11, tblGviya.Dec12 " & _
                "FROM (tblNeches INNER JOIN tblDayarim ON tblNeches.[NechesId] = tblDayarim.[NechesId]) INNER JOIN tblGviya ON (tblDayarim.DiraNum = tblGviya.DiraNum) AND (tblNeches.[NechesId] = tblGviya.[NechesId]) " & _
                "WHERE (((tblGviya.NechesId)=?) AND ((tblGviya.Shana)=?)) " & _
                "ORDER BY tblGviya.DiraNum;"
        End If

        da = New OleDb.OleDbDataAdapter(sql, con)
        ' OleDb binds ? parameters by position, not by name, so these two must stay in the same
        ' order as NechesId and Shana in the WHERE clause.
        da.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        da.SelectCommand.Parameters.AddWithValue("?", CInt(ShanaUser))
        da.Fill(ds, "GviyaShnati")

        ' Columns are addressed by position, which follows the SELECT list; CellEndEdit reads
        ' column 0 as GviyaId and columns 7 to 18 as the month flags, so the SELECT order must not
        ' change.
        With dtgGviya
            .DataSource = ds.Tables("GviyaShnati")
            .Columns(0).HeaderText = "קוד גבייה"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה"
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שם משפחה"
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "שנה"
            .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "סכום שנתי"
            ' Format "##,0.00" shows 1234.5 as 1,234.50.
            .Columns(5).DefaultCellStyle.Format = "##,0.00"
            .Columns(5).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns(6).HeaderText = "יתרת חוב"
            .Columns(6).DefaultCellStyle.Format = "##,0.00"
            .Columns(6).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            ' ChyuvItra is read-only because it is recomputed from payments on every year
            ' selection.
            .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "01"
            .Columns(7).ReadOnly = False
            .Columns(8).HeaderText = "02"
            .Columns(8).ReadOnly = False
            .Columns(9).HeaderText = "03"
            .Columns(9).ReadOnly = False
            .Columns(10).HeaderText = "04"
            .Columns(10).ReadOnly = False
            .Columns(11).HeaderText = "05"
            .Columns(11).ReadOnly = False
            .Columns(12).HeaderText = "06"
            .Columns(12).ReadOnly = False
            .Columns(13).HeaderText = "07"
            .Columns(13).ReadOnly = False
            .Columns(14).HeaderText = "08"
            .Columns(14).ReadOnly = False
            .Columns(15).HeaderText = "09"
            .Columns(15).ReadOnly = False
            .Columns(16).HeaderText = "10"
            .Columns(16).ReadOnly = False
            .Columns(17).HeaderText = "11"
            .Columns(17).ReadOnly = False
            .Columns(18).HeaderText = "12"
            .Columns(18).ReadOnly = False

        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills cmbShana with the 17 years from eight before to eight after the current one, e.g. if
    ''' the current year is Y, the items run from Y - 8 to Y + 8.
    ''' </summary>
    Private Sub HaaleShanimLaCombo()
        '======================= הצגת שנים מכוונת לשנה הנוכחית=======================
        cmbShana.Items.Clear()

        ShanaNow = DatePart("yyyy", Now)
        Dim ShanaAchoraYear As Long = ShanaNow - 8
        Dim shanaKadimahYear As Long = ShanaNow + 8
        For z As Long = ShanaAchoraYear To shanaKadimahYear
            cmbShana.Items.Add(z)
        Next
    End Sub

    Private Sub cmbShana_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbShana.SelectedIndexChanged
        Me.Cursor = Cursors.WaitCursor
        ' The items are whole numbers added by HaaleShanimLaCombo, so the selected text converts
        ' to Long.
        ShanaUser = CLng(cmbShana.Text)
        ' Balances are recomputed before the grid is loaded so the grid shows ChyuvItra for the
        ' new year.
        SikumChyuvItraLeDayarLefiShana()
        LoadGviyaShnati()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds ChyuvItra for each apartment of the property in the chosen year in three passes:
    ''' list the apartment numbers, sum each one's payments for that year, then write SchumShnati
    ''' minus that sum.
    ''' </summary>
    Private Sub SikumChyuvItraLeDayarLefiShana()

        '============================================================= א. הכנת לולאה למספרי הדיירים, רק של נכס זה  ===========
        dsGV.Clear()
        sqlGV = "SELECT NechesId, DiraNum FROM tblDayarim WHERE NechesId = ? ORDER BY DiraNum"
        daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
        daGV.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
        daGV.Fill(dsGV, "MispareyDirot")
        MaxRowsGV = dsGV.Tables("MispareyDirot").Rows.Count
        ' MispareyDirot and BitTeudat are parallel arrays: index k holds an apartment number and
        ' the amount paid for it in the chosen year.
        Dim MispareyDirot(MaxRowsGV) As Integer
        Dim BitTeudat(MaxRowsGV) As Double

        For dx = 0 To MaxRowsGV - 1
            MispareyDirot(dx) = dsGV.Tables("MispareyDirot").Rows(dx).Item("DiraNum")
        Next

        '====================================================================== ב. מצא סכום ששולם לפי שורת יחידת דיור במספרי הדירות,בכל שנה=====
        Dim SchumShulam As Double = 0
        For SD = 0 To MaxRowsGV - 1
            dsGV.Clear()
            ' Payments are tied to an apartment through DayarId in tblDayarim and limited to the
            ' chosen year with DATEPART on Pdate.
            sqlGV = "SELECT  tblTakbulim.NechesId, tblDayarim.DiraNum, tblTakbulim.Pdate, tblTakbulim.Schum " & _
            "FROM tblDayarim INNER JOIN tblTakbulim ON tblDayarim.DayarId = tblTakbulim.DayarId " & _
            "WHERE (tblTakbulim.NechesId = ?) AND (DiraNum = ?) AND (DATEPART('yyyy',Pdate) = ?) " & _
           " ORDER BY DiraNum"
            daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
            daGV.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
            daGV.SelectCommand.Parameters.AddWithValue("?", MispareyDirot(SD))
            daGV.SelectCommand.Parameters.AddWithValue("?", CInt(ShanaUser))
            ' The table keeps its name across passes; the Clear above empties it, so each pass
            ' sums only this apartment's payments.
            daGV.Fill(dsGV, "SikumChovDayar")

            SchumShulam = 0
            ' When no payment rows match, the sum comes back empty and Val turns it into 0, so an
            ' apartment with no payments owes its full SchumShnati.
            SchumShulam = Val(dsGV.Tables("SikumChovDayar").Compute("SUM(Schum)", "").ToString)

            BitTeudat(SD) = SchumShulam

        Next


        '================================================================================= ג. החדרת ערכים לשדה יתרת חוב====
        For RC = 0 To MaxRowsGV - 1
            dsGV.Clear()
            ' One tblGviya row is expected per property, apartment and year; only the first
            ' returned row is updated.
            sqlGV = "SELECT GviyaId,NechesId,DiraNum,SchumShnati,ChyuvItra,Shana FROM tblGviya " & _
                "WHERE (NechesId = ?) " & _
                "AND (DiraNum = ?) " & _
                "AND (Shana = ?) " & _
                "ORDER BY DiraNum"
            daGV = New OleDb.OleDbDataAdapter(sqlGV, con)
            daGV.SelectCommand.Parameters.AddWithValue("?", CInt(NechesIdChoose))
            daGV.SelectCommand.Parameters.AddWithValue("?", MispareyDirot(RC))
            daGV.SelectCommand.Parameters.AddWithValue("?", CInt(ShanaUser))
            daGV.Fill(dsGV, "MachnisItra")
            ' The command builder generates the UPDATE from this SELECT, which includes GviyaId as
            ' the key.
            Dim cmbGV As New OleDb.OleDbCommandBuilder(daGV)
            Try
                ' With no tblGviya row for this apartment and year, Rows(0) throws and the empty
                ' Catch skips that apartment without a message.
                If dsGV.Tables("MachnisItra").Rows(0).Item("DiraNum") = MispareyDirot(RC) Then

                    ' A null SchumShnati also throws here and the apartment is skipped.
                    dsGV.Tables("MachnisItra").Rows(0).Item("ChyuvItra") = dsGV.Tables("MachnisItra").Rows(0).Item("SchumShnati") - BitTeudat(RC)
                    daGV.Update(dsGV, "MachnisItra")
                End If
            Catch ex As Exception

            End Try

        Next

    End Sub

    ''' <summary>
    ''' Builds the report from what the grid shows now, so the chkChayavim filter also applies to
    ''' the printout.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click


        Me.Cursor = Cursors.WaitCursor

        ' All columns are untyped strings; amounts are pre-formatted text and month flags become
        ' "True" or "False".
        Dim TblGviya As New DataTable
        With TblGviya
            .Columns.Add("DiraNum")
            .Columns.Add("Lname")
            .Columns.Add("Shana")
            .Columns.Add("SchumShnati")
            .Columns.Add("ChyuvItra")
            .Columns.Add("Jan01")
            .Columns.Add("Feb02")
            .Columns.Add("Mar03")
            .Columns.Add("Apr04")
            .Columns.Add("May05")
            .Columns.Add("Jun06")
            .Columns.Add("Jul07")
            .Columns.Add("Aug08")
            .Columns.Add("Sep09")
            .Columns.Add("Oct10")
            .Columns.Add("Nov11")
            .Columns.Add("Dec12")
        End With

        Dim DiraNum, Lname As String
        Dim Shana As Integer
        Dim SchumShnati, ChyuvItra As Double
        Dim Jan01, Feb02, Mar03, Apr04, May05, Jun06, Jul07, Aug08, Sep09, Oct10, Nov11, Dec12 As String

        For Each TavRow As DataGridViewRow In dtgGviya.Rows


            DiraNum = TavRow.Cells("DiraNum").Value
            Lname = TavRow.Cells("Lname").Value
            Shana = TavRow.Cells("Shana").Value
            SchumShnati = TavRow.Cells("SchumShnati").Value
            ChyuvItra = TavRow.Cells("ChyuvItra").Value
            Jan01 = TavRow.Cells("Jan01").Value
            Feb02 = TavRow.Cells("Feb02").Value
            Mar03 = TavRow.Cells("Mar03").Value
            Apr04 = TavRow.Cells("Apr04").Value
            May05 = TavRow.Cells("May05").Value
            Jun06 = TavRow.Cells("Jun06").Value
            Jul07 = TavRow.Cells("Jul07").Value
            Aug08 = TavRow.Cells("Aug08").Value
            Sep09 = TavRow.Cells("Sep09").Value
            Oct10 = TavRow.Cells("Oct10").Value
            Nov11 = TavRow.Cells("Nov11").Value
            Dec12 = TavRow.Cells("Dec12").Value


            ' Format "#,##0.00" turns 1234.5 into 1,234.50 before it reaches the report.
            TblGviya.Rows.Add(DiraNum, Lname, Shana, Format(SchumShnati, "#,##0.00"), Format(ChyuvItra, "#,##0.00"), Jan01, Feb02, Mar03, Apr04, _
             May05, Jun06, Jul07, Aug08, Sep09, Oct10, Nov11, Dec12)

        Next

        ' Replaces the value of the report's first data source, so the report must define its data
        ' source at index 0.
        frmReview.rpvGviya.LocalReport.DataSources(0).Value = TblGviya


        ' Dim p(4) gives five elements, indexes 0 to 4, one per report parameter.
        Dim p(4) As Microsoft.Reporting.WinForms.ReportParameter
        p(0) = New Microsoft.Reporting.WinForms.ReportParameter("Address", frmMain.lblAddress.Text, True)
        p(1) = New Microsoft.Reporting.WinForms.ReportParameter("City", frmMain.lblCity.Text, True)
        p(2) = New Microsoft.Reporting.WinForms.ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        p(3) = New Microsoft.Reporting.WinForms.ReportParameter("ShanaDoch", cmbShana.Text, True)
        ' The logo is passed as a file path; local reports load external images only when
        ' EnableExternalImages is set, as done on the next line.
        p(4) = New Microsoft.Reporting.WinForms.ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvGviya.LocalReport.EnableExternalImages = True
        frmReview.rpvGviya.LocalReport.SetParameters(p)

        ReviewIndicator = 6
        frmReview.ShowDialog()
        ' The dialog form is disposed after use so the next print starts from a new instance.
        frmReview.Dispose()
        Me.Cursor = Cursors.Default
        ' Appends a line to the shared Peilut text after the report window closes.
        Peilut = Peilut & "שלח דוח גביה להדפסה" & vbNewLine
    End Sub

    Private Sub btnPrint_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.MouseLeave
        btnPrint.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnPrint.Cursor = Cursors.Default
    End Sub

    Private Sub btnPrint_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnPrint.MouseMove
        btnPrint.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnPrint.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Moving focus off the grid ends the current cell edit, which raises CellEndEdit, so a ticked
    ''' month box is saved at once rather than when the user leaves the cell.
    ''' </summary>
    Private Sub dtgGviya_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgGviya.CellContentClick
        txtGetOutFromGrid.Text = "ccc"
        btnBitul.Focus()
        txtGetOutFromGrid.Text = "ccc4"

    End Sub

    ''' <summary>
    ''' Writes all twelve month flags of the current row back to tblGviya by GviyaId, whichever cell
    ''' was edited.
    ''' </summary>
    Private Sub dtgGviya_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgGviya.CellEndEdit

        ' The connection may already be open if another method left it so; opening an open
        ' connection would throw.
        If con.State = ConnectionState.Closed Then con.Open()
        Dim i As Integer = dtgGviya.CurrentRow.Index
        Dim j As Integer = dtgGviya.Item(0, i).Value ' GviyaId 
        Dim tik01 As Boolean = dtgGviya.Item(7, i).Value
        Dim tik02 As Boolean = dtgGviya.Item(8, i).Value
        Dim tik03 As Boolean = dtgGviya.Item(9, i).Value
        Dim tik04 As Boolean = dtgGviya.Item(10, i).Value
        Dim tik05 As Boolean = dtgGviya.Item(11, i).Value
        Dim tik06 As Boolean = dtgGviya.Item(12, i).Value
        Dim tik07 As Boolean = dtgGviya.Item(13, i).Value
        Dim tik08 As Boolean = dtgGviya.Item(14, i).Value
        Dim tik09 As Boolean = dtgGviya.Item(15, i).Value
        Dim tik10 As Boolean = dtgGviya.Item(16, i).Value
        Dim tik11 As Boolean = dtgGviya.Item(17, i).Value
        Dim tik12 As Boolean = dtgGviya.Item(18, i).Value

        ' The thirteen ? parameters are bound by position: the twelve flags in month order, then
        ' GviyaId last for the WHERE.
        Dim sql As String = "UPDATE tblGviya SET Jan01 = ?, Feb02 = ?, Mar03 = ?, Apr04 = ?, May05 = ?, Jun06 = ?, Jul07 = ?, Aug08 = ?, Sep09 = ?, Oct10 = ?, Nov11 = ?, Dec12 = ? WHERE GviyaId = ?"

        Dim MyCommand As New OleDb.OleDbCommand
        With MyCommand
            .CommandText = sql
            .Connection = con
            .Parameters.AddWithValue("?", tik01)
            .Parameters.AddWithValue("?", tik02)
            .Parameters.AddWithValue("?", tik03)
            .Parameters.AddWithValue("?", tik04)
            .Parameters.AddWithValue("?", tik05)
            .Parameters.AddWithValue("?", tik06)
            .Parameters.AddWithValue("?", tik07)
            .Parameters.AddWithValue("?", tik08)
            .Parameters.AddWithValue("?", tik09)
            .Parameters.AddWithValue("?", tik10)
            .Parameters.AddWithValue("?", tik11)
            .Parameters.AddWithValue("?", tik12)
            .Parameters.AddWithValue("?", j)
            .ExecuteNonQuery()
        End With

        '==================================================עד כאן
        con.Close()

    End Sub

    Private Sub btnVideo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideo.Click
        ' Also appends to the shared Peilut text after opening the video.
        NavigateWebURL(VideoNativ, "default")
        Peilut = Peilut & "הציג וידאו על גביה" & vbNewLine
    End Sub

    Private Sub btnVideo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Reloads with the new filter for the year in ShanaUser without recomputing balances.
    ''' </summary>
    Private Sub chkChayavim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkChayavim.CheckedChanged
        LoadGviyaShnati()
    End Sub
End Class
