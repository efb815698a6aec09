' Composes and sends one email through Gmail's SMTP server from a Windows Forms dialog, optionally
' attaching a user-chosen file and the application's NovDb.mdb data file. On load the form clears
' its fields, then uses the shared DayarimPeulaIndicator to pick a layout: values 5 and 6 show the
' tenant address grid, fill it from tblDayarim for the selected property, and prefill text built
' from frmDayarim's controls, while 11 shows the other panel instead. Entering a grid cell stores
' that row's address in NimaanEmail, which btnNimaanAdd appends to the comma-separated recipient
' box that btnSend later splits. Template buttons overwrite the subject and body, and btnGibuyNov
' also sets NovDbIndicator so that sending attaches the data file. Saved sender credentials are
' read from LogIn.txt at load and rewritten after a successful send when the remember box is
' checked.
Option Explicit On
Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.IO
Imports System.Security.Cryptography

Public Class frmEmail
    ''' <summary>
    ''' The connection string is assigned in frmEmail_Load, and the connection is opened only inside
    ''' LoadDayarimEmailList.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim ds As New DataSet 'dataset for storing the data from the DataAdapter
    Dim da As New OleDbDataAdapter
    Dim sql As String

    Dim incDec As Integer
    ''' <summary>
    ''' Row count from the last LoadDayarimEmailList call; zero means no tenant of the property has
    ''' a usable address.
    ''' </summary>
    Dim MaxRows As Integer

    Dim dsEM As New DataSet 'dataset for storing the data from the DataAdapter
    Dim daEM As New OleDbDataAdapter
    Dim sqlEM As String
    Dim incDecEM As Integer
    Dim MaxRowsEM As Integer
    ''' <summary>
    ''' Address from column 3 of the grid row last entered; it stays Nothing until a cell has been
    ''' entered.
    ''' </summary>
    Dim NimaanEmail As String
    ''' <summary>
    ''' 1 means the next send attaches NovDb.mdb. btnGibuyNov_Click sets it, while frmEmail_Load and
    ''' a successful send reset it to 0.
    ''' </summary>
    Dim NovDbIndicator As Byte
    ''' <summary>
    ''' Closes without sending, and the composed text is discarded.
    ''' </summary>
    Private Sub btnBitul_Click(sender As System.Object, e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", vbInformation + vbMsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub


    ''' <summary>
    ''' Hover styling borrows the round button images from frmNeches's default instance; the same
    ''' pattern is repeated for btnSend and btnVideo.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(sender As Object, e As System.EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Builds the MailMessage from the text boxes and sends it over Gmail on port 587 with SSL,
    ''' logging in with the sender's Gmail address and the password box. On success it resets
    ''' NovDbIndicator, optionally saves the credentials and closes the form. On any exception the
    ''' full text is shown and the form stays open for another try. The Finally block disposes the
    ''' message and the client in both cases.
    ''' </summary>
    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        Dim NovDbAttach As System.Net.Mail.Attachment
        Dim i As Byte
        Dim objEmail As MailMessage = New MailMessage
        Dim objSMTPClient As New SmtpClient("smtp.gmail.com")
        Dim SendersEmail As String

        ' Only emptiness is checked here; a malformed address makes MailAddressCollection.Add
        ' throw, which the Catch below reports.
        If String.IsNullOrEmpty(txtTo.Text) Then
            MsgBox("יש להוסיף נמענים לקבלת דואר אלקטרוני", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "שגיאה")
            Exit Sub
        End If

        Cursor.Current = Cursors.WaitCursor

        Try
            SendersEmail = txtSenderEmail.Text + "@gmail.com"
            Dim ToArray() As String = txtTo.Text.Split(",")
            objEmail.Subject = txtSubject.Text
            For i = 0 To ToArray.Length - 1
                objEmail.[To].Add(ToArray(i))
            Next
            ' The display name is non-ASCII text, so it is passed with UTF-8 encoding for the
            ' header.
            objEmail.From = New MailAddress(SendersEmail, "ועד הבית", System.Text.Encoding.UTF8)
            objEmail.Body = txtMessage.Text
            ' An empty path means no attachment. Otherwise the Attachment constructor opens the
            ' file, and a bad path throws into the Catch.
            If String.IsNullOrEmpty(txtAttach.Text) Then
            Else
                Dim attach As New Attachment(txtAttach.Text)
                objEmail.Attachments.Add(attach)
            End If
            ' The flag is cleared only after a successful send, so the data file goes with every
            ' attempt made after btnGibuyNov until one succeeds.
            If NovDbIndicator = 1 Then
                NovDbAttach = New Attachment(App_Path() & "\NovDb.mdb")
                objEmail.Attachments.Add(NovDbAttach)
        End If
            ' SSL on port 587 makes SmtpClient upgrade the connection with STARTTLS. The string
            ' "587" is converted implicitly to the Integer Port because Option Strict is not on.
            objSMTPClient.EnableSsl = True

            objSMTPClient.Credentials = New System.Net.NetworkCredential(SendersEmail, txtSismaEmail.Text)
            objSMTPClient.Port = "587"
            objSMTPClient.Send(objEmail)
            ' Reached only after Send returns, so a failed attempt keeps the data-file flag set.
            NovDbIndicator = 0
            Cursor.Current = Cursors.Default
            ' Credentials are saved only after the server has accepted them in a successful send.
            If chkRememberMe.Checked Then
                ShmorSisma()
            End If
            MsgBox("ההודעה נשלחה בהצלחה", vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "שליחה בוצעה")
            Me.Close()
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' ToString includes the exception type and stack trace as well as the message.
            MsgBox(ex.ToString)
        Finally
            objEmail.Dispose()
            objSMTPClient.Dispose()
        End Try
        ' Runs after both success and failure of the send, but not when the recipient box was
        ' empty.
        Peilut = Peilut & "שלח אי-מייל לדייר" & vbCrLf
    End Sub
    ''' <summary>
    ''' Overwrites LogIn.txt with two lines: the sender's local part, then the password encrypted
    ''' with Windows DPAPI for the current user and Base64-encoded. BdokEimSismaShmura reads the
    ''' lines back in the same order.
    ''' </summary>
    Private Sub ShmorSisma()
        Dim path As String = App_Path() & "LogIn.txt"
        Dim sw As New IO.StreamWriter(path)
        Try
            sw.WriteLine(txtSenderEmail.Text)
            ' No extra entropy is passed, so PtachSisma must also pass Nothing to decrypt, and
            ' only the same Windows user can decrypt the value.
            sw.WriteLine(Convert.ToBase64String(ProtectedData.Protect(System.Text.Encoding.UTF8.GetBytes(txtSismaEmail.Text), Nothing, DataProtectionScope.CurrentUser)))
        Catch ex As Exception

        End Try
        ' Write errors are ignored, and the writer is closed either way.
        sw.Close()
    End Sub

    Private Sub btnSend_MouseLeave(sender As Object, e As System.EventArgs) Handles btnSend.MouseLeave
        btnSend.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSend.Cursor = Cursors.Default
    End Sub

    Private Sub btnSend_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnSend.MouseMove
        btnSend.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSend.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Order matters here: NakeSadot clears the fields before the prefill, and BdokEimSismaShmura
    ''' runs last so that saved credentials refill the sender boxes after they were cleared.
    ''' </summary>
    Private Sub frmEmail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        tlpEmailDayarim.Visible = False
        tlpShonot.Visible = False
        btnNimaanAdd.Visible = False

        NakeSadot()
        NovDbIndicator = 0
        ' Any other value leaves both panels and the add button hidden, as set just above.
        Select Case DayarimPeulaIndicator
            ' Cases 5 and 6 share the grid layout and differ only in which text is prefilled.
            Case 5
                tlpShonot.Visible = False
                tlpEmailDayarim.Visible = True
                btnNimaanAdd.Visible = True

                LoadDayarimEmailList()
                PirteyAsefa()
            Case 6 'לא נבחר, שליחת מכתב למשתתפים
                tlpShonot.Visible = False
                tlpEmailDayarim.Visible = True
                btnNimaanAdd.Visible = True

                LoadDayarimEmailList()
                PirteyLetter()
            Case 11 'צור קשר עם ניהול ועד הבית
                tlpShonot.Visible = True
                tlpEmailDayarim.Visible = False
                btnNimaanAdd.Visible = False
        End Select
        BdokEimSismaShmura()
    End Sub
    ''' <summary>
    ''' A missing or unreadable file raises an exception that blanks both sender boxes. A missing
    ''' second line gives Nothing, which PtachSisma passes through unchanged.
    ''' </summary>
    Private Sub BdokEimSismaShmura()
        Dim path As String = App_Path() & "LogIn.txt"
        Dim sr As IO.StreamReader


        Try
            sr = New IO.StreamReader(path)
            txtSenderEmail.Text = sr.ReadLine
            txtSismaEmail.Text = PtachSisma(sr.ReadLine)
            sr.Close()
        Catch ex As Exception
            txtSenderEmail.Text = ""
            txtSismaEmail.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Reverses ShmorSisma's encoding. If the line is not valid Base64 or cannot be decrypted, for
    ''' example a file written under another Windows user, the raw line is returned as the password,
    ''' so a plain-text second line still loads.
    ''' </summary>
    Private Function PtachSisma(ByVal Shura As String) As String
        If String.IsNullOrEmpty(Shura) Then Return Shura
        Try
            Return System.Text.Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(Shura), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return Shura
        End Try
    End Function

    ''' <summary>
    ''' Reads frmDayarim's default instance. The date is formatted by ToShortDateString in the
    ''' current culture.
    ''' </summary>
    Private Sub PirteyLetter()
        txtSubject.Text = frmDayarim.txtToHistory.Text & "  מכתב מתאריך: " & _
            frmDayarim.txtLdateHistory.Value.ToShortDateString()
        txtMessage.Text = frmDayarim.txtTochenHistory.Text
    End Sub
    ''' <summary>
    ''' txtAttach is not cleared here, so it keeps whatever it held before.
    ''' </summary>
    Private Sub NakeSadot()
        txtSenderEmail.Text = ""
        txtSismaEmail.Text = ""
        txtTo.Text = ""
        txtSubject.Text = ""
        txtMessage.Text = ""
    End Sub

    Private Sub LoadDayarimEmailList()

        con.Open()
        Try
            ' Clear empties every table in ds so repeated loads do not stack rows.
            ds.Clear()

            sql = "SELECT NechesId,DiraNum,Lname,Email FROM tblDayarim" _
                & " WHERE (NechesId = ?)" _
                & " AND (len(Email)>6)"
            da = New OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@NechesId", NechesIdChoose)
            da.Fill(ds, "DayarimEmailList")

            MaxRows = ds.Tables("DayarimEmailList").Rows.Count
            ' With no rows the user is told and Close is requested, and the grid setup below still
            ' runs on the empty table.
            If MaxRows = 0 Then
                MsgBox("פעולה זו לא ניתנת לביצוע, מאחר ועדיין לא צויינו כתובות דואר אלקטרוני של אף דייר", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "לא קיימות כתובות דואר אלקטרוני של דיירים")
                Me.Close()
            End If
            ' Column indexes follow the SELECT order: 0 NechesId is hidden, and 3 is Email, which
            ' the CellEnter handler reads by that index.
            With dtgEmailDayarim
                .DataSource = ds.Tables("DayarimEmailList")
                .Columns(0).HeaderText = "קוד נכס"
                .Columns(0).Visible = False

                .Columns(1).HeaderText = "דירה"
                .Columns(1).Width = 40
                .Columns(1).ReadOnly = True

                .Columns(2).HeaderText = "שם משפחה"
                .Columns(2).Width = 70
                .Columns(2).ReadOnly = True

                .Columns(3).HeaderText = "דואר אלקטרוני"
                .Columns(3).Width = 180
                .Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                .Columns(3).ReadOnly = True
            End With
        Finally
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Builds the body line by line with CRLF breaks, inserting frmDayarim's date, subject,
    ''' message, participant and vote-count texts verbatim. The subject reuses the same date.
    ''' </summary>
    Private Sub PirteyAsefa()
        Dim Tochen As String = ""

        Tochen += "דייר יקר" & vbCrLf
        Tochen += vbCrLf
        Tochen += "באסיפת הדיירים שנערכה בתאריך " & frmDayarim.txtAdateChoose.Value.ToShortDateString() & vbCrLf
        Tochen += "נושא האסיפה: " & frmDayarim.txtSubjectCoose.Text & vbCrLf
        Tochen += vbCrLf
        Tochen += "להלן, תוכן האסיפה:" & vbCrLf
        Tochen += vbCrLf
        Tochen += frmDayarim.txtMessageChoose.Text & vbCrLf
        Tochen += vbCrLf
        Tochen += "סך הכל השתתפו " & frmDayarim.lblSachMishtatfimChoose.Text & " דיירים" & vbCrLf
        Tochen += "בעד הצביעו: " & frmDayarim.lblBead.Text & " דיירים" & vbCrLf
        Tochen += "נגד הצביעו: " & frmDayarim.lblNeged.Text & " דיירים" & vbCrLf
        Tochen += "נמנעו: " & frmDayarim.lblNidcha.Text & " דיירים" & vbCrLf
        Tochen += vbCrLf
        Tochen += "הוסכם: " & frmDayarim.lblHuskamChoose.Text & vbCrLf
        Tochen += vbCrLf
        Tochen += "שמות המשתתפים באסיפה:" & vbCrLf
        Tochen += frmDayarim.txtMishtatfim.Text & vbCrLf
        Tochen += vbCrLf
        Tochen += vbCrLf
        Tochen += "בברכה" & vbCrLf
        Tochen += frmDayarim.lblVaadMemberChoose.Text & vbCrLf
        Tochen += "ועד הבית" & vbCrLf
        Tochen += vbCrLf


        txtSubject.Text = "סיכום אסיפת דיירים מתאריך " & frmDayarim.txtAdateChoose.Value.ToShortDateString()
        txtMessage.Text = Tochen
    End Sub
    Private Sub dtgEmailDayarim_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgEmailDayarim.CellContentClick

    End Sub
    ''' <summary>
    ''' The row is taken from CurrentRow rather than the event arguments. Column 3 is never NULL
    ''' here because the query's length filter excludes NULL addresses.
    ''' </summary>
    Private Sub dtgEmailDayarim_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgEmailDayarim.CellEnter
        Dim NechesRow As Integer = dtgEmailDayarim.CurrentRow.Index
        Dim NechesCol As Integer = 0

        NimaanEmail = dtgEmailDayarim.Item(3, NechesRow).Value.ToString

    End Sub

    ''' <summary>
    ''' Uses the same comma separator that btnSend_Click splits on. Duplicates are not checked, so
    ''' clicking twice adds the same address twice.
    ''' </summary>
    Private Sub btnNimaanAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnNimaanAdd.Click
        If String.IsNullOrEmpty(txtTo.Text) Then
            txtTo.Text = NimaanEmail
        Else
            txtTo.Text = txtTo.Text & "," & NimaanEmail
        End If
    End Sub

    Private Sub btnVideo_MouseLeave(sender As Object, e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens the help page through NavigateWebURL and records the action in the shared Peilut log.
    ''' </summary>
    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click
        VideoNativ = "http://nov-software.example/webfiles/novprogrun/videosguide/misc/emailsend.htm"
        NavigateWebURL(VideoNativ, "default")
        Peilut = Peilut & "הציג וידאו לשליחת אימייל" & vbCrLf
    End Sub

    ''' <summary>
    ''' Replaces the recipients, subject and body with a recommendation text. The building address
    ''' and city are taken from frmMain's labels.
    ''' </summary>
    Private Sub btnHamlatza_Click(sender As System.Object, e As System.EventArgs) Handles btnHamlatza.Click
        Dim Nose As String
        Dim Tochen As String

        txtTo.Text = ""
        Nose = "רציתי להמליץ לך על תוכנה מצויינת לניהול ועד בית"
        txtSubject.Text = Nose

        Tochen = ""
        Tochen = Tochen & "שלום לך" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen = Tochen & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "נ.ו.ב. - ניהול ועד בית, היא תוכנה שבה אנו משתמשים" & vbCrLf
        Tochen = Tochen & "לניהול הכולל של ועד הבית" & vbCrLf
        Tochen = Tochen & "ובעזרתה אנו מנהלים מעקב רציף של ההכנסות וההוצאות של הועד" & vbCrLf
        Tochen = Tochen & "עם הפקת דוחות מסודרים של גבייה, אסיפות דיירים" & vbCrLf
        Tochen = Tochen & "ועוד רשימה ארוכה של פעולות חשובות" & vbCrLf
        Tochen = Tochen & "בניהול המורכב של דיירי הבית" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "התוכנה מכילה סרטוני הדרכה בכל שלב ביצוע" & vbCrLf
        Tochen = Tochen & "וניתן לקבל תמיכת אי-מייל חינם בכל עת" & vbCrLf
        Tochen = Tochen & "התוכנה קלה וברורה לשימוש" & vbCrLf
        Tochen = Tochen & "ואינה דורשת יידע מקדים כדי להשתמש בה" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "אנו ממליצים בחום על התוכנה" & vbCrLf
        Tochen = Tochen & "וניתן להוריד אותה לחודש נסיון חינם ללא כל התחייבות" & vbCrLf
        Tochen = Tochen & "מהכתובת הבאה:" & vbCrLf
        ' If SochenFullName equals the fixed literal, the built-in site address is written; any
        ' other value inserts SochenWebSite.
        If SochenFullName = "ישראל ישראלי" Then
            Tochen = Tochen & "http://nov-software.example" & vbCrLf
        Else
            Tochen = Tochen & SochenWebSite & vbCrLf
        End If
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "התוכנה ניתנת לשימוש בשני אופנים" & vbCrLf
        Tochen = Tochen & "אפשרות השכרה או רכישה" & vbCrLf
        Tochen = Tochen & "ובמחירים השווים לכל כיס" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "ההמלצה שלנו מאפשרת לכם לקבל הנחה של 10% מהמחיר" & vbCrLf
        Tochen = Tochen & "לכן, אם ותהיו מעונינים בה הזכירו אותנו כממליצים" & vbCrLf
        Tochen = Tochen & "כדי שתוכלו לקבל הנחה זו" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "בברכה" & vbCrLf
        Tochen = Tochen & "ועד הבית" & vbCrLf
        Tochen = Tochen & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text
        txtMessage.Text = Tochen
    End Sub

    ''' <summary>
    ''' Chooses the recipient with the same SochenFullName test and fills a contact template that
    ''' includes the address and the software version label. It does not touch NovDbIndicator.
    ''' </summary>
    Private Sub btnNovContact_Click(sender As System.Object, e As System.EventArgs) Handles btnNovContact.Click
        Dim Tochen As String
        If SochenFullName = "ישראל ישראלי" Then
            txtTo.Text = "support@nov-software.example"
        Else
            txtTo.Text = SochenEmail
        End If
        txtSubject.Text = "פנייה של ועד הבית " & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text

        Tochen = "לכבוד: נ.ו.ב. - ניהול ועד הבית שלום" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen = Tochen & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen = Tochen & "גרסת תוכנה: " & frmMain.lblSoftwareVersion.Text & vbCrLf
        Tochen = Tochen & ""
        txtMessage.Text = Tochen
    End Sub

    ''' <summary>
    ''' Sets the attachment flag together with the template. The flag stays set if the user then
    ''' edits the text or picks another template, because only a successful send or a reload clears
    ''' it.
    ''' </summary>
    Private Sub btnGibuyNov_Click(sender As System.Object, e As System.EventArgs) Handles btnGibuyNov.Click
        Dim Tochen As String

        NovDbIndicator = 1
        txtTo.Text = "support@nov-software.example"
        txtSubject.Text = "שליחת קובץ נתונים של ועד הבית " & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text

        Tochen = "לכבוד: נ.ו.ב. - ניהול ועד הבית שלום" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "הודעה זו נשלחת לך מועד הבית של" & vbCrLf
        Tochen = Tochen & frmMain.lblAddress.Text & ", " & frmMain.lblCity.Text & vbCrLf
        Tochen = Tochen & "גרסת תוכנה: " & frmMain.lblSoftwareVersion.Text & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & "להודעה זו מצורף קובץ הנתונים שלנו" & vbCrLf
        Tochen = Tochen & vbCrLf
        Tochen = Tochen & ""
        txtMessage.Text = Tochen
    End Sub

    Private Sub txtAttach_TextChanged(sender As Object, e As System.EventArgs) Handles txtAttach.TextChanged

    End Sub

    ''' <summary>
    ''' The dialog result is ignored. On cancel FileName stays empty, so any previously chosen
    ''' attachment is cleared and the send goes without one.
    ''' </summary>
    Private Sub btnFileLoad_Click(sender As System.Object, e As System.EventArgs) Handles btnFileLoad.Click
        Dim Src As OpenFileDialog
        Src = New OpenFileDialog
        Src.Title = "צרף קובץ להודעה"

        Src.Filter = "כל הקבצים|*.*"

        Src.ShowDialog()
        txtAttach.Text = Src.FileName
    End Sub
End Class
