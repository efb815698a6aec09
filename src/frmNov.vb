Imports System.Data.OleDb
Imports System.Net
Imports System.Management
Imports System.IO

''' <summary>
''' A maintenance form for the current Access database on con, which the Load handler points at
''' DbProvider &amp; DbSource. Its migration button copies the first data-source row from VaadDb.mdb
''' (through conOD) into one newly inserted tblNeches row, and every later insert is keyed by that
''' new NechesId. Its other panels handle validating a 13-digit activation code, the tblUser network
''' flag, re-binding the stored volume serial, and raising NechesMax against a line read over HTTP.
''' Each data area has its own DataSet/adapter set, and the row counts and loop indexes are shared
''' fields that each step overwrites.
''' </summary>
Public Class frmNov
    ''' <summary>
    ''' con, ds, da, MaxRows and incDec work against the current database. Many methods reuse ds, so
    ''' each one clears it or fills a table name of its own.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    ''' <summary>
    ''' The OD set reads from the source database. Every Mispar* method overwrites MaxRowsOD and
    ''' leaves its rows in dsOD, and the Haatek* method called next loops over them.
    ''' </summary>
    Private conOD As New OleDbConnection
    Private dsOD As New DataSet
    Private daOD As New OleDbDataAdapter
    Dim sqlOD As String
    Dim incDecOD As Integer
    Dim MaxRowsOD As Integer

    ''' <summary>
    ''' The connection string for the source file is built from App_Path(), so VaadDb.mdb must sit
    ''' in the application folder. conOD gets it with DbProvider in front of it on Load.
    ''' </summary>
    Dim DbSourceOD As String = "Data Source=" & App_Path() & "\VaadDb.mdb" & "; Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
    ''' <summary>
    ''' OldDiraNum is the apartment number being looked up. CustIdToDayarId stores the matching
    ''' DayarId from the current database in OldCustId.
    ''' </summary>
    Dim OldDiraNum As Long
    Dim OldCustId As Long

    Dim CustIdChadash As Long


    ''' <summary>
    ''' The NN set is kept apart from ds/da so that lookups run inside a loop (receipt sums, DayarId
    ''' lookups) don't wipe the table the loop is iterating.
    ''' </summary>
    Private conNN As New OleDbConnection
    Private dsNN As New DataSet
    Private daNN As New OleDbDataAdapter
    Dim sqlNN As String
    Dim incDecNN As Integer
    Dim MaxRowsNN As Integer


    ''' <summary>
    ''' The TU set holds the tblUser registration row that the activation handlers update.
    ''' </summary>
    Dim dsTU As New DataSet
    Dim daTU As New OleDbDataAdapter
    Dim sqlTU As String
    Dim incDecTU As Integer
    Dim MaxRowsTU As Integer

    Dim dsSO As New DataSet
    Dim daSO As New OleDbDataAdapter
    Dim sqlSO As String
    Dim incDecSO As Integer
    Dim MaxRowsSO As Integer

    ''' <summary>
    ''' NechesIdChadash is the autonumber of the tblNeches row inserted during migration. It is set
    ''' by KodNechesChadash and stamped on every migrated row.
    ''' </summary>
    Dim NechesIdChadash As Long
    Dim ItratPtichaOd As Double
    Dim PtichaDateOd As Date

    ''' <summary>
    ''' These hold the licence values that KraNetunim computes, plus the current volume serial,
    ''' until an activation handler writes them to tblUser.
    ''' </summary>
    Dim ModoulTypeNew As String
    Dim RegStartDateNew As String
    Dim RegEndDateNew As String
    Dim HDDriveNew As String
    Dim ReshsetUpdate As String
    Dim NatunOver As String

    Private Sub frmNov_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both connection strings must be set here, before any handler opens con or conOD.
        con.ConnectionString = DbProvider & DbSource
        conOD.ConnectionString = DbProvider & DbSourceOD

        ' Hagdarot runs first so that all panels start hidden. The new-disk check can then hide
        ' buttons on top of that.
        Hagdarot()
        BdokEimMatzavShelHafaalatHardDiskChadash()
    End Sub
    Private Sub Hagdarot()
        ' The panels are stacked at fixed positions and sizes. Each button handler shows its own
        ' panel and hides the others.
        With pnlHafaala
            .Visible = False
            .Location = New Point(20, 126)
            .Width = 555
            .Height = 135
        End With
        With pnlReshset
            .Visible = False
            .Location = New Point(20, 299)
            .Width = 553
            .Height = 54
        End With
        With pnlHdSnNew
            .Visible = False
            .Location = New Point(20, 393)
            .Width = 550
            .Height = 52
        End With
        With pnlShidrug
            .Visible = False
            .Location = New Point(12, 125)
            .Width = 559
            .Height = 321
        End With
        With pnlKamutNechasim
            .Visible = False
            .Location = New Point(28, 387)
            .Width = 590
            .Height = 89
        End With

        lblModoulType.Text = ""
        lblRegStartDate.Text = ""
        lblRegEndDate.Text = ""

        'btnShidrug

        If AmiNihul = "2268" Then
            ' The migration button is shown only when the shared AmiNihul value equals that exact
            ' string.
            btnShidrug.Visible = True
        Else
            btnShidrug.Visible = False
        End If
        'btnSoftwareUpdate
        If String.IsNullOrEmpty(IdkunNewAvailable) Then
            ' The update button is enabled only when the shared IdkunNewAvailable string holds
            ' text.
            btnSoftwareUpdate.Enabled = False
        Else
            btnSoftwareUpdate.Enabled = True
        End If

    End Sub

    Private Sub BdokEimMatzavShelHafaalatHardDiskChadash()
        ' When the shared HardDiskChadash flag is set, every action button except disk re-binding
        ' and migration is hidden. Removing the border also removes the close box, so the form has
        ' to be left through one of the remaining actions.
        If HardDiskChadash = True Then
            btnSoftwareUpdate.Visible = False
            btnHafaala.Visible = False
            btnReshset.Visible = False
            btnBitul.Visible = False
            btnHosafatNechesNumbers.Visible = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        End If
    End Sub

    Private Sub btnShidrug_Click(sender As Object, e As EventArgs) Handles btnShidrug.Click
        pnlHafaala.Visible = False
        pnlReshset.Visible = False
        pnlHdSnNew.Visible = False
        pnlShidrug.Visible = True

        ' The step order matters. The tblNeches insert must be followed directly by the @@IDENTITY
        ' read, with no insert in between, because Jet returns the last autonumber created on this
        ' connection. Apartments must exist before receipts, because receipts look up their
        ' DayarId. Receipts must exist before yearly budgets, because the budget pass sums them.
        Cursor.Current = Cursors.WaitCursor

        ' There is no Catch, so an exception from any step skips the remaining steps and Me.Close.
        ' The Finally block still closes both connections and restores the cursor.
        Try
            conOD.Open()
            con.Open()

            lstShidrug.Items.Clear()
            lstShidrug.Items.Add("...אנא המתן... ... מעתיק נתונים ...")

            HaatekUserDetails()
            HaatekNeches()
            KodNechesChadash()
            HaatekVcheshbon()
            MisparDayarimInOldDb()
            ShmorDayarimFromOldToNewDb()
            MisparAsefotKayamotOldDb()
            ' MaxRowsOD was just set by MisparAsefotKayamotOldDb. The other Haatek* loops need no
            ' guard because a For loop from 0 to -1 runs no iterations.
            If MaxRowsOD <> 0 Then
                HaatekAsefot()
            End If
            MisparVMembersOldDb()
            HaatekVaadMembers()
            MisparSugTakbulOldDb()
            HaatekSugTakbul()
            MisparTakbulimInOldDb()
            If MaxRowsOD <> 0 Then
                HaatekTakbulim()
            End If
            MisparGviyaShnatiInOldDb()
            If MaxRowsOD <> 0 Then
                HaatekGviyaShnati()
            End If
            MisparSugHotzaalOldDb()
            HaatekSugHotzaa()
            MisparHotzaotInOldDb()
            If MaxRowsOD <> 0 Then
                HaatekHotzaot()
            End If

            ' These run after all copying: remove the placeholder property, select the first
            ' tblNeches row as the active property, then show its address and city on frmMain.
            MechakNechesRek()
            HafelNechesMeshudrag()
            NechesNivchar()

        Finally
            conOD.Close()
            con.Close()

            Cursor.Current = Cursors.Default
        End Try
        Me.Close()

    End Sub

    Private Sub MisparGviyaShnatiInOldDb()
        ' Reads every budget row (apartment, year, amount) from the source database, and MaxRowsOD
        ' becomes the number of rows to copy.
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT tblTaktzivShnaty.DiraNum, tblTaktzivShnaty.Shana, tblTaktzivShnaty.Taktziv FROM tblTaktzivShnaty"

        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparGviyaShnati")
        MaxRowsOD = dsOD.Tables("MisparGviyaShnati").Rows.Count
    End Sub

    Private Sub HaatekGviyaShnati()
        ' Each pass refills tblGviya only to get its schema and a command builder, adds one row,
        ' inserts it with Update and clears ds. The cost grows with the size of the target table.
        ' The month flags are left at their defaults, and AdkenChodashimGviyaShnati sets them
        ' afterwards.
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,DiraNum,Shana,SchumShnati, Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "GviyaShnatiNew")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("GviyaShnatiNew").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("DiraNum") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("DiraNum")
            NewRow("Shana") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("Shana")
            NewRow("SchumShnati") = dsOD.Tables("MisparGviyaShnati").Rows(incDecOD).Item("Taktziv")
            ds.Tables("GviyaShnatiNew").Rows.Add(NewRow)
            da.Update(ds, "GviyaShnatiNew")
            ds.Clear()
        Next
        AdkenChodashimGviyaShnati()
    End Sub

    ''' <summary>
    ''' Sets all twelve month flags for any budget row of the new property whose yearly amount
    ''' equals the sum of that apartment's receipts in the same calendar year.
    ''' </summary>
    Private Sub AdkenChodashimGviyaShnati()
        Dim DiraNum As Long
        Dim Shana As Long
        Dim SchumShnati As Double
        Dim SchumKayam As Double

        ds.Clear()
        ' GviyaId is selected so the command builder can key the UPDATE it generates. ORDER BY
        ' DiraNum only sets the order of the progress lines.
        sql = "SELECT GviyaId,NechesId,DiraNum,Shana,SchumShnati,Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE (NechesId = " & NechesIdChadash & ") ORDER BY DiraNum"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "GviyaShnatiIdkun")
        MaxRows = ds.Tables("GviyaShnatiIdkun").Rows.Count

        For incDec = 0 To MaxRows - 1
            DiraNum = ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("DiraNum")
            Shana = ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Shana")
            SchumShnati = ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("SchumShnati")

            dsNN.Clear()
            ' The receipt lookup joins receipts to apartments. It filters on the new property, the
            ' apartment number, and the year part of Pdate.
            sqlNN = "SELECT tblTakbulim.NechesId, tblDayarim.DiraNum, tblTakbulim.Pdate, tblTakbulim.Schum FROM tblDayarim INNER JOIN tblTakbulim ON tblDayarim.[DayarId] = tblTakbulim.[DayarId] WHERE (((tblTakbulim.NechesId)=" & NechesIdChadash & ") AND ((tblDayarim.DiraNum)=" & DiraNum & ") AND (DatePart('yyyy',[Pdate])=" & Shana & "))"
            daNN = New OleDbDataAdapter(sqlNN, con)
            daNN.Fill(dsNN, "SachGviyaShnati")
            MaxRowsNN = dsNN.Tables("SachGviyaShnati").Rows.Count

            ' The sum is reset for each budget row. If no receipts match, the sum is 0, so only a
            ' zero budget counts as fully paid.
            SchumKayam = 0
            For incDecNN = 0 To MaxRowsNN - 1
                SchumKayam = SchumKayam + dsNN.Tables("SachGviyaShnati").Rows(incDecNN).Item("Schum")
            Next

            ' The comparison is exact on Doubles. For example, a budget of 1200 with receipts of
            ' 700 and 500 sets all flags, while 1200 against 700 leaves the row untouched.
            If SchumShnati = SchumKayam Then
                Dim cb As New OleDbCommandBuilder(da)
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jan01") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Feb02") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Mar03") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Apr04") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("May05") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jun06") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Jul07") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Aug08") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Sep09") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Oct10") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Nov11") = True
                ds.Tables("GviyaShnatiIdkun").Rows(incDec).Item("Dec12") = True

                ' Update writes every modified row of the table. Calling it inside the loop pushes
                ' each matching row as soon as its flags change.
                da.Update(ds, "GviyaShnatiIdkun")
            End If

            ' Errors from updating the list are ignored so that a progress-line failure can't stop
            ' the pass. GoTo 0 restores normal error handling for the next row.
            On Error Resume Next
            lstShidrug.Items.Add("דירה: " & DiraNum & " סך שנתי: " & SchumShnati & " לשנת: " & Shana)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1
            On Error GoTo 0
        Next
    End Sub


    Private Sub MisparSugTakbulOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        ' Each source donation type becomes one tblSugTakbul row owned by the new property.
        sqlOD = "SELECT * FROM tblSugTruma"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparSugTakbul")
        MaxRowsOD = dsOD.Tables("MisparSugTakbul").Rows.Count
    End Sub
    Private Sub HaatekSugTakbul()
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,SugTakbul FROM tblSugTakbul"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "SugTakbulNew")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("SugTakbulNew").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("SugTakbul") = dsOD.Tables("MisparSugTakbul").Rows(incDecOD).Item("SugTruma")
            ds.Tables("SugTakbulNew").Rows.Add(NewRow)
            da.Update(ds, "SugTakbulNew")
            ds.Clear()
        Next
    End Sub
    Private Sub MisparSugHotzaalOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        ' DISTINCT reads each expense type once from the source expense rows, so repeated types
        ' produce a single tblSugHotzaa row.
        sqlOD = "SELECT DISTINCT SugHotzaa FROM tblHotzaa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparSugHotzaa")
        MaxRowsOD = dsOD.Tables("MisparSugHotzaa").Rows.Count
    End Sub
    Private Sub HaatekSugHotzaa()
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "SugHotzaaNew")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("SugHotzaaNew").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("SugHotzaa") = dsOD.Tables("MisparSugHotzaa").Rows(incDecOD).Item("SugHotzaa")
            ds.Tables("SugHotzaaNew").Rows.Add(NewRow)
            da.Update(ds, "SugHotzaaNew")
            ds.Clear()
        Next
    End Sub
    Private Sub MisparHotzaotInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblHotzaa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparHotzaot")
        MaxRowsOD = dsOD.Tables("MisparHotzaot").Rows.Count
    End Sub
    Private Sub HaatekHotzaot()
        For incDecOD = 0 To MaxRowsOD - 1
            ' Source column names differ from the target names: Desc maps to Perut and PeraonDate
            ' maps to Pdate. All other fields are copied as they are.
            sql = "SELECT NechesId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum FROM tblHotzaot"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "NewHotzaot")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("NewHotzaot").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("Hdate") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Hdate")
            NewRow("SugHotzaa") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("SugHotzaa")
            NewRow("Perut") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Desc")
            NewRow("OfenTashlum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("OfenTashlum")
            NewRow("CheckNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("CheckNum")
            NewRow("BankNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("BankNum")
            NewRow("SnifNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("SnifNum")
            NewRow("CheshbonNum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("CheshbonNum")
            NewRow("Pdate") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("PeraonDate")
            NewRow("Sapak") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Sapak")
            NewRow("Kabala") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Kabala")
            NewRow("Schum") = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Schum")

            ' The progress line shows the source date and description. It is added before the
            ' insert, so the last line shown is the row that was being written when a failure
            ' happens.
            NatunOver = dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("PeraonDate") & " " & dsOD.Tables("MisparHotzaot").Rows(incDecOD).Item("Desc")
            lstShidrug.Items.Add(NatunOver)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("NewHotzaot").Rows.Add(NewRow)
            da.Update(ds, "NewHotzaot")
            ds.Clear()
        Next
    End Sub
    Private Sub MisparTakbulimInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        ' The join attaches each source donation to its customer's apartment number. The apartment
        ' number is the only value that links it to the new DayarId.
        sqlOD = "SELECT tblCust.DiraNum, tblTruma.TrumaId, tblTruma.CustId, tblTruma.Tdate, tblTruma.SugTruma, tblTruma.OfenTashlum, tblTruma.Perut, tblTruma.CheckNum, tblTruma.BankNum, tblTruma.SnifNum, tblTruma.CheshbonNum, tblTruma.PeraonDate, tblTruma.CartisOwner, tblTruma.CartisNum, tblTruma.ZehutCartisOwner, tblTruma.AshrayOfenTashlum, tblTruma.TashlumimNum, tblTruma.PagTokef, tblTruma.Shname, tblTruma.KabalaNum, tblTruma.Schum FROM tblCust INNER JOIN tblTruma ON tblCust.[CustId] = tblTruma.[CustId]"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparTakbulim")
        MaxRowsOD = dsOD.Tables("MisparTakbulim").Rows.Count
    End Sub
    Private Sub HaatekTakbulim()
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,DayarId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,KabalaNum,Schum FROM tblTakbulim"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "NewTakbulim")
            Dim cb As New OleDbCommandBuilder(da)

            Dim NewRow As DataRow = ds.Tables("NewTakbulim").NewRow
            ' The apartment number must be read before CustIdToDayarId, because that method reads
            ' OldDiraNum to find the matching new apartment.
            OldDiraNum = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("DiraNum")
            CustIdToDayarId()
            NewRow("NechesId") = NechesIdChadash
            ' OldCustId holds the DayarId just looked up in the current database, not the source
            ' customer id.
            NewRow("DayarId") = OldCustId
            NewRow("Tdate") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Tdate")
            NewRow("SugTakbul") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("SugTruma")
            NewRow("OfenTashlum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("OfenTashlum")
            NewRow("Perut") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Perut")
            NewRow("CheckNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("CheckNum")
            NewRow("BankNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("BankNum")
            NewRow("SnifNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("SnifNum")
            NewRow("CheshbonNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("CheshbonNum")
            NewRow("Pdate") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("PeraonDate")
            ' The source Shname field is copied into VaadMember as it stands.
            NewRow("VaadMember") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Shname")
            NewRow("KabalaNum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("KabalaNum")
            NewRow("Schum") = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Schum")

            NatunOver = dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("PeraonDate") & " " & dsOD.Tables("MisparTakbulim").Rows(incDecOD).Item("Perut")
            lstShidrug.Items.Add(NatunOver)
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("NewTakbulim").Rows.Add(NewRow)
            da.Update(ds, "NewTakbulim")
            ds.Clear()
        Next
    End Sub
    ''' <summary>
    ''' Looks up the new apartment by property and apartment number, using the NN set so the insert
    ''' loop's ds is not disturbed. Rows(0) throws if no apartment matches, and with duplicate
    ''' apartment numbers the first row returned wins.
    ''' </summary>
    Private Sub CustIdToDayarId()
        dsNN.Dispose()
        dsNN.Clear()
        sqlNN = "SELECT DayarId, DiraNum FROM tblDayarim WHERE (NechesId = " & NechesIdChadash & ") AND (DiraNum = " & OldDiraNum & ")"
        daNN = New OleDbDataAdapter(sqlNN, con)
        daNN.Fill(dsNN, "OldCustNewDayar")
        OldCustId = dsNN.Tables("OldCustNewDayar").Rows(0).Item("DayarId")
    End Sub

    Private Sub HafelNechesMeshudrag()
        ds.Clear()
        ' There is no ORDER BY, so the row the provider returns first becomes the active property.
        ' This is not necessarily the property that was just migrated.
        sql = "SELECT NechesId,Address,City,Zip FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HafelNeches")
        NechesIdChoose = ds.Tables("HafelNeches").Rows(0).Item("NechesId")
    End Sub
    Private Sub NechesNivchar()
        ds.Clear()
        sql = "SELECT * FROM tblNeches WHERE NechesId = " & NechesIdChoose
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesNivchar")
        ' These values are written to the default instance of frmMain, so the main form shows the
        ' chosen property's address and city.
        frmMain.lblAddress.Text = ds.Tables("NechesNivchar").Rows(0).Item("Address")
        frmMain.lblCity.Text = ds.Tables("NechesNivchar").Rows(0).Item("City")
    End Sub
    Private Sub MechakNechesRek()
        ds.Clear()
        ' Running the DELETE through Fill executes it as the adapter's select command. No rows
        ' come back, so the named table stays empty. Only properties whose address is exactly that
        ' placeholder text are removed.
        sql = "DELETE FROM tblNeches WHERE Address = 'רחוב הנכס 0'"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "MechakNechesEmpty")
    End Sub

    Private Sub MisparVMembersOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblShadarim"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparVMembers")
        MaxRowsOD = dsOD.Tables("MisparVMembers").Rows.Count
    End Sub
    Private Sub HaatekVaadMembers()
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,VMemberName FROM tblVaadMembers"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "VaadMembers")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("VaadMembers").NewRow
            NewRow("NechesId") = NechesIdChadash
            ' The source Shname column becomes the committee member name.
            NewRow("VMemberName") = dsOD.Tables("MisparVMembers").Rows(incDecOD).Item("Shname")
            ds.Tables("VaadMembers").Rows.Add(NewRow)
            da.Update(ds, "VaadMembers")
            ds.Clear()
        Next
    End Sub
    ''' <summary>
    ''' Reads source meeting participants. AsefaId is copied as it stands in
    ''' ShmorMishtatfimOldDbNewDb, so it refers to meeting ids from the source file.
    ''' </summary>
    Private Sub MisparMishtatfimBasefot()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblAsefaMishtatef"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparMishtatfim")
        MaxRowsOD = dsOD.Tables("MisparMishtatfim").Rows.Count
    End Sub
    Private Sub ShmorMishtatfimOldDbNewDb()
        ' The early exit on zero rows has the same effect as the empty For loop below.
        If MaxRowsOD = 0 Then
            Exit Sub
        End If
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId,AsefaId,MishtatefName FROM tblAsefaMishtatfim"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "ShmorMishtatfim")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("ShmorMishtatfim").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("AsefaId") = dsOD.Tables("MisparMishtatfim").Rows(incDecOD).Item("AsefaId")
            NewRow("MishtatefName") = dsOD.Tables("MisparMishtatfim").Rows(incDecOD).Item("Mshem")
            ds.Tables("ShmorMishtatfim").Rows.Add(NewRow)
            da.Update(ds, "ShmorMishtatfim")
            ds.Clear()
        Next
    End Sub

    Private Sub MisparAsefotKayamotOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblAsefa"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "MisparAsefot")
        MaxRowsOD = dsOD.Tables("MisparAsefot").Rows.Count
    End Sub
    Private Sub HaatekAsefot()
        For incDecOD = 0 To MaxRowsOD - 1
            ' AsefaId is in the select list but is not assigned, so the target table generates it.
            sql = "SELECT AsefaId,NechesId,Adate,Subject,Message,SachMishtatfim,Bead,Neged,Nidcha,Huskam,YoshevRoshVaad FROM tblAsefa"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "OldAsefaToNewDb")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("OldAsefaToNewDb").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("ADate") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Adate")
            NewRow("Subject") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Subject")
            NewRow("Message") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Desc")
            ' SachMishtatfim and Nidcha are set to 0, and the chair field gets fixed text, because
            ' these values are not taken from the source row.
            NewRow("SachMishtatfim") = 0
            NewRow("Bead") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Bead")
            NewRow("Neged") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Neged")
            NewRow("Nidcha") = 0
            NewRow("Huskam") = dsOD.Tables("MisparAsefot").Rows(incDecOD).Item("Huskam")
            NewRow("YoshevRoshVaad") = "הנהלה"
            ds.Tables("OldAsefaToNewDb").Rows.Add(NewRow)
            da.Update(ds, "OldAsefaToNewDb")
            ds.Clear()
        Next
    End Sub
    Private Sub HaatekUserDetails()
        '-----------------------------------------  Copy DB to Db ----------------------------------
        dsOD.Clear()
        ' Overwrites the first tblUser row of the current database with registration fields from
        ' the first source row. This updates a row rather than inserting one, so it does not
        ' change @@IDENTITY. Both tables need at least one row, otherwise Rows(0) throws.
        sqlOD = "SELECT RegNum,ModoulType,RegStartDate,RegEndDate,PasValid FROM tblUser"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "OldUserDetails")

        sql = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NewUserDetails")
        Dim cb As New OleDbCommandBuilder(da)
        ds.Tables("NewUserDetails").Rows(0).Item("RegNum") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegNum")
        ds.Tables("NewUserDetails").Rows(0).Item("ModoulType") = dsOD.Tables("OldUserDetails").Rows(0).Item("ModoulType")
        ds.Tables("NewUserDetails").Rows(0).Item("RegStartDate") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegStartDate")
        ds.Tables("NewUserDetails").Rows(0).Item("RegEndDate") = dsOD.Tables("OldUserDetails").Rows(0).Item("RegEndDate")
        ds.Tables("NewUserDetails").Rows(0).Item("PasValid") = dsOD.Tables("OldUserDetails").Rows(0).Item("PasValid")
        da.Update(ds, "NewUserDetails")
    End Sub
    Private Sub HaatekNeches()
        Dim Address As String
        Dim City As String
        Dim Zip As String

        dsOD.Clear()
        ' Only the first tblAmuta row is read. Its address becomes the new property, and a null in
        ' any of these columns fails the assignment to String or Date.
        sqlOD = "SELECT Address,City,Zip,ItratPticha,PtichaDate FROM tblAmuta"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "NechasimYashsan")
        Address = dsOD.Tables("NechasimYashsan").Rows(0).Item("Address")
        City = dsOD.Tables("NechasimYashsan").Rows(0).Item("City")
        Zip = dsOD.Tables("NechasimYashsan").Rows(0).Item("Zip")
        ItratPtichaOd = dsOD.Tables("NechasimYashsan").Rows(0).Item("ItratPticha")
        PtichaDateOd = dsOD.Tables("NechasimYashsan").Rows(0).Item("PtichaDate")

        ds.Clear()
        sql = "SELECT Address,City,Zip,VaadEmail FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesChadash")
        Dim cb As New OleDbCommandBuilder(da)
        Dim NewRow As DataRow = ds.Tables("NechesChadash").NewRow
        NewRow("Address") = Address
        NewRow("City") = City
        NewRow("Zip") = Zip
        ' VaadEmail is given a fixed text value.
        NewRow("VaadEmail") = "vaademail"
        ds.Tables("NechesChadash").Rows.Add(NewRow)
        ' This insert creates the autonumber that KodNechesChadash reads next on the same
        ' connection.
        da.Update(ds, "NechesChadash")
    End Sub
    Private Sub HaatekVcheshbon()

        dsOD.Clear()
        ' The opening balance and date are read again from the first tblAmuta row. Bank, branch
        ' and account numbers are set to "0".
        sqlOD = "SELECT ItratPticha,PtichaDate FROM tblAmuta"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "OldUserVcheshbon")

        sql = "SELECT NechesId,ItratPticha,PtichaDate,BankNum,SnifNum,CheshbonNum FROM tblVcheshbon"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NewUserVcheshbon")
        Dim cb As New OleDbCommandBuilder(da)
        Dim NewRow As DataRow = ds.Tables("NewUserVcheshbon").NewRow
        NewRow("NechesId") = NechesIdChadash
        NewRow("ItratPticha") = dsOD.Tables("OldUserVcheshbon").Rows(0).Item("ItratPticha")
        NewRow("PtichaDate") = dsOD.Tables("OldUserVcheshbon").Rows(0).Item("PtichaDate")
        NewRow("BankNum") = "0"
        NewRow("SnifNum") = "0"
        NewRow("CheshbonNum") = "0"
        ds.Tables("NewUserVcheshbon").Rows.Add(NewRow)
        da.Update(ds, "NewUserVcheshbon")
    End Sub
    Private Sub ShmorDayarimFromOldToNewDb()
        ' Depends on MaxRowsOD and the KamutDayarim table that MisparDayarimInOldDb leaves in
        ' dsOD. Calling it without that step first would loop over whatever table the previous
        ' step counted.
        For incDecOD = 0 To MaxRowsOD - 1
            sql = "SELECT NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark FROM tblDayarim;"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "nunu")
            Dim cb As New OleDbCommandBuilder(da)
            Dim NewRow As DataRow = ds.Tables("nunu").NewRow
            NewRow("NechesId") = NechesIdChadash
            NewRow("DiraNum") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("DiraNum")
            NewRow("Dayar1") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Dayar1")
            NewRow("Dayar2") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Dayar2")
            NewRow("Lname") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Lname")
            NewRow("Status") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Status")
            NewRow("Paeil") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Paeil")
            ' Source Tel1, Tel2 and Fax map to Tel, Pel and Avoda.
            NewRow("Tel") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Tel1")
            NewRow("Pel") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Tel2")
            NewRow("Avoda") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Fax")
            NewRow("Email") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Email")
            NewRow("Remark") = dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Remark")

            lstShidrug.Items.Add(dsOD.Tables("KamutDayarim").Rows(incDecOD).Item("Lname"))
            lstShidrug.SelectedIndex = lstShidrug.Items.Count - 1

            ds.Tables("nunu").Rows.Add(NewRow)
            da.Update(ds, "nunu")
            ds.Clear()
        Next
    End Sub
    Private Sub MisparDayarimInOldDb()
        dsOD.Dispose()
        dsOD.Clear()
        sqlOD = "SELECT * FROM tblCust"
        daOD = New OleDbDataAdapter(sqlOD, conOD)
        daOD.Fill(dsOD, "KamutDayarim")
        MaxRowsOD = dsOD.Tables("KamutDayarim").Rows.Count
    End Sub
    Private Sub KodNechesChadash()
        ds.Clear()
        ' @@IDENTITY in Jet is scoped to the connection, which is why con must stay open from the
        ' tblNeches insert until this read. It returns a single row, so MaxRows - 1 is index 0.
        sql = "SELECT @@IDENTITY AS NechesId"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "KodNechesChadash")
        MaxRows = ds.Tables("KodNechesChadash").Rows.Count
        incDec = MaxRows - 1
        NechesIdChadash = ds.Tables("KodNechesChadash").Rows(incDec).Item("NechesId")
    End Sub

    Private Sub btnHafaala_Click(sender As Object, e As EventArgs) Handles btnHafaala.Click
        ' Shows the activation-code panel and clears the code box. The action text is appended to
        ' the shared Peilut log.
        pnlHafaalaNew.Visible = True

        Me.Cursor = Cursors.WaitCursor
        txtHafaala.Text = ""
        txtHafaala.Focus()
        Me.Cursor = Cursors.Default
        Peilut = Peilut & "לחץ להפעלה טלפונית" & vbCrLf
    End Sub
    Private Sub KraHDDrive()
        ' Only drive C is read. The value is the Windows volume serial, so it changes when the
        ' volume is reformatted.
        HDDriveNew = GetHDSerialNo("C")
    End Sub

    Function GetHDSerialNo(ByVal strDrive As String) As String
        If strDrive = "" Then strDrive = "C"

        ' The WMI path needs the drive letter plus a colon inside double quotes, for example
        ' Win32_LogicalDisk.DeviceID="C:". An empty argument falls back to C.
        Dim oDisk As New ManagementObject("Win32_LogicalDisk.DeviceID=" & Chr(34) & strDrive & ":" & Chr(34))
        oDisk.Get()

        Return oDisk("VolumeSerialNumber").ToString
    End Function
    ''' <summary>
    ''' Builds the expected activation code from today's date and the chosen term, and compares it
    ''' with the typed code. On a match it sets HafaalaIndicator to 1 and fills the licence type and
    ''' date range.
    ''' </summary>
    Private Sub KraNetunim()
        Dim sFormColor As String
        Dim sHafaala As String
        Dim s6S As String
        Dim ModoulCode As String

        Dim sDay As String
        Dim sYear As String
        Dim sMonth As String

        Dim sPassToCheck As String

        sHafaala = txtHafaala.Text

        ' The day and month are padded to two digits with "0#". The year is formatted as four
        ' digits and then cut to its last two digits by Mid.
        sDay = Format(DatePart("d", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "0#")
        sYear = Format(DatePart("yyyy", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "####")
        sYear = Mid(sYear, 3, 2)
        sMonth = Format(DatePart("m", Today.Date, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1), "0#")

        ModoulCode = "014"

        ' 014 is the default when no option is checked. The checks run in order, so if several
        ' options were somehow checked, the last one wins.
        If rdb14.Checked = True Then ModoulCode = "014"
        If rdb365.Checked = True Then ModoulCode = "365"
        If rdb999.Checked = True Then ModoulCode = "999"

        sFormColor = "2"

        ' The layout is day(2), 2, year(2), 2, month(2), 6, term(3), 8. That gives 2+1+2+1+2+1+3+1
        ' = 13 digits, which matches the length that makes the confirm button visible.
        sPassToCheck = sDay & sFormColor & sYear & sFormColor & sMonth & "6" & ModoulCode & "8"
        If sPassToCheck = sHafaala Then
            HafaalaIndicator = 1
            Select Case ModoulCode
                Case "014"
                    ModoulTypeNew = "Rent"
                    ' All dates are stored as dd/MM/yyyy strings. The end date is 14, 365 or 9999
                    ' days after today, depending on the term.
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd("d", 14, Today.Date), "dd/MM/yyyy")
                Case "365"
                    ModoulTypeNew = "Rent"
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd("d", 365, Today.Date), "dd/MM/yyyy")
                Case "999"
                    ModoulTypeNew = "Ownr"
                    RegStartDateNew = Format(Today.Date, "dd/MM/yyyy")
                    RegEndDateNew = Format(DateAdd("d", 9999, Today.Date), "dd/MM/yyyy")
            End Select

        End If
    End Sub

    Private Sub btnIshurHafaala_Click(sender As Object, e As EventArgs) Handles btnIshurHafaala.Click
        ' Applies the values prepared by KraNetunim. The stored serial is compared with HDDriveNew
        ' as last set by KraHDDrive, and this handler does not read the serial again.
        con.Open()

        dsTU.Clear()
        sqlTU = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,HdSn FROM tblUser"
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "IdkunRegistration")

        Dim RegNumAmi As Double = dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum")
        ' Each activation raises RegNum by 0.02, for example from 1.00 to 1.02.
        Dim RegNumNew As Double = RegNumAmi + 0.02
        Dim HdSnEimnamuk As String = dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn")

        If HDDriveNew <> HdSnEimnamuk Then
            MsgBox("התוכנה אינה פועלת על המחשב המקורי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחשב שונה מהמקור")
            con.Close()
        Else
            Dim cb As New OleDbCommandBuilder(daTU)
            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum") = RegNumNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("ModoulType") = ModoulTypeNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegStartDate") = RegStartDateNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("RegEndDate") = RegEndDateNew
            dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn") = HDDriveNew
            daTU.Update(dsTU, "IdkunRegistration")
            ' The connection must be closed before SochenChangeToAmi, because that method opens
            ' con itself and opening an already open connection throws.
            con.Close()
            SochenChangeToAmi()

            Dim str As String = ""
            str &= "התוכנה אושרה להפעלה" & vbCrLf
            str &= vbCrLf
            str &= "לאחר לחיצה על אישור, התוכנה תיסגר" & vbCrLf
            str &= "ויש להפעיל אותה מחדש" & vbCrLf
            str &= vbCrLf
            str &= "בהפעלה החדשה ניתן יהיה להמשיך לעבוד" & vbCrLf
            str &= "בהתאם לתנאי התשלום אשר בוצעו בפועל" & vbCrLf
            str &= vbCrLf
            str &= "בהצלחה" & vbCrLf
            str = str & ""
            MsgBox(str, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת תוכנה")
            End
        End If

    End Sub

    Private Sub SochenChangeToAmi()
        ' The shared Sochen* fields are set to fixed values and then written into the first
        ' tblSochen row. This needs at least one row in that table.
        SochenFullName = "ישראל ישראלי"
        SochenPel = "050-0000000"
        SochenEmail = "support@vendor.example"
        SochenWebSite = "http://vendor.example/"

        con.Open()
        dsSO.Clear()
        sqlSO = "SELECT SochenId,FullName,Pel,Email,WebSite FROM tblSochen"
        daSO = New OleDbDataAdapter(sqlSO, con)
        daSO.Fill(dsSO, "Sochen")
        MaxRowsSO = dsSO.Tables("Sochen").Rows.Count

        Dim cb As New OleDbCommandBuilder(daSO)
        dsSO.Tables("Sochen").Rows(0).Item("FullName") = SochenFullName
        dsSO.Tables("Sochen").Rows(0).Item("Pel") = SochenPel
        dsSO.Tables("Sochen").Rows(0).Item("Email") = SochenEmail
        dsSO.Tables("Sochen").Rows(0).Item("WebSite") = SochenWebSite
        daSO.Update(dsSO, "Sochen")

        con.Close()
    End Sub

    Private Sub btnReshset_Click(sender As Object, e As EventArgs) Handles btnReshset.Click
        pnlReshset.Visible = True
        pnlHafaala.Visible = False
        pnlHdSnNew.Visible = False
        pnlShidrug.Visible = False
        pnlKamutNechasim.Visible = False


        ' Loads the network flag into the check box. Only the exact text "כן" checks it, and any
        ' other value leaves it unchecked.
        con.Open()
        ds.Clear()
        sql = "SELECT Reshet FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetStatus")
        ReshsetUpdate = ds.Tables("ReshetStatus").Rows(0).Item("Reshet")
        If ReshsetUpdate = "כן" Then
            chkReshset.CheckState = CheckState.Checked
        Else
            chkReshset.CheckState = CheckState.Unchecked
        End If
        con.Close()
        Peilut = Peilut & "הפעיל או הסיר הפעלת רשת" & vbCrLf
    End Sub

    Private Sub btnReshetUpdate_Click(sender As Object, e As EventArgs) Handles btnReshetUpdate.Click
        con.Open()
        ds.Clear()
        ' SELECT * brings in the table's key columns, which the command builder needs to generate
        ' the UPDATE for the first row.
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetIdkun")
        Dim cb As New OleDbCommandBuilder(da)

        ' The check box is stored as one of two Hebrew strings, and BdokReshetStatus compares
        ' against the same "לא" value.
        If chkReshset.CheckState = CheckState.Checked Then
            ds.Tables("ReshetIdkun").Rows(0).Item("Reshet") = "כן"
        Else
            ds.Tables("ReshetIdkun").Rows(0).Item("Reshet") = "לא"
        End If

        da.Update(ds, "ReshetIdkun")
        con.Close()
        Me.Close()
    End Sub

    'pnlHdSnNew
    Private Sub btnHdSnNew_Click(sender As Object, e As EventArgs) Handles btnHdSnNew.Click
        ' Shows the stored and current volume serials side by side. The apply button is enabled
        ' only when the current serial equals the first line read from the remote file.
        pnlHdSnNew.Visible = True
        pnlReshset.Visible = False
        pnlHafaala.Visible = False
        pnlShidrug.Visible = False
        pnlKamutNechasim.Visible = False


        lblHdSnAmi.Text = ""
        lblHdSnNew.Text = ""
        lblHdSnOld.Text = ""
        btnHdSnHafel.Enabled = False

        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "GetOldHd")
        ' The serial bound at the last activation is read from the first tblUser row.
        lblHdSnOld.Text = ds.Tables("GetOldHd").Rows(0).Item("HdSn")
        con.Close()

        KraHDDrive()
        lblHdSnNew.Text = HDDriveNew

        ' When the stored and current serials already match, re-binding has nothing to do. The
        ' message is shown and the form is closed.
        If lblHdSnOld.Text = lblHdSnNew.Text Then
            btnHdSnHafel.Enabled = False
            MsgBox("פעולה זו לא ניתנת לביצוע", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת רשיון חדש")
            Me.Close()
        End If
        KraHdSnAmi()

        If lblHdSnAmi.Text = lblHdSnNew.Text Then
            btnHdSnHafel.Enabled = True
        Else
            btnHdSnHafel.Enabled = False
        End If

    End Sub

    Private Sub KraHdSnAmi()
        ' Reads only the first line of the remote text file over HTTP. A network error propagates
        ' to the click handler that called this.
        Dim UrlAddress As String
        Dim RishayonAmi As String
        UrlAddress = "http://vendor.example/uploads/vaadbait/Hafaala.txt"

        Dim Client As New System.Net.WebClient
        Dim Reader As New StreamReader(Client.OpenRead(UrlAddress))
        RishayonAmi = Reader.ReadLine
        Reader.Close() ' Mono keeps the connection until the response is closed: a third read would wait for it
        lblHdSnAmi.Text = RishayonAmi
    End Sub

    Private Sub btnHdSnHafel_Click(sender As Object, e As EventArgs) Handles btnHdSnHafel.Click
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HafelRishayonHdSnNew")
        Dim cb As New OleDbCommandBuilder(da)

        ' The current serial replaces the stored one. The application then exits so that the next
        ' start runs under the new binding.
        ds.Tables("HafelRishayonHdSnNew").Rows(0).Item("HdSn") = HDDriveNew
        da.Update(ds, "HafelRishayonHdSnNew")

        con.Close()
        Application.Exit()
    End Sub

    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' The hover look is taken from background images on buttons of the default frmNeches instance.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnHosafatNechesNumbers_Click(sender As Object, e As EventArgs) Handles btnHosafatNechesNumbers.Click
        pnlKamutNechasim.Visible = True
        pnlHdSnNew.Visible = False
        pnlReshset.Visible = False
        pnlHafaala.Visible = False
        pnlShidrug.Visible = False

        ' Shows the current property limit from the shared NihulNechesMax and starts the request
        ' at 0. The apply button stays disabled until KeyDown accepts a value.
        lblKamutNechasimNow.Text = NihulNechesMax
        lblKamutNechasimAmi.Text = ""
        btnKamutNechasimHafel.Enabled = False

        txtKamutNechasimReqest.Text = "0"
        txtKamutNechasimReqest.Focus()
    End Sub

    ''' <summary>
    ''' KeyDown fills the three counts, and btnKamutNechasimHafel writes KamutAmiSend.
    ''' HafaalaIndicator is 0 or 1 and is set by KraNetunim.
    ''' </summary>
    Dim KamutUserReq As Integer
    Dim KamutKaymetNow As Integer
    Dim KamutAmiSend As Integer
    Dim HafaalaIndicator As Byte = 0
    Private Sub txtKamutNechasimReqest_KeyDown(sender As Object, e As KeyEventArgs) Handles txtKamutNechasimReqest.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' The remote line is fetched on every Enter press. Val turns non-numeric text into 0.
            KraKamutNechasimAmi()

            KamutUserReq = Val(txtKamutNechasimReqest.Text)
            KamutKaymetNow = Val(lblKamutNechasimNow.Text)
            KamutAmiSend = Val(lblKamutNechasimAmi.Text)

            ' The checks run in order. For example, with a current limit of 3 and a remote value
            ' of 5: entering 3 or 2 is rejected as too low, 4 is rejected as not the paid amount,
            ' and 5 hides the box and enables the apply button. Each rejection puts current + 1
            ' back in the box.
            If KamutUserReq = KamutKaymetNow Then
                MsgBox("הכמות שציינת הינה הכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            ElseIf KamutUserReq < KamutKaymetNow Then
                MsgBox("הכמות שציינת קטנה מהכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            ElseIf KamutUserReq <> KamutAmiSend Then
                MsgBox("כמות הנכסים שציינת אינה מתאימה לכמות הנכסים עבורם שילמת. נא בדוק שוב ובצע תיקון", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאת כמות נכסים")
                txtKamutNechasimReqest.Text = KamutKaymetNow + 1
                txtKamutNechasimReqest.Focus()
                Exit Sub
            ElseIf KamutUserReq = KamutAmiSend Then
                txtKamutNechasimReqest.Visible = False
                ' The label is overwritten with a prompt. KamutAmiSend keeps the numeric value
                ' that was parsed before the overwrite.
                lblKamutNechasimAmi.Text = "נא לחץ על אישור"
                btnKamutNechasimHafel.Enabled = True
            Else

            End If

        Else

        End If
    End Sub

    Private Sub KraKamutNechasimAmi()
        Dim UrlAddress As String
        Dim RishayonAmi As String
        UrlAddress = "http://vendor.example/uploads/vaadbait/Hafaala.txt"

        Dim Client As New System.Net.WebClient
        Dim Reader As New StreamReader(Client.OpenRead(UrlAddress))
        RishayonAmi = Reader.ReadLine
        Reader.Close() ' Mono keeps the connection until the response is closed: a third read would wait for it
        lblKamutNechasimAmi.Text = RishayonAmi
    End Sub

    Private Sub txtKamutNechasimReqest_TextChanged(sender As Object, e As EventArgs) Handles txtKamutNechasimReqest.TextChanged

    End Sub

    Private Sub btnKamutNechasimHafel_Click(sender As Object, e As EventArgs) Handles btnKamutNechasimHafel.Click
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "HagdelKamutNechasim")
        Dim cb As New OleDbCommandBuilder(da)
        ' NechesMax in the first tblUser row gets the remote value that was accepted in KeyDown.
        ds.Tables("HagdelKamutNechasim").Rows(0).Item("NechesMax") = KamutAmiSend

        da.Update(ds, "HagdelKamutNechasim")
        con.Close()

        Me.Close()
    End Sub

    Private Sub btnSoftwareUpdate_Click(sender As Object, e As EventArgs) Handles btnSoftwareUpdate.Click
        Dim UrlAddress As String
        UrlAddress = "https://vendor.example/webfiles/exedownload/VaadBait.exe"
        ' The download address is passed to NavigateWebURL, and the click is appended to the
        ' Peilut log.
        NavigateWebURL(UrlAddress, "default")

        Peilut = Peilut & "לחץ על ביצוע שדרוג" & vbCrLf
    End Sub

    Private Sub btnKodChadash_Click(sender As Object, e As EventArgs) Handles btnKodChadash.Click
        txtHafaala.Text = ""
        txtHafaala.Focus()
    End Sub

    Private Sub txtHafaala_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtHafaala.KeyPress
        ' Setting Handled for any non-digit key press blocks letters, and also Backspace and other
        ' control characters. Pasted text is not filtered here.
        e.Handled = Not Char.IsDigit(e.KeyChar)
    End Sub

    Private Sub txtHafaala_TextChanged(sender As Object, e As EventArgs) Handles txtHafaala.TextChanged
        ' The confirm button appears only at exactly 13 characters, which is the length KraNetunim
        ' builds.
        If Len(txtHafaala.Text) = 13 Then
            btnIshurHafaalaNew.Visible = True
        Else
            btnIshurHafaalaNew.Visible = False
        End If
    End Sub

    Private Sub btnIshurHafaalaNew_Click(sender As Object, e As EventArgs) Handles btnIshurHafaalaNew.Click
        ' The indicator is reset first so that a match left from an earlier attempt can't be
        ' reused. The serial is read before validation, so HDDriveNew is current for the check
        ' below.
        HafaalaIndicator = 0
        KraHDDrive()
        KraNetunim()
        If HafaalaIndicator = 0 Then
            MsgBox("קוד ההפעלה שגוי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "קוד שגוי")
            txtHafaala.Text = ""
            txtHafaala.Focus()
            Exit Sub
        End If

        con.Open()

        dsTU.Clear()
        sqlTU = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,HdSn FROM tblUser"
        daTU = New OleDbDataAdapter(sqlTU, con)
        daTU.Fill(dsTU, "IdkunRegistration")

        Dim RegNumAmi As Double = dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum")
        Dim RegNumNew As Double = RegNumAmi + 0.02
        Dim HdSnEimnamuk As String = dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn")

        ' BdokReshetStatus uses con, so it has to run while the connection opened above is still
        ' open.
        BdokReshetStatus()
        ' The disk-serial check applies only when the network flag is exactly "לא". With any other
        ' value, the activation is written whatever the serial.
        If ReshsetUpdate = "לא" Then
            If HDDriveNew <> HdSnEimnamuk Then
                MsgBox("התוכנה אינה פועלת על המחשב המקורי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחשב שונה מהמקור")
                con.Close()
                Exit Sub
            End If
        End If
        Dim cb As New OleDbCommandBuilder(daTU)
        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegNum") = RegNumNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("ModoulType") = ModoulTypeNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegStartDate") = RegStartDateNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("RegEndDate") = RegEndDateNew
        dsTU.Tables("IdkunRegistration").Rows(0).Item("HdSn") = HDDriveNew
        ' Writes the raised RegNum, the new type and dates, and the current serial. End then stops
        ' the process, which is why the message asks for a restart.
        daTU.Update(dsTU, "IdkunRegistration")
        con.Close()


        Dim str As String = ""
        str &= "התוכנה אושרה להפעלה" & vbCrLf
        str &= vbCrLf
        str &= "לאחר לחיצה על אישור, התוכנה תיסגר" & vbCrLf
        str &= "ויש להפעיל אותה מחדש" & vbCrLf
        str &= vbCrLf
        str &= "בהפעלה החדשה ניתן יהיה להמשיך לעבוד" & vbCrLf
        str &= "בהתאם לתנאי התשלום אשר בוצעו בפועל" & vbCrLf
        str &= vbCrLf
        str &= "בהצלחה" & vbCrLf
        str = str & ""
        MsgBox(str, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "הפעלת תוכנה")
        End

    End Sub

    ''' <summary>
    ''' Reads the network flag from the first tblUser row into ReshsetUpdate. It reuses ds and da
    ''' and expects con to be open already.
    ''' </summary>
    Private Sub BdokReshetStatus()
        ds.Clear()
        sql = "SELECT Reshet FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReshetStatus")
        ReshsetUpdate = ds.Tables("ReshetStatus").Rows(0).Item("Reshet")
    End Sub
End Class
