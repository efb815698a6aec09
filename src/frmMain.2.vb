Imports System.Data.OleDb
Imports System.IO
Imports System.Threading
Imports System.Drawing.Printing
Imports System.Net
Partial Public Class frmMain
    Inherits Form

    Private Sub GibuyOtomati()
        Dim AppPath As String = App_Path() & "GibuyKavua"
        If Not Directory.Exists(AppPath) Then
            ' CreateDirectory also creates any missing parent folders.
            Directory.CreateDirectory(AppPath)
            Application.DoEvents()
        End If
        Me.Cursor = Cursors.WaitCursor
        Dim FinalName As String
        Dim OriginName As String
        Dim DestName As String
        ' "HH" is the hour on a 24-hour clock. DatePart values have no leading zeros, so day and
        ' month may be one or two digits.
        Dim SheemHikia As String = Format(Now, "HH-mm-ss")
        Dim gibuyName As String = "GibuyNov-" & DatePart("d", Now) & "-" & DatePart("m", Now) & "-" & DatePart("yyyy", Now) & "-" & SheemHikia
        Dim TmpPath As String = AppPath & "\" & gibuyName
        ' CreateDirectory does nothing if the folder already exists.
        Directory.CreateDirectory(TmpPath)
        FinalName = "\NovDb.mdb"
        OriginName = Variables.App_Path() & "\" & "NovDb.mdb"
        DestName = TmpPath & FinalName
        FileSystem.FileCopy(OriginName, DestName)

    End Sub
    Private Sub AdkenZmanSgiratTochna()

        If con.State = ConnectionState.Closed Then con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblEntries"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "AdkenZmanSgira")
        MaxRows = ds.Tables("AdkenZmanSgira").Rows.Count
        ' The query has no ORDER BY, so this is the last row the provider returns. An empty
        ' tblEntries gives index -1 and throws.
        incDec = MaxRows - 1
        KamutKnisot = MaxRows - 1

        ' The command builder derives the UPDATE from the SELECT and needs a primary key in
        ' tblEntries.
        Dim cbSgira As New OleDbCommandBuilder(da)
        ' Column index 3 gets a 24-hour time, e.g. 14:05.
        ds.Tables("AdkenZmanSgira").Rows(incDec).Item(3) = Format(Now, "HH:mm")
        da.Update(ds, "AdkenZmanSgira")
        con.Close()

    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before any helper below opens con.
        con.ConnectionString = DbProvider & DbSource

        HatzegYomDate()
        Hagdarot()
        KnisotLaTochna()
        NechesRishoni()
        HodaatPticha()
        BdokMesimotTableExist()

        ' Zero falls into this warning branch, while the Demo and Rent cases below treat zero as
        ' ended.
        If YamimLeft < 20 And YamimLeft >= 0 Then
            txtMessages.Text = ""
            txtMessages.Text = "תקופת השימוש בתוכנה עומדת להסתיים בעוד " & YamimLeft & " ימים"
            lblSochenOrStatus.ForeColor = Color.Red

        ElseIf YamimLeft < 0 Then
            txtMessages.Text = ""
            ' A Matzav other than 1 or 2 leaves the message empty.
            If Matzav = 1 Then txtMessages.Text = SyumDemo
            If Matzav = 2 Then txtMessages.Text = SyumRent
            lblSochenOrStatus.ForeColor = Color.Red
        End If

        LoadStartWebBrowser()

        Select Case NihulModoulType

            Case "Demo"
                prgYamimLeft.Visible = True
                ' ProgressBar.Value throws if it exceeds Maximum, so YamimLeft must stay at or
                ' below 30 here and at or below 365 under "Rent".
                prgYamimLeft.Maximum = 30
                lblStatusTochna.Text = "חינם ל 30 יום נסיון"
                lblSochenOrStatus.Text = "להפעלה צור קשר: " & SochenFullName & "/" & SochenPel
                If YamimLeft <= 0 Then
                    lblSochenOrStatus.Text = "זמן השימוש בתוכנה הסתיים" & vbCrLf & SochenFullName & "/" & SochenPel
                    prgYamimLeft.Value = 0
                Else
                    lblSochenOrStatus.Text = "נותרו עוד: " & YamimLeft & " יום לשימוש בתוכנה"
                    prgYamimLeft.Value = YamimLeft
                End If

            Case "Rent"
                prgYamimLeft.Visible = True
                prgYamimLeft.Maximum = 365
                lblStatusTochna.Text = "תוכנה בשכירות לתקופה מוגבלת"
                If YamimLeft <= 0 Then
                    lblSochenOrStatus.Text = "זמן השימוש בתוכנה הסתיים" & vbCrLf & "צור קשר. 050-0000000 ישראל"
                    prgYamimLeft.Value = 0
                Else
                    lblSochenOrStatus.Text = "נותרו עוד: " & YamimLeft & " יום לשימוש בתוכנה"
                    prgYamimLeft.Value = YamimLeft
                End If
                prgYamimLeft.Visible = True

            ' Any other NihulModoulType leaves these labels and the progress bar unchanged.
            Case "Ownr"
                lblStatusTochna.Text = "תוכנה ברכישה ללא הגבלת זמן"
                prgYamimLeft.Visible = False
                lblSochenOrStatus.Visible = False

        End Select

        ' The window must be maximized before HagadarotTefasim, which sizes each child form as
        ' Me.Width - 110 by Me.Height - 110.
        Me.WindowState = FormWindowState.Maximized
        HagadarotTefasim()
        tlpPticha.Visible = True
        ' The order matters. The new property is added first, then the NechesId 1 row and its
        ' dependents are deleted, then the labels are reloaded from the first remaining row.
        If KnisaRishona = 1 Then
            btnNechesAdd_Click(sender, e)
            MechakNechesRek()
            HafelNechesChadash()
            KnisaRishona = 0
        End If
        EmailMishtamesh()
        ' This can end the process after the rest of the start-up has run.
        BdokEimTochnaMushbetet()

        ' This opens the session log, and ShelachToSql appends the end time.
        Peilut &= vbCrLf
        Peilut &= "התחלה: " & Now & vbCrLf


    End Sub

    Private Sub LoadStartWebBrowser()
        Dim url As String = ""

        Try

            ' An unmatched type leaves url empty, and WebRequest.Create then throws into the
            ' Catch.
            Select Case NihulModoulType

                Case "Demo"
                    url = "http://files.example/wp-content/uploads/vaadbait/demo.txt"

                Case "Rent"
                    url = "http://files.example/wp-content/uploads/vaadbait/rent.txt"

                Case "Ownr"
                    url = "http://files.example/wp-content/uploads/vaadbait/ownr.txt"

            End Select

            Dim x As HttpWebRequest = WebRequest.Create(url)
            Dim y As HttpWebResponse = x.GetResponse()
            Dim z As New StreamReader(y.GetResponseStream())
            ' Only the first line of the response is used.
            Dim URLStart As String = z.ReadLine()
            z.Close()
            Dim startUri As Uri = Nothing
            ' Only an absolute http or https address is used. Anything else, including an empty
            ' first line, goes to the fallback page.
            If Not Uri.TryCreate(If(URLStart, "").Trim(), UriKind.Absolute, startUri) OrElse
               (startUri.Scheme <> Uri.UriSchemeHttp AndAlso startUri.Scheme <> Uri.UriSchemeHttps) Then
                wbrInternet.Navigate("https://vaadbait.software-house.example/blog")
                Exit Sub
            End If
            wbrInternet.Navigate(startUri)

        Catch ex As Exception
            wbrInternet.Navigate("https://vaadbait.software-house.example/blog")

        End Try
    End Sub
    Private Sub VaadbaitContact()

        frmVideo.wbrInternet.Navigate("https://software-house.example/contact/?tid=VAADBAIT", False)
        ' ShelachToSql finds fields by element id, so the page must finish loading first. Messages
        ' keep being pumped meanwhile.
        While frmVideo.wbrInternet.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        End While

        ShelachToSql()

        Exit Sub

    End Sub
    Private Sub BdokMesimotTableExist()

        ' con must be closed on entry. Open on an already open connection throws.
        con.Open()

        ' Any SELECT failure is taken to mean the table is missing, not only a missing table.
        Try
            ds.Clear()
            sql = "SELECT * FROM tblTizkoret"
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(ds, "MesimotCheck")
            MaxRows = ds.Tables("MesimotCheck").Rows.Count

        Catch ex As Exception
            ' This runs while con is still open, because the CREATE command uses it.
            TzorTableMesimot()
        End Try


        con.Close()

    End Sub
    Private Sub TzorTableMesimot()

        Using cmdCreate As New OleDb.OleDbCommand()
            cmdCreate.Connection = con

            ' Access DDL: COUNTER is an autonumber and YesNo is a boolean column.
            cmdCreate.CommandText = "CREATE TABLE tblTizkoret ([TizkoretId] COUNTER NOT NULL PRIMARY KEY, [NechesId] LONG, [Tdate] datetime, [Ttime] datetime, [Tizkoret] VARCHAR(255), [Butza] YesNo)"
            ' Errors are ignored, e.g. when the table already exists.
            Try
                cmdCreate.ExecuteNonQuery()
            Catch ex As Exception

            End Try

        End Using

    End Sub
    Private Sub BdokEimTochnaMushbetet()

        ' If the remote list names this serial, HashbetTochna stores the flag and kills the
        ' process. The local check below is reached only otherwise.
        HashbetTochna()

        ' con is not opened here. Fill opens a closed connection itself and closes it again.
        ds.Clear()
        sql = "SELECT * FROM tblPasswordAdmin WHERE PassRegId = 49"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "TochnaMushbetet")

        ' A row with PassRegId = 49 must exist, or Rows(0) throws.
        Dim sisma As String = ds.Tables("TochnaMushbetet").Rows(0)("Sisma")

        ' "5252" is the value ShabeshManuyKavua writes. Once it is stored, every later start ends
        ' here, even with no network.
        If sisma = "5252" Then

            Dim MsgShabesh As String = ""
            MsgShabesh &= "התוכנה מושבתת מסיבה לא ברורה" & vbCrLf
            MsgShabesh &= vbCrLf
            MsgShabesh &= "נא צור קשר בדחיפות לטיפול בבעיה" & vbCrLf
            MsgShabesh &= "050-0000000 / 052-0000000" & vbCrLf
            MsgShabesh &= "ישראל ישראלי" & vbCrLf
            MsgShabesh &= "תוכנות לדוגמה - תוכנות" & vbCrLf
            MsgShabesh = If(MsgShabesh Is Nothing, "", MsgShabesh)

            MsgBox(MsgShabesh, vbOKOnly + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "יציאה")
            Dim ProcessClose As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
            ' Kill ends the process at once, so no closing events run.
            ProcessClose.Kill()
        End If

    End Sub
    Private Sub HashbetTochna()

        Try
            Dim line As String = ""
            Dim x As HttpWebRequest = WebRequest.Create("http://files.example/wp-content/uploads/vaadbait/HashbetTochna.txt")
            Dim y As HttpWebResponse = x.GetResponse()
            Dim z As New StreamReader(y.GetResponseStream())
            ' Each line must equal NihulHdSn exactly. Case and surrounding spaces count.
            While z.Peek <> -1
                line = z.ReadLine()
                If NihulHdSn = line Then
                    Dim MsgShabesh As String = ""
                    MsgShabesh &= "התוכנה מושבתת מסיבה לא ברורה" & vbCrLf
                    MsgShabesh &= vbCrLf
                    MsgShabesh &= "נא צור קשר בדחיפות לטיפול בבעיה" & vbCrLf
                    MsgShabesh &= "050-0000000 / 052-0000000" & vbCrLf
                    MsgShabesh &= "ישראל ישראלי" & vbCrLf
                    MsgShabesh &= "תוכנות לדוגמה - תוכנות" & vbCrLf
                    MsgShabesh = If(MsgShabesh Is Nothing, "", MsgShabesh)
                    ' The flag is written to the database before the message box, so it is already
                    ' stored when the process is killed.
                    ShabeshManuyKavua()
                    MsgBox(MsgShabesh, vbOKOnly + vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "יציאה")
                    Dim ProcessClose As System.Diagnostics.Process = System.Diagnostics.Process.GetCurrentProcess()
                    ProcessClose.Kill()
                End If
            End While

            z.Close()

        Catch ex As Exception

        End Try

    End Sub
    Private Sub ShabeshManuyKavua()

        ds.Clear()
        sql = "SELECT * FROM tblPasswordAdmin WHERE PassRegId = 49"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "MashbitTochna")

        ' The command builder needs a primary key on tblPasswordAdmin to build the UPDATE.
        Dim cbSisma As New OleDbCommandBuilder(da)
        ds.Tables("MashbitTochna").Rows(0)("Sisma") = "5252"
        da.Update(ds, "MashbitTochna")

    End Sub
    Private Sub EmailMishtamesh()

        Dim EmailFile As String = Variables.App_Path() & "LogIn.txt"
        If Not File.Exists(EmailFile) Then
            ' File.Create returns an open stream. It is disposed so the reader below can open the
            ' file.
            File.Create(EmailFile).Dispose()
        End If
        Dim OpenStream As New StreamReader(EmailFile)

        Try
            ' ReadLine on an empty file returns Nothing, so EmailSql is Nothing rather than "".
            ' Only the Catch sets "".
            EmailSql = OpenStream.ReadLine
            OpenStream.Close()

        Catch ex As Exception
            EmailSql = ""
            OpenStream.Close()

        End Try

    End Sub
    Private Sub KamutNechasim()

        con.Open()

        Try
            ds.Clear()
            sql = "SELECT * FROM tblNeches"
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(ds, "KamutNechasim")
            MaxRows = ds.Tables("KamutNechasim").Rows.Count
            SachNechasim = MaxRows

        Catch ex As Exception
            SachNechasim = 0

        End Try

        con.Close()

    End Sub
    Private Sub KamutPeulot()

        con.Open()

        Try
            ds.Clear()
            sql = "SELECT * FROM tblTakbulim"
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(ds, "KamutTakbulim")
            MaxRows = ds.Tables("KamutTakbulim").Rows.Count
            SachPeulot = MaxRows

        Catch ex As Exception
            SachPeulot = 0

        End Try

        con.Close()

    End Sub
    Private Sub KamutDayarim()

        con.Open()

        Try
            ds.Clear()
            sql = "SELECT * FROM tblDayarim"
            da = New OleDb.OleDbDataAdapter(sql, con)
            da.Fill(ds, "Kamut")
            MaxRows = ds.Tables("Kamut").Rows.Count
            SachDayarim = MaxRows

        Catch ex As Exception
            ' On failure this reports 1, while KamutPeulot and KamutNechasim report 0.
            SachDayarim = 1

        End Try

        con.Close()

    End Sub
    Private Sub ShelachToSql()

        ' This closes the session log begun in frmMain_Load.
        Peilut &= "סיום: " & Now & vbCrLf
        Peilut &= "************************************"
        Me.Cursor = Cursors.WaitCursor


        ' Each count opens and closes con itself, so con must be closed on entry.
        KamutDayarim()
        KamutPeulot()
        KamutNechasim()

        ' The report carries the licence fields, EmailSql, NihulPasValid, the three counts and the
        ' session log in Peilut.
        Dim EmailMessage = "תוכנה= עד בית" & vbCrLf &
                "גירסה= " & lblSoftwareVersion.Text & vbCrLf &
                "סוג= " & NihulModoulType & vbCrLf &
                "hdsn= " & NihulHdSn & vbCrLf &
                "ת.התחלה= " & Format(Variables.NihulRegStartDate, "dd/MM/yyyy") & vbCrLf &
                "ת.סיום= " & Format(Variables.NihulRegEndDate, "dd/MM/yyyy") & vbCrLf &
                "כתובת= " & lblAddress.Text & vbCrLf &
                "עיר= " & lblCity.Text & vbCrLf &
                "אי-מייל= " & EmailSql & vbCrLf &
                "סיסמה= " & NihulPasValid & vbCrLf &
                "דיירים= " & SachDayarim & vbCrLf &
                "תקבולים= " & SachPeulot & vbCrLf &
                "נכסים= " & SachNechasim & vbCrLf &
                "סיכום: " & Variables.Peilut
        Try
            ' If the page lacks these ids or has not loaded, the exception is swallowed and
            ' nothing is sent.
            frmVideo.wbrInternet.Document.GetElementById("your-name").SetAttribute("value", "תוכנת ועד בית הופעלה")
            frmVideo.wbrInternet.Document.GetElementById("your-email").SetAttribute("value", "sender@software-house.example")
            frmVideo.wbrInternet.Document.GetElementById("your-subject").SetAttribute("value", lblAddress.Text)
            frmVideo.wbrInternet.Document.GetElementById("your-message").SetAttribute("value", EmailMessage)
            ' This blocks the UI thread for one second before submitting.
            Threading.Thread.Sleep(1000)
            ' Navigation must be allowed for the form submit to post.
            frmVideo.wbrInternet.AllowNavigation = True
            frmVideo.wbrInternet.Document.Forms(0).InvokeMember("submit")

        Catch ex As Exception

        End Try
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub HafelNechesChadash()

        con.Open()

        ds.Clear()
        sql = "SELECT * FROM tblNeches"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesNivchar")

        ' The first row returned is used, with no ORDER BY. An empty tblNeches throws here.
        lblAddress.Text = ds.Tables("NechesNivchar").Rows(0)("Address")
        lblCity.Text = ds.Tables("NechesNivchar").Rows(0)("City")
        NechesIdChoose = ds.Tables("NechesNivchar").Rows(0)("NechesId")

        con.Close()

    End Sub
    Private Sub MechakNechesRek()

        If con.State = ConnectionState.Closed Then con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblNeches WHERE NechesId = 1"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "MechikatNechesRek")
        ' A row with NechesId 1 must exist, or Rows(0) throws.
        NechesIdRek = ds.Tables("MechikatNechesRek").Rows(0)("NechesId")
        ' Fill is used only to execute each DELETE. No rows come back.
        dsDL.Clear()
        sqlDL = "DELETE FROM tblNeches WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakNeches")
        dsDL.Clear()
        sqlDL = "DELETE FROM tblDayarim WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakDayarim")
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugHotzaa WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakSugHotzaa")
        dsDL.Clear()
        sqlDL = "DELETE FROM tblSugTakbul WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakSugTakbul")
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVaadMembers WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakVaadMembers")
        dsDL.Clear()
        sqlDL = "DELETE FROM tblVcheshbon WHERE NechesId = " & NechesIdRek    ' Delete action query.
        daDL = New OleDbDataAdapter(sqlDL, con)
        daDL.Fill(dsDL, "MechakVcheshbon")
        con.Close()

    End Sub
    Private Sub HagadarotTefasim()

        With frmDayarim

            ' Panels start hidden at fixed positions. Each screen shows the one it needs.
            With .tlpDayarim
                .Visible = False
                .Location = New Point(2, 59)
                .Width = 887
                .Height = 285
            End With

            With .tlpPirteyDayar
                .Visible = False
                .Location = New Point(2, 349)
                .Width = 887
                .Height = 140
            End With

            With .tlpAsefatDayarimNew
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 888
                .Height = 426
            End With

            With .tlpAsefotDayarim
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 888
                .Height = 426
            End With

            With .tlpDayarimLetters
                .Visible = False
                .Location = New Point(1, 74)
                .Width = 841
                .Height = 380
            End With

            With .tlpDayarNewLetter
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 888
                .Height = 426
            End With

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen


        End With


        With frmTakbulim

            With .tlpTakbulim
                .Visible = False
                .Location = New Point(1, 200)
                .Width = 888
                .Height = 194
            End With

            With .tlpKartisDayar
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 882
                .Height = 130
            End With

            With .tlpTakbulNew
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 882
                .Height = 140
            End With

            With .tlpShnati
                .Visible = False
                .Location = New Point(1, 212)
                .Width = 882
                .Height = 65
            End With

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

        With frmHotzaot

            With .tlpHotzaot
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 882
                .Height = 265
            End With

            With .tlpHotzaaNew
                .Visible = False
                .Location = New Point(1, 70)
                .Width = 882
                .Height = 100
            End With

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

        With frmNeches

            With .tlpNechesChadash
                .Visible = False
                .Location = New Point(121, 198)
                .Width = 615
                .Height = 145
            End With

            With .tlpNechasim
                .Visible = False
                .Location = New Point(154, 76)
                .Width = 599
                .Height = 415
            End With

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With


        With frmDochIncomeExpense

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With


        With frmGviya

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

        With frmBank

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

        With frmEmail

            With .tlpShonot
                .Visible = False
                .Location = New Point(524, 79)
                .Width = 361
                .Height = 413
            End With

            With .tlpEmailDayarim
                .Visible = False
                .Location = New Point(524, 79)
                .Width = 361
                .Height = 413
            End With

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

        With frmVideo

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With


        With frmIndexes

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With


        With frmHafkadot

            .Width = Me.Width - 110
            .Height = Me.Height - 110
            .StartPosition = FormStartPosition.CenterScreen

        End With

    End Sub
    Private Sub NechesRishoni()
        If con.State = ConnectionState.Closed Then con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "NechesRishoni")
        MaxRows = ds.Tables("NechesRishoni").Rows.Count
        ' At least one property row must exist, or Rows(0) throws.
        NechesIdChoose = ds.Tables("NechesRishoni").Rows(0)("NechesId")
        lblAddress.Text = ds.Tables("NechesRishoni").Rows(0)("Address")
        lblCity.Text = ds.Tables("NechesRishoni").Rows(0)("City")
        con.Close()

    End Sub
    Private Sub Hagdarot()

        tlpDayarim.Visible = False
        tlpTakbulim.Visible = False
        tlpHotzaot.Visible = False
        tlpNeches.Visible = False
        tlpShonot.Visible = False
        tlpMaazan.Visible = False
        ' The start panel stays hidden until frmMain_Load shows it after layout.
        tlpPticha.Visible = False

        With tlpMain
            ' The browser sits in row 2 and spans 10 rows of tlpMain.
            .SetRow(wbrInternet, 2)
            .SetRowSpan(wbrInternet, 10)

        End With

        HaaleLogo()
    End Sub

End Class
