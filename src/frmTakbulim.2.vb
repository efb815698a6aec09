' Sets up one form in one of five modes chosen by the shared TakbulimPeulaIndicator, and prints a
' resident's rows through a report viewer. On load the shared connection gets its string, Hagdarot
' hides every panel and action button and resets the date pickers and year list. The chosen case
' then shows its panels, places the main grid and calls the loaders. Each loader opens the shared
' connection, fills a shared dataset through an OleDb adapter filtered by NechesIdChoose, puts the
' rows into a grid or combo box and closes the connection, so each call expects the connection
' closed on entry. Printing branches on the same indicator, and the receipt path copies the main
' grid into a report data table with fourteen parameters taken from the form's labels.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form


    Private Sub frmTakbulim_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before any loader runs, because every loader opens
        ' this same connection.
        con.ConnectionString = DbProvider & DbSource
        ' Everything is hidden and reset first, so each case below only switches on what its mode
        ' needs; an indicator outside 1 to 5 leaves the form with all panels hidden.
        Hagdarot()

        Select Case TakbulimPeulaIndicator
            Case 1
                'new takbul
                lblPeula.Text = "בחר את הדייר מהטבלה והוסף תקבול חדש"
                txtDiraChoose.Text = ""
                tlpTakbulNew.Visible = True
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = True
                lblSamen.Visible = True
                chkJan.Enabled = True
                chkFeb.Enabled = True
                chkMar.Enabled = True
                chkApr.Enabled = True
                chkMay.Enabled = True
                chkJun.Enabled = True
                chkJul.Enabled = True
                chkAug.Enabled = True
                chkSep.Enabled = True
                chkOct.Enabled = True
                chkNov.Enabled = True
                chkDec.Enabled = True
                With tlpTakbulim
                    .Visible = True
                    ' In this mode the grid starts at y=282, below the new-entry panels, and its
                    ' height is the form height less 382, which is 100 more than the top offset;
                    ' the same 100 margin is kept for the y=70 layout below.
                    .Location = New Point(1, 282)
                    .Height = Me.Height - 382
                End With
                ' Save stays hidden when Matzav is 1 or 2 and is shown for any other value.
                If Matzav = 1 Or Matzav = 2 Then
                    btnSave.Visible = False
                Else
                    btnSave.Visible = True
                End If

                ' The payment method combo starts with a default text before the lists are loaded.
                cmbOfenTashlum.Text = "מזומן"
                LoadSugTakbul()
                LoadVMembers()
                LoadDayarimListForTakbulim()
                btnShow_Click(sender, e)
                NakeSadotNewTakbul()
                MisparKabalaChadash()

            ' Unlike mode 1, this clears txtDiraKartisChoose, shows the update button, and skips
            ' the default payment text and the two routines that follow btnShow_Click in mode 1.
            Case 2
                'update takbul
                lblPeula.Text = "בחר את הדייר מהטבלה ואת התקבול הנדרש לעדכון"
                txtDiraKartisChoose.Text = ""
                tlpTakbulNew.Visible = True
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = True
                lblSamen.Visible = True
                chkJan.Enabled = True
                chkFeb.Enabled = True
                chkMar.Enabled = True
                chkApr.Enabled = True
                chkMay.Enabled = True
                chkJun.Enabled = True
                chkJul.Enabled = True
                chkAug.Enabled = True
                chkSep.Enabled = True
                chkOct.Enabled = True
                chkNov.Enabled = True
                chkDec.Enabled = True
                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 282)
                    .Height = Me.Height - 382
                End With
                btnUpdate.Visible = True
                LoadSugTakbul()
                LoadVMembers()
                LoadDayarimListForTakbulim()
                btnShow_Click(sender, e)

            ' Delete and list modes show no entry panels, so the grid moves up to y=70 and the
            ' search box is shown with an empty text.
            Case 3
                'delete takbul
                lblPeula.Text = "בחר מהטבלה את התקבול למחיקה"
                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                tlpTakbulim.Location = New Point(1, 70)
                btnDelete.Visible = True
                txtSearch.Visible = True
                txtSearch.Text = ""
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            Case 4
                'Takbulim list
                lblPeula.Text = "רשימת תקבולים"
                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 70)
                    .Height = Me.Height - 170
                End With
                btnPrintTakbulimList.Visible = True
                txtSearch.Visible = True
                txtSearch.Text = ""
                lblSearch.Visible = True
                btnShow_Click(sender, e)

            ' The yearly panel is shown for display only: its amount box and all twelve month
            ' boxes are disabled.
            Case 5
                'Kartis Dayar
                lblPeula.Text = "כרטיס תקבולי דייר"
                tlpShnati.Visible = True
                txtGviyaShnati.Enabled = False
                lblSamen.Visible = False
                chkJan.Enabled = False
                chkFeb.Enabled = False
                chkMar.Enabled = False
                chkApr.Enabled = False
                chkMay.Enabled = False
                chkJun.Enabled = False
                chkJul.Enabled = False
                chkAug.Enabled = False
                chkSep.Enabled = False
                chkOct.Enabled = False
                chkNov.Enabled = False
                chkDec.Enabled = False
                tlpKartisDayar.Visible = True
                LoadDayarimListForKartisDayar()
                LoadSugTakbulList()
                ' Columns 0 and 1 of this grid are hidden by its loader, so cell 2 (the apartment
                ' number) is the first visible cell of the first row and becomes the single
                ' selected cell.
                dtgKartisDayarimList.MultiSelect = False
                dtgKartisDayarimList.Rows.Item(0).Cells(2).Selected = True
                dtgKartisDayarimList.Select()

                With tlpTakbulim
                    .Visible = True
                    .Location = New Point(1, 282)
                    .Height = Me.Height - 382
                End With
                btnPrintTakbulimList.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Resets the form to a blank state, and the Load handler calls it before any mode is applied.
    ''' </summary>
    Private Sub Hagdarot()
        ' On a second opening the loaders refill the tables the grids are bound to while the grids
        ' have no window, and Mono's grid then drops rows: each list is bound afresh instead.
        dtgTakbulim.DataSource = Nothing
        dtgDayarListTakbulim.DataSource = Nothing
        dtgKartisDayarimList.DataSource = Nothing
        dtgSugTakbul.DataSource = Nothing
        tlpTakbulNew.Visible = False
        tlpShnati.Visible = False
        tlpKartisDayar.Visible = False
        tlpTakbulim.Visible = False
        txtFrom.Format = DateTimePickerFormat.Custom
        txtFrom.CustomFormat = "dd/MM/yyyy"
        txtTo.Format = DateTimePickerFormat.Custom
        txtTo.CustomFormat = "dd/MM/yyyy"

        ' The year list holds eleven entries, the current year plus five years on each side; a
        ' current year Y gives Y-5 through Y+5.
        Dim yearTo As Long
        Dim yearBefore5 As Long
        Dim yearAfter5 As Long

        'set Cmbo Year range
        cmbShana.Items.Clear()
        yearTo = DatePart("yyyy", Now)
        yearBefore5 = yearTo - 5
        yearAfter5 = yearTo + 5
        For YearFor As Long = yearBefore5 To yearAfter5
            cmbShana.Items.Add(YearFor)
        Next

        ' All action buttons and the search controls start hidden, and each mode re-shows only its
        ' own.
        btnPrintTakbulimList.Visible = False
        btnUpdate.Visible = False
        btnDelete.Visible = False
        btnSave.Visible = False
        lblSearch.Visible = False
        txtSearch.Visible = False

        ' The string becomes a Date through the current culture. The end date is built from its
        ' parts, so it does not depend on the culture's day and month order.
        txtFrom.Value = ("01/01/" & DatePart(DateInterval.Year, Today.Date))
        txtTo.Value = New Date(Today.Year, 12, 31)
        lblAtraa.Visible = False

    End Sub

    ''' <summary>
    ''' Fills the grid of receipt types for the chosen property and keeps the first type name in
    ''' ShemSugTakbul.
    ''' </summary>
    Private Sub LoadSugTakbulList()
        con.Open()
        ' The handler comes after con.Open, so an open failure still raises. Any later error is
        ' skipped, which lets con.Close at the end still run.
        On Error Resume Next
        ' dsTK is also used by LoadSugTakbul, which fills the same table name, so it is emptied
        ' before filling to avoid piling up rows.
        dsTK.Clear()
        sqlTK = "SELECT " &
                    "SugTakbulId," &
                    "NechesId," &
                    "SugTakbul " &
                "FROM tblSugTakbul " &
                "WHERE " &
                    "NechesId = ? " &
                "ORDER BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        ' OleDb binds parameters by position to the ? marks, so only the order of Add calls
        ' matters, not the name given.
        daTK.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daTK.Fill(dsTK, "SugTakbulList")
        With dtgSugTakbul
            .DataSource = dsTK.Tables("SugTakbulList")
            .Columns.Item(0).HeaderText = "קוד סוג תקבול"
            .Columns.Item(0).Visible = False
            .Columns.Item(1).HeaderText = "קוד נכס"
            .Columns.Item(1).Visible = False
            .Columns.Item(2).HeaderText = "סוג תקבול"
            .Columns.Item(2).Width = 130
            .Columns.Item(2).ReadOnly = True
        End With
        ' Rows are sorted by SugTakbul, so this takes the alphabetically first type; with no rows
        ' the error is skipped and ShemSugTakbul keeps its earlier value.
        ShemSugTakbul = dsTK.Tables("SugTakbulList").Rows(0).Item("SugTakbul")
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills the resident grid used in the card mode, one row per resident of the chosen property,
    ''' ordered by apartment number.
    ''' </summary>
    Private Sub LoadDayarimListForKartisDayar()
        con.Open()
        On Error Resume Next
        ' dsNW also holds the table filled by LoadDayarimListForTakbulim, and Clear empties every
        ' table in it.
        dsNW.Clear()
        sqlNW = "SELECT " &
                    "DayarId," &
                    "NechesId," &
                    "DiraNum," &
                    "Lname " &
                "FROM tblDayarim " &
                "WHERE " &
                    "(NechesId = ?) " &
                "ORDER BY DiraNum"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daNW.Fill(dsNW, "DayarimListForKartisDayar")
        MaxRowsNW = dsNW.Tables("DayarimListForKartisDayar").Rows.Count
        With dtgKartisDayarimList
            .DataSource = dsNW.Tables("DayarimListForKartisDayar")
            .Columns.Item(0).HeaderText = "קוד דייר"
            .Columns.Item(0).Visible = False
            .Columns.Item(1).HeaderText = "קוד נכס"
            .Columns.Item(1).Visible = False
            .Columns.Item(2).HeaderText = "דירה"
            .Columns.Item(2).Width = 40
            .Columns.Item(2).ReadOnly = True
            .Columns.Item(3).HeaderText = "שם משפחה"
            ' The last-name column takes the grid width less 100, which leaves room for the
            ' 40-wide apartment column.
            .Columns.Item(3).Width = .Width - 100
            .Columns.Item(3).ReadOnly = True
        End With
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills the committee member combo from the chosen property's members, sorted by name, then
    ''' sets its default text.
    ''' </summary>
    Private Sub LoadVMembers()
        ' Items are cleared first so a second load does not list each name twice.
        cmbVMembers.Items.Clear()
        con.Open()
        dsVM.Clear()
        sqlVM = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers WHERE NechesId = ? ORDER BY VmemberName"
        daVM = New OleDbDataAdapter(sqlVM, con)
        daVM.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daVM.Fill(dsVM, "VmemberList")
        MaxRowsVM = dsVM.Tables("VmemberList").Rows.Count
        ' The counter starts at -1 and is raised before each read, so rows 0 to MaxRowsVM-1 are
        ' added; with 3 rows it reads 0, 1, 2 and stops at 2. With no rows MaxRowsVM-1 is -1 and
        ' the loop body never runs.
        incDecVM = -1
        Do Until incDecVM = MaxRowsVM - 1
            incDecVM = incDecVM + 1
            cmbVMembers.Items.Add(dsVM.Tables("VmemberList").Rows(incDecVM).Item("VMemberName"))
        Loop

        cmbVMembers.Text = "הנהלה"
        con.Close()
    End Sub

    ''' <summary>
    ''' Fills the receipt type combo with the same query and dataset as LoadSugTakbulList, using the
    ''' same counting loop as LoadVMembers.
    ''' </summary>
    Private Sub LoadSugTakbul()
        cmbSugTakbul.Items.Clear()
        con.Open()
        On Error Resume Next
        dsTK.Clear()
        sqlTK = "SELECT " &
                    "SugTakbulId," &
                    "NechesId," &
                    "SugTakbul " &
                "FROM tblSugTakbul " &
                "WHERE " &
                    "NechesId = ? " &
                "ORDER BY SugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daTK.Fill(dsTK, "SugTakbulList")
        MaxRowsTK = dsTK.Tables("SugTakbulList").Rows.Count
        incDecTK = -1
        Do Until incDecTK = MaxRowsTK - 1
            incDecTK = incDecTK + 1
            cmbSugTakbul.Items.Add(dsTK.Tables("SugTakbulList").Rows(incDecTK).Item("SugTakbul"))
        Loop
        ' The default type text is set after the items are added, so it replaces whatever the
        ' combo showed after Clear.
        cmbSugTakbul.Text = "ועד בית"
        con.Close()
    End Sub

    ''' <summary>
    ''' Same query as LoadDayarimListForKartisDayar but bound to the resident grid of the new and
    ''' update modes, under its own table name in the shared dsNW.
    ''' </summary>
    Private Sub LoadDayarimListForTakbulim()
        con.Open()
        On Error Resume Next
        dsNW.Clear()
        sqlNW = "SELECT " &
                    "DayarId," &
                    "NechesId," &
                    "DiraNum," &
                    "Lname " &
                "FROM tblDayarim " &
                "WHERE " &
                    "(NechesId = ?) " &
                "ORDER BY DiraNum"
        daNW = New OleDbDataAdapter(sqlNW, con)
        daNW.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
        daNW.Fill(dsNW, "DayarimListForTakbulim")
        MaxRowsNW = dsNW.Tables("DayarimListForTakbulim").Rows.Count
        With dtgDayarListTakbulim
            .DataSource = dsNW.Tables("DayarimListForTakbulim")
            .Columns.Item(0).HeaderText = "קוד דייר"
            .Columns.Item(0).Visible = False
            .Columns.Item(1).HeaderText = "קוד נכס"
            .Columns.Item(1).Visible = False
            .Columns.Item(2).HeaderText = "דירה"
            .Columns.Item(2).Width = 40
            .Columns.Item(2).ReadOnly = True
            .Columns.Item(3).HeaderText = "שם משפחה"
            .Columns.Item(3).Width = .Width - 100
            .Columns.Item(3).ReadOnly = True
        End With
        con.Close()
    End Sub

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        ' Cancel always shows the nothing-done message and then closes the form.
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
        Exit Sub
    End Sub

    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
        ' Hover images are borrowed from two buttons on frmNeches, so that form's buttons supply
        ' the look of this button.
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnPrintTakbulimList_Click(sender As Object, e As EventArgs) Handles btnPrintTakbulimList.Click
        ' Printing follows the mode: list mode prints the receipt list, card mode asks which
        ' document to print; in other modes the click does nothing.
        Select Case TakbulimPeulaIndicator
            Case 4
                HadpesTakbulimList()
                ' Peilut gathers a text log of actions, one line per print, added after the print
                ' call returns.
                Peilut = Peilut & "הדפיס דוח רשימת תקבולים" & vbNewLine
            Case 5
                KabalaOrKartis()
                Peilut = Peilut & "הדפיס כרטיס תקבולי דייר" & vbNewLine
        End Select
    End Sub

    Private Sub KabalaOrKartis()
        Dim msgInput As String
        msgInput = ""
        msgInput = msgInput & vbNewLine
        msgInput = msgInput & vbNewLine
        msgInput = msgInput & "להפקת כרטיס תקבולים לדייר" & vbNewLine
        msgInput = msgInput & "לחץ על - כן" & vbNewLine
        msgInput = msgInput & vbNewLine
        msgInput = msgInput & "להפקת קבלה לדייר" & vbNewLine
        msgInput = msgInput & "לחץ על - לא" & vbNewLine
        If msgInput Is Nothing Then msgInput = ""
        ' Yes prints the resident card and No prints the receipt.
        If MsgBox(msgInput, MsgBoxStyle.Information + MsgBoxStyle.YesNo + MsgBoxStyle.MsgBoxRight, "הפקת כרטיס דייר / הפקת קבלה") = MsgBoxResult.No Then
            HadpesKabalaLaDayar()
        Else
            HadpesKartisDayar()
        End If
    End Sub

    ''' <summary>
    ''' Builds the receipt report from the main grid rows and the resident labels, then shows it
    ''' modally in frmReview.
    ''' </summary>
    Private Sub HadpesKabalaLaDayar()
        Me.Cursor = Cursors.WaitCursor
        Dim dtPrint As System.Data.DataTable = New System.Data.DataTable

        ' Columns added by name alone are string typed, so every value, the amount included,
        ' reaches the report as text.
        With dtPrint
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

        Dim T, Co, Dn, Vmember, ST, PeulaT, PalgaMaaneh, CheckNumT, KnumT As String
        Dim Schum As Double

        ' Every grid row is copied in display order, and the grid must have columns with these
        ' exact names or the cell lookups fail.
        For Each Hato As DataGridViewRow In dtgTakbulim.Rows
            T = Hato.Cells("Tdate").Value
            Co = Hato.Cells("Pdate").Value
            Dn = Hato.Cells("DiraNum").Value
            Vmember = Hato.Cells("VaadMember").Value
            ST = Hato.Cells("SugTakbul").Value
            PeulaT = Hato.Cells("Perut").Value
            PalgaMaaneh = Hato.Cells("OfenTashlum").Value
            CheckNumT = Hato.Cells("CheckNum").Value
            KnumT = Hato.Cells("KabalaNum").Value
            Schum = Hato.Cells("Schum").Value
            ' The amount gets thousands separators and two decimals, so 1234.5 prints as 1,234.50.
            dtPrint.Rows.Add(T, Co, Dn, Vmember, ST, PeulaT, PalgaMaaneh, CheckNumT, KnumT, Format(Schum, "#,##0.00"))
        Next
        ' The first data source of the receipt report is replaced with this table, so the report
        ' shows exactly the rows copied above.
        frmReview.rpvKabala.LocalReport.DataSources(0).Value = dtPrint

        ' Index 13 as the upper bound gives fourteen parameters, 0 to 13, matching the assignments
        ' below.
        Dim parameters(13) As ReportParameter
        parameters(0) = New ReportParameter("PrintDate", Today.Date.ToString("dd/MM/yyyy"), True)
        parameters(1) = New ReportParameter("Address", frmMain.lblAddress.Text, True)
        parameters(2) = New ReportParameter("City", frmMain.lblCity.Text, True)
        parameters(3) = New ReportParameter("DiraNum", lblDiraNumK.Text, True)
        Dim PratiDayar As String = ""
        ' The three conditions build the name line: last name alone, last name with the first
        ' resident, or both residents joined by the Hebrew "and". With only the second resident
        ' label set, no condition matches and the empty default is sent.
        If Len(lblDayar1K.Text) = 0 And Len(lblDayar2K.Text) = 0 Then PratiDayar = lblLnameK.Text
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) = 0 Then PratiDayar = lblLnameK.Text & " " & lblDayar1K.Text
        If Len(lblDayar1K.Text) > 0 And Len(lblDayar2K.Text) > 0 Then PratiDayar = lblLnameK.Text & " " & lblDayar1K.Text & " ו" & lblDayar2K.Text
        parameters(4) = New ReportParameter("Pratim", PratiDayar, True)
        parameters(5) = New ReportParameter("Tel", lblTelK.Text, True)
        parameters(6) = New ReportParameter("Pel", lblPelK.Text, True)
        parameters(7) = New ReportParameter("Status", lblStatusk.Text, True)
        parameters(8) = New ReportParameter("Avoda", lblAvodaK.Text, True)
        parameters(9) = New ReportParameter("Paeil", lblPaeilK.Text, True)
        parameters(10) = New ReportParameter("Email", lblEmailK.Text, True)
        parameters(11) = New ReportParameter("SachPeulot", lblCount.Text, True)
        parameters(12) = New ReportParameter("SachSchum", lblSachSchum.Text, True)
        ' The logo goes in as a file path, and the report can only load an image from outside
        ' itself when external images are enabled, which happens next.
        parameters(13) = New ReportParameter("Logo", "File:\" & LogoImage, True)
        frmReview.rpvKabala.LocalReport.EnableExternalImages = True
        frmReview.rpvKabala.LocalReport.SetParameters(parameters)

        ReviewIndicator = 11
        ' ShowDialog blocks until the review form closes. Disposing the default instance
        ' afterwards makes the next use of frmReview create a new form.
        frmReview.ShowDialog()
        frmReview.Dispose()
        Me.Cursor = Cursors.Default

    End Sub

End Class
