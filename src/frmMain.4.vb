Imports System.IO
Imports System.Net

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts today's date in lblDate as day/month/year and the matching Hebrew weekday name in
    ''' lblDay. It reads Today once, so both labels keep the same day until the method is called
    ''' again.
    ''' </summary>
    Private Sub HatzegYomDate()
        lblDate.Text = Format(Today.Date, "dd/MM/yyyy")

        ' DayOfWeek runs from Sunday = 0 to Saturday = 6, so adding one maps Sunday to case 1 and
        ' Saturday to case 7. For example, a Wednesday (3) becomes 4 and picks the fourth weekday
        ' text. All seven values land on a case, so no Case Else is needed.
        Select Case Today.DayOfWeek + 1
            Case 1 : lblDay.Text = "יום ראשון"
            Case 2 : lblDay.Text = "יום שני"
            Case 3 : lblDay.Text = "יום שלישי"
            Case 4 : lblDay.Text = "יום רביעי"
            Case 5 : lblDay.Text = "יום חמישי"
            Case 6 : lblDay.Text = "יום שישי"
            Case 7 : lblDay.Text = "יום שבת"
        End Select
    End Sub

    ''' <summary>
    ''' Rewrites the clock label on every tick in 24-hour HH:mm:ss form. The seconds only advance
    ''' smoothly if the timer interval is one second or less.
    ''' </summary>
    Private Sub tmrNow_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrNow.Tick
        lblTime.Text = Format(Now, "HH:mm:ss")
    End Sub

    Private Sub btnIndexes_Click(sender As System.Object, e As System.EventArgs) Handles btnIndexes.Click
        ' ShowDialog is modal, so the main form does not respond until frmIndexes is closed.
        frmIndexes.ShowDialog()
    End Sub

    ''' <summary>
    ''' Hover pair used by every round button here. MouseMove swaps in btnBedgeRound's image and a
    ''' hand cursor, and MouseLeave restores btnBlueRound's image and the default cursor. The two
    ''' template buttons serve only as image sources, so changing their images restyles every round
    ''' button that follows this pattern.
    ''' </summary>
    Private Sub btnIndexes_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnIndexes.MouseLeave
        btnIndexes.BackgroundImage = btnBlueRound.BackgroundImage
        btnIndexes.Cursor = Cursors.Default
    End Sub

    Private Sub btnIndexes_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnIndexes.MouseMove
        ' MouseMove fires again and again while the pointer moves, so this assignment repeats.
        ' Assigning the same image and cursor again has no visible effect.
        btnIndexes.BackgroundImage = btnBedgeRound.BackgroundImage
        btnIndexes.Cursor = Cursors.Hand
    End Sub

    Private Sub btnNov_Click(sender As System.Object, e As System.EventArgs) Handles btnNov.Click
        frmNov.ShowDialog()
    End Sub

    Private Sub btnNov_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnNov.MouseLeave
        btnNov.BackgroundImage = btnBlueRound.BackgroundImage
        btnNov.Cursor = Cursors.Default
    End Sub

    Private Sub btnNov_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnNov.MouseMove
        btnNov.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNov.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click
        ' Each guide button follows the same order: store the page address in the shared
        ' VideoNativ, set frmVideo's caption label, then open the modal dialog. This way the
        ' values are already in place when the dialog is shown.
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/nov.htm"
        frmVideo.lblPeula.Text = "הדרכה כללית לשימוש בתוכנה נ.ו.ב"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnVideo_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = btnBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = btnBedgeRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnHotzaaUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnHotzaaUpdate.Click
        ' HotzaotPeulaIndicator = 2 is a mode flag stored before frmHotzaot opens. Because the
        ' dialog is modal, the value stays in place while it is open. The guide address and
        ' frmVideo caption are prepared too, although it is frmHotzaot, not frmVideo, that is
        ' shown here.
        HotzaotPeulaIndicator = 2
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/hotzaot/hotzaaupdate.htm"
        frmVideo.lblPeula.Text = "עדכון הוצאה קיימת"
        frmHotzaot.ShowDialog()
    End Sub

    Private Sub btnHotzaaUpdate_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnHotzaaUpdate.MouseLeave
        btnHotzaaUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaUpdate_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnHotzaaUpdate.MouseMove
        btnHotzaaUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaUpdate.Cursor = Cursors.Hand
    End Sub

    Private Sub btnMaazan_Click(sender As System.Object, e As System.EventArgs) Handles btnMaazan.Click
        ' HaserGroupim runs first, then tlpMaazan is made visible. SetChildIndex 0 moves the panel
        ' to the front of tlpMain's z-order, so it draws above any control that overlaps it.
        HaserGroupim()
        tlpMaazan.Visible = True
        tlpMain.Controls.SetChildIndex(tlpMaazan, 0)

        ' Puts the panel in row 2 spanning one row, then moves wbrInternet to row 3 spanning nine
        ' rows. The browser therefore sits directly below the panel instead of sharing its cell.
        ' If tlpMain's row layout changes, these row numbers must change with it.
        With tlpMain
            .SetRow(tlpMaazan, 2)
            .SetRowSpan(tlpMaazan, 1)
        End With
        With tlpMain
            .SetRow(wbrInternet, 3)
            .SetRowSpan(wbrInternet, 9)
        End With
    End Sub

    Private Sub btnMaazan_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnMaazan.MouseLeave
        ' Square buttons use their own pair of template images, btnBlueSqr at rest and btnGreenSqr
        ' on hover, instead of the round pair.
        btnMaazan.BackgroundImage = btnBlueSqr.BackgroundImage
        btnMaazan.Cursor = Cursors.Default
    End Sub

    Private Sub btnMaazan_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMaazan.MouseMove
        btnMaazan.BackgroundImage = btnGreenSqr.BackgroundImage
        btnMaazan.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Loads the opening message from a text file on the update server into txtMessages. Any
    ''' exception, such as no network, a missing file or a bad response, falls back to a fixed
    ''' greeting instead of showing an error.
    ''' </summary>
    Private Sub HodaatPticha()
        Try
            Dim url As String = "http://updates.example/wp-content/uploads/vaadbait/Hodaot.txt"
            Using web As WebClient = New WebClient
                ' The nested Using blocks dispose the reader, which closes the stream from
                ' OpenRead, and then the WebClient, even if ReadToEnd throws.
                Using receive = New StreamReader(web.OpenRead(url))
                    txtMessages.Text = receive.ReadToEnd
                End Using
            End Using
        Catch ex As Exception
            txtMessages.Text = "עבודה נעימה"
        End Try
        ' The version check runs after the message is loaded because, when a newer version exists,
        ' it overwrites txtMessages with the upgrade notice. Reversing the order would let the
        ' server message hide that notice.
        BdokNeedUpdate()
    End Sub

    ''' <summary>
    ''' Writes a blank line, one word and another blank line to shalom2.txt in the folder App_Path
    ''' returns, going through WebClient.OpenWrite with a local path. Closing the writer inside
    ''' Using flushes the text before the stream is closed.
    ''' </summary>
    Private Sub KtivaLeTextSample()
        Dim url As String = App_Path() + "\shalom2.txt"
        Dim web As WebClient = New WebClient
        Using OutPut As Stream = web.OpenWrite(url)
            Using Mywrite = New StreamWriter(OutPut)
                Mywrite.WriteLine()
                Mywrite.WriteLine("בילבי")
                Mywrite.WriteLine()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Same order as the other report buttons: set VideoNativ and the frmVideo caption first, then
    ''' open the report dialog modally.
    ''' </summary>
    Private Sub btnDochIncomeExpense_Click(sender As System.Object, e As System.EventArgs) Handles btnDochIncomeExpense.Click
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/maazan/incomeexpense.htm"
        frmVideo.lblPeula.Text = "הכנסות והוצאות"
        frmDochIncomeExpense.ShowDialog()
    End Sub

    Private Sub btnDochIncomeExpense_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDochIncomeExpense.MouseLeave
        btnDochIncomeExpense.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochIncomeExpense.Cursor = Cursors.Default
    End Sub

    Private Sub btnDochIncomeExpense_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochIncomeExpense.MouseMove
        btnDochIncomeExpense.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochIncomeExpense.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Prepares the yearly collection guide address and caption, then opens frmGviya modally.
    ''' </summary>
    Private Sub btnDochGviyaShnati_Click(sender As System.Object, e As System.EventArgs) Handles btnDochGviyaShnati.Click
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/maazan/gviyashnati.htm"
        frmVideo.lblPeula.Text = "גבייה שנתי"
        frmGviya.ShowDialog()
    End Sub

    Private Sub btnDochGviyaShnati_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDochGviyaShnati.MouseLeave
        btnDochGviyaShnati.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochGviyaShnati.Cursor = Cursors.Default
    End Sub

    Private Sub btnDochGviyaShnati_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochGviyaShnati.MouseMove
        btnDochGviyaShnati.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochGviyaShnati.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Prepares the bank guide address and caption, then opens frmBank modally.
    ''' </summary>
    Private Sub btnDochBank_Click(sender As System.Object, e As System.EventArgs) Handles btnDochBank.Click
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/maazan/bank.htm"
        frmVideo.lblPeula.Text = "בנק"
        frmBank.ShowDialog()
    End Sub

    Private Sub btnDochBank_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnDochBank.MouseLeave
        btnDochBank.BackgroundImage = btnBlueRound.BackgroundImage
        btnDochBank.Cursor = Cursors.Default
    End Sub

    Private Sub btnDochBank_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnDochBank.MouseMove
        btnDochBank.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDochBank.Cursor = Cursors.Hand
    End Sub

    Private Sub btnGibuy_Click(sender As System.Object, e As System.EventArgs) Handles btnGibuy.Click
        ' Opens frmGibuy without setting a guide address or caption, unlike the report buttons, so
        ' VideoNativ keeps whatever an earlier click stored.
        frmGibuy.ShowDialog()
    End Sub

    Private Sub btnGibuy_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnGibuy.MouseLeave
        btnGibuy.BackgroundImage = btnBlueRound.BackgroundImage
        btnGibuy.Cursor = Cursors.Default
    End Sub

    Private Sub btnGibuy_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnGibuy.MouseMove
        btnGibuy.BackgroundImage = btnBedgeRound.BackgroundImage
        btnGibuy.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Tries to launch a helper executable from App_Path. If Process.Start throws for any reason,
    ''' including a missing file, the user is asked in a right-to-left Yes/No box whether to
    ''' download it now.
    ''' </summary>
    Private Sub btnRemote_Click(sender As System.Object, e As System.EventArgs) Handles btnRemote.Click
        Dim Answer As Integer
        Dim s As String
        Try
            Process.Start(App_Path() + "\showmypc.exe")
        Catch ex As System.Exception
            s = ""
            s += "קובץ הפעלת סיוע מרחוק" + ControlChars.NewLine
            s += "ShowMyPcNow" + ControlChars.NewLine
            s += "אינו קיים בגרסה זו" + ControlChars.NewLine
            s += "" + ControlChars.NewLine
            s += "כדי להפעיל קובץ זה, יש לבצע הורדה מהאינטרנט" + ControlChars.NewLine
            s += "האם ברצונך לבצע זאת כעת" + ControlChars.NewLine
            ' MsgBoxRight and MsgBoxRtlReading align the Hebrew text to the right and lay it out
            ' right to left. The returned MsgBoxResult is stored in an Integer and compared with
            ' vbYes.
            Answer = MsgBox(s, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "קובץ לא קיים")

            If Answer = vbYes Then
                ' The wait cursor is reset on both the failure path and the success path before
                ' any message box appears, so the form does not stay in the busy cursor.
                Me.Cursor = Cursors.WaitCursor
                Dim uri As String = "https://downloads.example/showmypc.exe"
                Dim Mykomyut As String = App_Path() + "\showmypc.exe"
                Try
                    ' The arguments after the two paths are user name, password, showUI = False, a
                    ' connection timeout of 500000 ms (500 seconds), and overwrite = True, which
                    ' replaces any existing file of that name. If the download throws, the
                    ' exception text is shown and the sub returns before the second message.
                    My.Computer.Network.DownloadFile(uri, Mykomyut, "", "", False, 500000, True)
                Catch exDownload As Exception
                    Me.Cursor = Cursors.Default
                    MsgBox(exDownload.Message, MsgBoxStyle.Exclamation Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading)
                    Return
                End Try
                Me.Cursor = Cursors.Default

                s = ""
                ' This notice is reached only after DownloadFile has returned without throwing.
                s += "ההורדה מתבצעת כעת. גודל הקובץ הוא כ 2 מגהביט" + ControlChars.NewLine
                s += "" + ControlChars.NewLine
                s += "נסה להפעיל את הסיוע מרחוק בעוד מספר דקות" + ControlChars.NewLine
                s = s & ""
                MsgBox(s, MsgBoxStyle.Information Or MsgBoxStyle.MsgBoxRight Or MsgBoxStyle.MsgBoxRtlReading, "הורדה החלה")
            End If
        End Try
    End Sub

    Private Sub btnRemote_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnRemote.MouseLeave
        btnRemote.BackgroundImage = btnBlueRound.BackgroundImage
        btnRemote.Cursor = Cursors.Default
    End Sub

    Private Sub btnRemote_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnRemote.MouseMove
        btnRemote.BackgroundImage = btnBedgeRound.BackgroundImage
        btnRemote.Cursor = Cursors.Hand
    End Sub

    Private Sub btnTochnaPay_Click(sender As System.Object, e As System.EventArgs) Handles btnTochnaPay.Click
        ' When SochenFullName differs from the fixed default name, the payment page address comes
        ' from SochenWebSite. Otherwise the built-in payment page is used. The string comparison
        ' is exact, so even extra spaces make the name count as different.
        If SochenFullName <> "ישראל ישראלי" Then
            VideoNativ = SochenWebSite
        Else
            VideoNativ = "https://vaadbait.example/webfiles/novprogrun/misc/payfortochna.htm"
        End If
        frmVideo.lblPeula.Text = "הנחיות לביצוע תשלום לתוכנה"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnTochnaPay_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnTochnaPay.MouseLeave
        btnTochnaPay.BackgroundImage = btnBlueRound.BackgroundImage
        btnTochnaPay.Cursor = Cursors.Default
    End Sub

    Private Sub btnTochnaPay_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnTochnaPay.MouseMove
        btnTochnaPay.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTochnaPay.Cursor = Cursors.Hand
    End Sub

    Private Sub btnShonotWebSite_Click(sender As System.Object, e As System.EventArgs) Handles btnShonotWebSite.Click
        ' Opens the changes page in frmVideo, using the same address-then-caption-then-dialog
        ' order as the guide buttons.
        VideoNativ = "https://vaadbait.example/shonot/shidrug/"
        frmVideo.lblPeula.Text = "מה חדש"
        frmVideo.ShowDialog()
    End Sub

    Private Sub btnShonotWebSite_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnShonotWebSite.MouseLeave
        btnShonotWebSite.BackgroundImage = btnBlueRound.BackgroundImage
        btnShonotWebSite.Cursor = Cursors.Default
    End Sub

    Private Sub btnShonotWebSite_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnShonotWebSite.MouseMove
        btnShonotWebSite.BackgroundImage = btnBedgeRound.BackgroundImage
        btnShonotWebSite.Cursor = Cursors.Hand
    End Sub

    Private Sub btnContact_Click(sender As System.Object, e As System.EventArgs) Handles btnContact.Click
        ' DayarimPeulaIndicator = 11 is a mode flag set before frmEmail opens modally. What 11
        ' selects is decided by whatever code reads the flag.
        DayarimPeulaIndicator = 11
        frmEmail.ShowDialog()
    End Sub

    Private Sub btnContact_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnContact.MouseLeave
        btnContact.BackgroundImage = btnBlueRound.BackgroundImage
        btnContact.Cursor = Cursors.Default
    End Sub

    Private Sub btnContact_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnContact.MouseMove
        btnContact.BackgroundImage = btnBedgeRound.BackgroundImage
        btnContact.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Compares the installed version with the text of a version file on the update server, shows
    ''' both in labels, and shows or hides the upgrade button. The test is a substring check, so the
    ''' online text may carry extra lines or whitespace as long as it contains the local version
    ''' string.
    ''' </summary>
    Private Sub BdokNeedUpdate()
        Dim ZurOnline As String
        Dim ZurMikomi As String

        'Available
        Try
            ' Any failure in creating the request, getting the response or reading it leaves
            ' ZurOnline empty, which the checks below treat as no update available.
            Dim request = DirectCast(WebRequest.Create("http://updates.example/wp-content/uploads/vaadbait/Update.txt"), HttpWebRequest)
            Using response = DirectCast(request.GetResponse, HttpWebResponse)
                Using receive = New StreamReader(response.GetResponseStream)
                    ZurOnline = receive.ReadToEnd
                End Using
            End Using
        Catch ex As Exception
            ZurOnline = ""
        End Try

        'Current
        ZurMikomi = Application.ProductVersion

        'Catava
        lblSoftwareVersion.Text = ZurMikomi
        ' The raw online text, including any trailing newline, goes into the label; the empty case
        ' is handled at the end of the method.
        lblSoftwareVersionLast.Text = ZurOnline

        'Bdok
        If ZurOnline.Contains(ZurMikomi) Then
            btnShadregNow.Visible = False
            lblNoNeedUpdate.Visible = True
        Else
            btnShadregNow.Visible = True
            lblNoNeedUpdate.Visible = False
        End If

        ' IdkunNewAvailable is shared state: Nothing means there is no notice, and otherwise it
        ' holds the upgrade text. An empty ZurOnline is excluded here, so a failed download never
        ' produces a notice.
        If ZurOnline = "" OrElse ZurOnline.Contains(ZurMikomi) = True Then
            IdkunNewAvailable = Nothing
        Else
            IdkunNewAvailable = "מנוי תוכנה, שלום" + ControlChars.NewLine
            IdkunNewAvailable += "" + ControlChars.NewLine
            IdkunNewAvailable += "קיימת גרסה חדשה לתוכנה" + ControlChars.NewLine
            IdkunNewAvailable += "כדי לבצע שדרוג אוטומטי לתוכנה" + ControlChars.NewLine
            IdkunNewAvailable += "יש ללחוץ על: שונות ==> נוב ==> בצע שדרוג כעת" + ControlChars.NewLine
            IdkunNewAvailable += "" + ControlChars.NewLine
            IdkunNewAvailable += "לתשומת ליבך" + ControlChars.NewLine
            IdkunNewAvailable += "יש להמתין עד שהשדרוג יסתיים" + ControlChars.NewLine
            IdkunNewAvailable += "והתוכנה תיפתח שוב מחדש" + ControlChars.NewLine
            IdkunNewAvailable += "" + ControlChars.NewLine
            IdkunNewAvailable += "מומלץ ליצור קשר טלפוני" + ControlChars.NewLine
            IdkunNewAvailable += "במידה וזו פעם ראשונה" + ControlChars.NewLine
            IdkunNewAvailable += "שהינך מבצע שדרוג לתוכנה" + ControlChars.NewLine
            IdkunNewAvailable += "" + ControlChars.NewLine
            IdkunNewAvailable += "בברכה" + ControlChars.NewLine

            ' The notice is signed with SochenFullName and SochenPel when the name differs from
            ' the default. Otherwise fixed default contact lines are used.
            If SochenFullName <> "ישראל ישראלי" Then
                IdkunNewAvailable = IdkunNewAvailable + SochenFullName + ControlChars.NewLine
                IdkunNewAvailable = IdkunNewAvailable + SochenPel + ControlChars.NewLine
                IdkunNewAvailable = IdkunNewAvailable & ""
            Else
                IdkunNewAvailable += "ישראל ישראלי" + ControlChars.NewLine
                IdkunNewAvailable += "050-0000000 / 052-0000000" + ControlChars.NewLine
                IdkunNewAvailable = IdkunNewAvailable & ""
            End If
            ' Replaces the opening message that HodaatPticha put in txtMessages just before
            ' calling this method.
            txtMessages.Text = IdkunNewAvailable
        End If

        ' Covers the failed-download case. When ZurOnline is empty, Contains was false above and
        ' the button was made visible, so this block hides it again and shows the local version as
        ' the latest one.
        If lblSoftwareVersionLast.Text = "" Then
            lblSoftwareVersionLast.Text = lblSoftwareVersion.Text
            btnShadregNow.Visible = False
            lblNoNeedUpdate.Visible = True
        End If
    End Sub

    Private Sub btnShadregNow_Click(sender As System.Object, e As System.EventArgs) Handles btnShadregNow.Click
        ' The upgrade button opens the same frmNov dialog as btnNov.
        frmNov.ShowDialog()
    End Sub

    Private Sub btnHafkadot_Click(sender As System.Object, e As System.EventArgs) Handles btnHafkadot.Click
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/videosguide/maazan/hafkadot.htm"
        frmVideo.lblPeula.Text = "הפקדות"
        frmHafkadot.ShowDialog()
    End Sub

    Private Sub btnHafkadot_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnHafkadot.MouseLeave
        btnHafkadot.BackgroundImage = btnBlueRound.BackgroundImage
        btnHafkadot.Cursor = Cursors.Default
    End Sub

    Private Sub btnHafkadot_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnHafkadot.MouseMove
        btnHafkadot.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHafkadot.Cursor = Cursors.Hand
    End Sub

    Private Sub btnForum_Click(sender As System.Object, e As System.EventArgs) Handles btnForum.Click
        VideoNativ = "https://vaadbait.example/webfiles/novprogrun/misc/vaad-fb-comments.htm"
        ' Unlike the guide buttons, the forum page goes through NavigateWebURL with "default"
        ' instead of frmVideo. VideoNativ is still overwritten, so the next code that reads it
        ' sees this address.
        NavigateWebURL(VideoNativ, "default")
    End Sub

    Private Sub btnForum_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnForum.MouseLeave
        btnForum.BackgroundImage = btnBlueRound.BackgroundImage
        btnForum.Cursor = Cursors.Default
    End Sub

    Private Sub btnForum_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnForum.MouseMove
        btnForum.BackgroundImage = btnBedgeRound.BackgroundImage
        btnForum.Cursor = Cursors.Hand
    End Sub

    Private Sub btnMesimot_Click(sender As System.Object, e As System.EventArgs) Handles btnMesimot.Click
        ' Opens frmTizkorot modally; the square-button hover pair below styles btnMesimot.
        frmTizkorot.ShowDialog()
    End Sub

    Private Sub btnMesimot_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnMesimot.MouseLeave
        btnMesimot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnMesimot.Cursor = Cursors.Default
    End Sub

    Private Sub btnMesimot_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnMesimot.MouseMove
        btnMesimot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnMesimot.Cursor = Cursors.Hand
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes sure the base Form releases its window handle and child controls even
            ' if disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
