' Startup checks, menu switching and hover effects for the main form. HaaleLogo makes sure a
' report logo image sits next to the program and offers to download it if it is absent.
' KnisotLaTochna logs each program entry in tblEntries and closes the form when the system date is
' earlier than the last logged date. The category buttons hide every menu panel through
' HaserGroupim, show one, and move wbrInternet below it. The sub-buttons set the shared Peula
' indicator, VideoNativ and the frmVideo label, then open a dialog modally, so those values are
' already in place while it runs.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves LogoImage holding the logo path next to the program whether or not the file exists.
    ''' When the file is missing, it asks the user once per call and downloads the file only on Yes.
    ''' </summary>
    Private Sub HaaleLogo()
        ' The path is assigned before the existence check, so LogoImage is set even when the
        ' download is declined or fails.
        LogoImage = App_Path() & "\VBaitBW.jpg"
        ' Only the missing-file branch does any work, because the path was already stored above.
        If File.Exists(LogoImage) = True Then
            LogoImage = App_Path() & "\VBaitBW.jpg"
        Else
            Dim intAns As Integer
            Dim strWarning As String = ""
            strWarning = strWarning & "עקב שינוי גרסה" & vbNewLine
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "יש צורך לבצע הורדת קובץ נוסף" & vbNewLine
            strWarning = strWarning & "לשיפור תצוגת הדוחות בתוכנה" & vbNewLine
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "האם ברצונך לבצע זאת כעת" & vbNewLine
            ' vbMsgBoxRight with vbMsgBoxRtlReading right-aligns the text and lays it out right to
            ' left for the Hebrew wording. The same flags appear on every message box in this
            ' file.
            intAns = MsgBox(strWarning, vbQuestion + vbYesNo + vbMsgBoxRight + vbMsgBoxRtlReading, "עדכון גרסה")
            ' Any answer but Yes skips the download.
            If intAns = vbYes Then
                Try
                    ' The wait cursor covers the blocking download; both the success path and the
                    ' Catch put back the default cursor.
                    Me.Cursor = Cursors.WaitCursor
                    Dim strUrl As String = "https://guide.example/webfiles/pics/VBaitBW.jpg"
                    Dim strDest As String = App_Path() & "\VBaitBW.jpg"
                    ' Arguments: empty user name and password, no progress dialog (False), a
                    ' 500000 ms (500 second) timeout, and overwrite an existing file (True). The
                    ' call returns only when the transfer ends or throws, so any network or file
                    ' error goes to the Catch.
                    My.Computer.Network.DownloadFile(strUrl, strDest, "", "", False, 500000, True)
                    Me.Cursor = Cursors.Default
                    strWarning = ""
                    strWarning = strWarning & "ההורדה מתבצעת כעת." & vbNewLine
                    strWarning = strWarning & vbNewLine
                    strWarning = strWarning & "המשך אל התוכנה..העדכון יבוצע תוך מספר שניות" & vbNewLine
                    strWarning = strWarning & ""
                    MsgBox(strWarning, vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "עדכון בוצע")
                Catch ex As Exception
                    ' Any exception, not only a lost connection, ends here. The program keeps
                    ' running without the logo file.
                    Me.Cursor = Cursors.Default
                    strWarning = ""
                    strWarning = strWarning & "לא ניתן להתחבר לאינטרנט כרגע" & vbNewLine
                    strWarning = strWarning & vbNewLine
                    strWarning = strWarning & "המשך אל התוכנה..נסה לבצע זאת בפעם אחרת" & vbNewLine
                    strWarning = strWarning & ""
                    MsgBox(strWarning, vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "עדכון לא בוצע")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Records this run as a new row in tblEntries, unless the clock is behind the last recorded
    ''' entry. Uses the shared con, ds, da and sql, so it must not run while another routine holds
    ''' the connection open.
    ''' </summary>
    Private Sub KnisotLaTochna()
        ' Both flags are reset first so their values always describe this call: KnisaRishona
        ' becomes 1 only for an empty table, and ShgiatZmanIndicator becomes 1 only on a date
        ' error.
        ShgiatZmanIndicator = 0
        KnisaRishona = 0
        ' Opens without checking State, so con must be closed on entry; the normal path closes it
        ' at the end.
        con.Open()
        ' Clears every table in the shared DataSet, not only Knisot, so earlier fills elsewhere in
        ' the form are discarded.
        ds.Clear()
        sql = "SELECT * FROM tblEntries"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Knisot")
        MaxRows = ds.Tables("Knisot").Rows.Count
        ' An empty table means no earlier entry to compare against, so the date check is skipped
        ' and the first row is written directly.
        If MaxRows < 1 Then
            KnisaRishona = 1
        Else
            ' The last row the adapter filled counts as the most recent entry. With 5 rows, incDec
            ' is 4.
            incDec = MaxRows - 1
            ' Column 1 holds the entry date as stored by the insert below.
            Dim dateLast As Date = ds.Tables("Knisot").Rows(incDec).Item(1)
            ' Format turns today into a dd/MM/yyyy string, and the assignment converts it back to
            ' a Date by the current culture's rules. The result carries no time part, so it
            ' compares day against day with dateLast.
            Dim dateNow As Date = Format(Today.Date(), "dd/MM/yyyy")
            ' Only a clock set before the last logged day triggers the error; the same day or any
            ' later day passes.
            If dateNow < dateLast Then
                ShgiatZmanIndicator = 1
                MsgBox("תאריך מערכת ההפעלה שלך שגוי. נא בדוק ושנה לתאריך הנוכחי" & vbNewLine & "התוכנה תיסגר בשלב זה עד לביצוע שינוי התאריך", vbCritical + vbMsgBoxRight, "שגיאת תאריך נוכחי")
                ' Closing the main form is how the program stops until the date is corrected. Exit
                ' Sub keeps this run from being logged.
                Me.Close()
                Exit Sub
            End If
        End If
        ' The command builder gives da an INSERT command built from its SELECT; without it,
        ' da.Update could not write the added row.
        Dim cb As New OleDbCommandBuilder(da)
        Dim newRow As DataRow
        newRow = ds.Tables("Knisot").NewRow()
        ' Column 1 gets the date as a dd/MM/yyyy string, the same form read back at the next
        ' startup. Column 0 is not set here.
        newRow.Item(1) = Format(Today.Date(), "dd/MM/yyyy")
        ' Columns 2 and 3 both receive the current time, so a new entry starts with equal values.
        newRow.Item(2) = Format(Now(), "HH:mm")
        newRow.Item(3) = Format(Now(), "HH:mm")
        ds.Tables("Knisot").Rows.Add(newRow)
        ' Writes only the added row back to tblEntries; rows that were only read stay unchanged.
        da.Update(ds, "Knisot")
        con.Close()
    End Sub

    ''' <summary>
    ''' Shows the tenants menu panel. All five category handlers here follow the same pattern; only
    ''' the Shonot layout differs.
    ''' </summary>
    Private Sub btnDayarim_Click(sender As Object, e As EventArgs) Handles btnDayarim.Click
        ' Clears any panel left visible by another category before this one is shown.
        HaserGroupim()
        tlpDayarim.Visible = True
        ' Puts the panel at index 0 in tlpMain's control list, per the HaserGroupim note on hidden
        ' panels keeping their cell.
        tlpMain.Controls.SetChildIndex(tlpDayarim, 0)
        ' The panel takes row 2 for one row, and wbrInternet fills rows 3 to 11 (row 3 with span
        ' 9) beneath it.
        tlpMain.SetRow(tlpDayarim, 2)
        tlpMain.SetRowSpan(tlpDayarim, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    ''' <summary>
    ''' Hover effect: leaving restores the blue square image, copied from the template button
    ''' btnBlueSqr. Category buttons use the square templates, and sub-buttons use the round ones.
    ''' </summary>
    Private Sub btnDayarim_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarim.MouseLeave
        btnDayarim.BackgroundImage = btnBlueSqr.BackgroundImage
        btnDayarim.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' MouseMove fires repeatedly while the pointer moves, so the green image and hand cursor are
    ''' reassigned on each event; the result is the same every time.
    ''' </summary>
    Private Sub btnDayarim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarim.MouseMove
        btnDayarim.BackgroundImage = btnGreenSqr.BackgroundImage
        btnDayarim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Each tenant sub-button sets DayarimPeulaIndicator before opening frmDayarim. Codes used
    ''' here: list 1, new 2, update 3, delete 4, assemblies 5, letter 6. A new action needs a code
    ''' distinct from these.
    ''' </summary>
    Private Sub btnDayarNew_Click(sender As Object, e As EventArgs) Handles btnDayarNew.Click
        DayarimPeulaIndicator = 2
        ' VideoNativ and the frmVideo label must both be set before ShowDialog, because the
        ' handler does nothing with them after the dialog opens.
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayarnew.htm"
        ' Going through My.Forms reaches the default instance of frmVideo, which is created if
        ' none exists yet, so the label can be set before that form is ever shown.
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה להוספת דייר חדש"
        ' ShowDialog blocks this handler until frmDayarim closes.
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnDayarNew_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarNew.MouseLeave
        btnDayarNew.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarNew.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarNew_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarNew.MouseMove
        btnDayarNew.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarNew.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 selects the tenant list action, with its own guide page and label text.
    ''' </summary>
    Private Sub btnDayarimList_Click(sender As Object, e As EventArgs) Handles btnDayarimList.Click
        DayarimPeulaIndicator = 1
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayarimklali.htm"
        My.Forms.frmVideo.lblPeula.Text = "רשימת דיירים"
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnDayarimList_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarimList.MouseLeave
        btnDayarimList.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarimList.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarimList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarimList.MouseMove
        btnDayarimList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarimList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects updating an existing tenant.
    ''' </summary>
    Private Sub btnDayarUpdate_Click(sender As Object, e As EventArgs) Handles btnDayarUpdate.Click
        DayarimPeulaIndicator = 3
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayarupdate.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה לעדכון פרטי דייר קיים"
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnDayarUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarUpdate.MouseLeave
        btnDayarUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarUpdate.MouseMove
        btnDayarUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 4 selects deleting a tenant. Unlike the property delete below, nothing runs after the
    ''' dialog closes.
    ''' </summary>
    Private Sub btnDayarDelete_Click(sender As Object, e As EventArgs) Handles btnDayarDelete.Click
        DayarimPeulaIndicator = 4
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayardelete.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת דייר קיים"
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnDayarDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarDelete.MouseLeave
        btnDayarDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarDelete.MouseMove
        btnDayarDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 5 selects tenant assemblies.
    ''' </summary>
    Private Sub btnAsefa_Click(sender As Object, e As EventArgs) Handles btnAsefa.Click
        DayarimPeulaIndicator = 5
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayarimasefa.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה לאסיפות דיירים"
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnAsefa_MouseLeave(sender As Object, e As EventArgs) Handles btnAsefa.MouseLeave
        btnAsefa.BackgroundImage = btnBlueRound.BackgroundImage
        btnAsefa.Cursor = Cursors.Default
    End Sub

    Private Sub btnAsefa_MouseMove(sender As Object, e As MouseEventArgs) Handles btnAsefa.MouseMove
        btnAsefa.BackgroundImage = btnBedgeRound.BackgroundImage
        btnAsefa.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 6 selects producing a letter to a tenant.
    ''' </summary>
    Private Sub btnDayarLetter_Click(sender As Object, e As EventArgs) Handles btnDayarLetter.Click
        DayarimPeulaIndicator = 6
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/dayarim/dayarletter.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה להפקת מכתב לדייר"
        My.Forms.frmDayarim.ShowDialog()
    End Sub

    Private Sub btnDayarLetter_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarLetter.MouseLeave
        btnDayarLetter.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarLetter.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarLetter_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarLetter.MouseMove
        btnDayarLetter.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarLetter.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Shows the receipts panel with the same one-row layout as the tenants panel.
    ''' </summary>
    Private Sub btnTakbulim_Click(sender As Object, e As EventArgs) Handles btnTakbulim.Click
        HaserGroupim()
        tlpTakbulim.Visible = True
        tlpMain.Controls.SetChildIndex(tlpTakbulim, 0)
        tlpMain.SetRow(tlpTakbulim, 2)
        tlpMain.SetRowSpan(tlpTakbulim, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    Private Sub btnTakbulim_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulim.MouseLeave
        btnTakbulim.BackgroundImage = btnBlueSqr.BackgroundImage
        btnTakbulim.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulim.MouseMove
        btnTakbulim.BackgroundImage = btnGreenSqr.BackgroundImage
        btnTakbulim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Receipt codes for TakbulimPeulaIndicator used here: new 1, update 2, delete 3, list 4,
    ''' tenant receipt card 5. All open frmTakbulim modally.
    ''' </summary>
    Private Sub btnTakbulimList_Click(sender As Object, e As EventArgs) Handles btnTakbulimList.Click
        TakbulimPeulaIndicator = 4
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/takbulim/novtakbulimlist.htm"
        My.Forms.frmVideo.lblPeula.Text = "רשימת תקבולים"
        My.Forms.frmTakbulim.ShowDialog()
    End Sub

    Private Sub btnTakbulimList_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulimList.MouseLeave
        btnTakbulimList.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulimList.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulimList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulimList.MouseMove
        btnTakbulimList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulimList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 5 selects one tenant's receipt card.
    ''' </summary>
    Private Sub btnDayarTakbulim_Click(sender As Object, e As EventArgs) Handles btnDayarTakbulim.Click
        TakbulimPeulaIndicator = 5
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/takbulim/novtakbuldayar.htm"
        My.Forms.frmVideo.lblPeula.Text = "כרטיס תקבולי דייר"
        My.Forms.frmTakbulim.ShowDialog()
    End Sub

    Private Sub btnDayarTakbulim_MouseLeave(sender As Object, e As EventArgs) Handles btnDayarTakbulim.MouseLeave
        btnDayarTakbulim.BackgroundImage = btnBlueRound.BackgroundImage
        btnDayarTakbulim.Cursor = Cursors.Default
    End Sub

    Private Sub btnDayarTakbulim_MouseMove(sender As Object, e As MouseEventArgs) Handles btnDayarTakbulim.MouseMove
        btnDayarTakbulim.BackgroundImage = btnBedgeRound.BackgroundImage
        btnDayarTakbulim.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 selects adding a new receipt.
    ''' </summary>
    Private Sub btnTakbulNew_Click(sender As Object, e As EventArgs) Handles btnTakbulNew.Click
        TakbulimPeulaIndicator = 1
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/takbulim/novtakbuladdnew.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה להוספת תקבול חדש"
        My.Forms.frmTakbulim.ShowDialog()
    End Sub

    Private Sub btnTakbulNew_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulNew.MouseLeave
        btnTakbulNew.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulNew.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulNew_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulNew.MouseMove
        btnTakbulNew.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulNew.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects deleting a receipt.
    ''' </summary>
    Private Sub btnTakbulDelete_Click(sender As Object, e As EventArgs) Handles btnTakbulDelete.Click
        TakbulimPeulaIndicator = 3
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/takbulim/novtakbuldelete.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת תקבול קיים"
        My.Forms.frmTakbulim.ShowDialog()
    End Sub

    Private Sub btnTakbulDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulDelete.MouseLeave
        btnTakbulDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulDelete.MouseMove
        btnTakbulDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 2 selects updating a receipt.
    ''' </summary>
    Private Sub btnTakbulUpdate_Click(sender As Object, e As EventArgs) Handles btnTakbulUpdate.Click
        TakbulimPeulaIndicator = 2
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/takbulim/novtakbulupdate.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה לעדכון תקבול קיים"
        My.Forms.frmTakbulim.ShowDialog()
    End Sub

    Private Sub btnTakbulUpdate_MouseLeave(sender As Object, e As EventArgs) Handles btnTakbulUpdate.MouseLeave
        btnTakbulUpdate.BackgroundImage = btnBlueRound.BackgroundImage
        btnTakbulUpdate.Cursor = Cursors.Default
    End Sub

    Private Sub btnTakbulUpdate_MouseMove(sender As Object, e As MouseEventArgs) Handles btnTakbulUpdate.MouseMove
        btnTakbulUpdate.BackgroundImage = btnBedgeRound.BackgroundImage
        btnTakbulUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Shows the expenses panel with the same one-row layout as the tenants panel.
    ''' </summary>
    Private Sub btnHotzaot_Click(sender As Object, e As EventArgs) Handles btnHotzaot.Click
        HaserGroupim()
        tlpHotzaot.Visible = True
        tlpMain.Controls.SetChildIndex(tlpHotzaot, 0)
        tlpMain.SetRow(tlpHotzaot, 2)
        tlpMain.SetRowSpan(tlpHotzaot, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    ''' <summary>
    ''' Hides all six menu panels. Each panel button calls this before showing its own, so two
    ''' panels never show at once.
    ''' Under Mono a hidden panel keeps its cell, so each button also brings its panel first in tlpMain.
    ''' </summary>
    Private Sub HaserGroupim()
        tlpDayarim.Visible = False
        tlpTakbulim.Visible = False
        tlpHotzaot.Visible = False
        tlpNeches.Visible = False
        tlpShonot.Visible = False
        tlpMaazan.Visible = False
    End Sub

    Private Sub btnHotzaot_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaot.MouseLeave
        btnHotzaot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnHotzaot.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaot_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaot.MouseMove
        btnHotzaot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnHotzaot.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Expense codes for HotzaotPeulaIndicator used here: add 1, delete 3, list 4. All open
    ''' frmHotzaot modally.
    ''' </summary>
    Private Sub btnHotzaotList_Click(sender As Object, e As EventArgs) Handles btnHotzaotList.Click
        HotzaotPeulaIndicator = 4
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/hotzaot/hotzaalist.htm"
        My.Forms.frmVideo.lblPeula.Text = "רשימת הוצאות"
        My.Forms.frmHotzaot.ShowDialog()
    End Sub

    Private Sub btnHotzaotList_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaotList.MouseLeave
        btnHotzaotList.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaotList.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaotList_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaotList.MouseMove
        btnHotzaotList.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaotList.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 selects adding a new expense.
    ''' </summary>
    Private Sub btnHotzaaAdd_Click(sender As Object, e As EventArgs) Handles btnHotzaaAdd.Click
        HotzaotPeulaIndicator = 1
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/hotzaot/hotzaanew.htm"
        My.Forms.frmVideo.lblPeula.Text = "הוספת הוצאה חדשה"
        My.Forms.frmHotzaot.ShowDialog()
    End Sub

    Private Sub btnHotzaaAdd_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaaAdd.MouseLeave
        btnHotzaaAdd.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaAdd.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaAdd_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaaAdd.MouseMove
        btnHotzaaAdd.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaAdd.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 3 selects deleting an expense.
    ''' </summary>
    Private Sub btnHotzaaDelete_Click(sender As Object, e As EventArgs) Handles btnHotzaaDelete.Click
        HotzaotPeulaIndicator = 3
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/hotzaot/hotzaadelete.htm"
        My.Forms.frmVideo.lblPeula.Text = "מחיקת הוצאה קיימת"
        My.Forms.frmHotzaot.ShowDialog()
    End Sub

    Private Sub btnHotzaaDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnHotzaaDelete.MouseLeave
        btnHotzaaDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnHotzaaDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnHotzaaDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnHotzaaDelete.MouseMove
        btnHotzaaDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnHotzaaDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Shows the properties panel with the same one-row layout as the tenants panel.
    ''' </summary>
    Private Sub btnNeches_Click(sender As Object, e As EventArgs) Handles btnNeches.Click
        HaserGroupim()
        tlpNeches.Visible = True
        tlpMain.Controls.SetChildIndex(tlpNeches, 0)
        tlpMain.SetRow(tlpNeches, 2)
        tlpMain.SetRowSpan(tlpNeches, 1)
        tlpMain.SetRow(wbrInternet, 3)
        tlpMain.SetRowSpan(wbrInternet, 9)
    End Sub

    Private Sub btnNeches_MouseLeave(sender As Object, e As EventArgs) Handles btnNeches.MouseLeave
        btnNeches.BackgroundImage = btnBlueSqr.BackgroundImage
        btnNeches.Cursor = Cursors.Default
    End Sub

    Private Sub btnNeches_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNeches.MouseMove
        btnNeches.BackgroundImage = btnGreenSqr.BackgroundImage
        btnNeches.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Code 1 of NechesPeulaIndikator selects choosing an existing property. Add uses 2 and delete
    ''' uses 3.
    ''' </summary>
    Private Sub btnNechesKayam_Click(sender As Object, e As EventArgs) Handles btnNechesKayam.Click
        NechesPeulaIndikator = 1
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/nechasim/necheschange.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה לבחירת נכס קיים"
        My.Forms.frmNeches.ShowDialog()
    End Sub

    Private Sub btnNechesKayam_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesKayam.MouseLeave
        btnNechesKayam.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesKayam.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesKayam_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesKayam.MouseMove
        btnNechesKayam.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesKayam.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens the add-property dialog only while the number of rows in tblNeches differs from
    ''' NihulNechesMax; otherwise it shows a contact message about the limit.
    ''' </summary>
    Private Sub btnNechesAdd_Click(sender As Object, e As EventArgs) Handles btnNechesAdd.Click
        ' Opens only when closed, so this handler works whether or not an earlier routine left con
        ' open.
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        ' Clears the whole shared DataSet before counting, which discards tables filled by other
        ' routines.
        ds.Clear()
        sql = "SELECT * FROM tblNeches"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "BdokKamutNechasim")
        MaxRows = ds.Tables("BdokKamutNechasim").Rows.Count
        ' Only an exact match blocks. With NihulNechesMax 3, three rows show the message and two
        ' rows open the dialog.
        If NihulNechesMax = MaxRows Then
            Dim strWarning As String = ""
            strWarning = strWarning & "שלום" & vbNewLine
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "לניהול נכסים מרובה יש לבצע" & vbNewLine
            strWarning = strWarning & "התקשרות להגדלת כמות הנכסים שברצונך לנהל" & vbNewLine
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "ניתן כרגע לנהל עד: " & NihulNechesMax & " נכסים בלבד" & vbNewLine
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "ניהול נכסים נוספים כרוך בתשלום" & vbNewLine
            strWarning = strWarning & "צור קשר לקבלת פרטים נוספים" & vbNewLine
            strWarning = strWarning & vbNewLine
            ' When SochenFullName differs from a fixed default name, the message shows the Sochen
            ' phone, name and email fields; otherwise it shows built-in fallback contact lines.
            If SochenFullName <> "ישראל ישראלי" Then
                strWarning = strWarning & SochenPel & vbNewLine
                strWarning = strWarning & SochenFullName & vbNewLine
                strWarning = strWarning & vbNewLine
                strWarning = strWarning & "לשליחת אי-מייל" & vbNewLine
                strWarning = strWarning & SochenEmail & vbNewLine
            Else
                strWarning = strWarning & "050-0000000 / 052-0000000" & vbNewLine
                strWarning = strWarning & "ישראל ישראלי" & vbNewLine
                strWarning = strWarning & vbNewLine
                strWarning = strWarning & "לשליחת אי-מייל" & vbNewLine
                strWarning = strWarning & "support@contact.example" & vbNewLine
            End If
            strWarning = strWarning & vbNewLine
            strWarning = strWarning & "בהצלחה"
            MsgBox(strWarning, vbInformation + vbMsgBoxRight + vbMsgBoxRtlReading, "הוספת נכס חדש")
        Else
            ' Code 2 is set only on this branch, so the limit message leaves the indicator
            ' unchanged.
            NechesPeulaIndikator = 2
            VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/nechasim/nechesnew.htm"
            My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה להוספת נכס חדש"
            My.Forms.frmNeches.ShowDialog()
        End If
    End Sub

    Private Sub btnNechesAdd_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesAdd.MouseLeave
        btnNechesAdd.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesAdd.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesAdd_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesAdd.MouseMove
        btnNechesAdd.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesAdd.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens the property delete dialog, then calls NechesRishoni only if the dialog reported a
    ''' deletion by setting NechesNimchak to 1.
    ''' </summary>
    Private Sub btnNechesDelete_Click(sender As Object, e As EventArgs) Handles btnNechesDelete.Click
        ' The reset must come before ShowDialog; otherwise a 1 left by an earlier deletion would
        ' call NechesRishoni even when nothing was deleted this time.
        NechesNimchak = 0
        NechesPeulaIndikator = 3
        VideoNativ = "https://guide.example/webfiles/novprogrun/videosguide/nechasim/nechesdelete.htm"
        My.Forms.frmVideo.lblPeula.Text = "סרטון הדרכה למחיקת נכס קיים"
        My.Forms.frmNeches.ShowDialog()
        ' Checked after ShowDialog returns, because the modal dialog sets the flag while it is
        ' open.
        If NechesNimchak = 1 Then
            NechesRishoni()
        End If
    End Sub

    Private Sub btnNechesDelete_MouseLeave(sender As Object, e As EventArgs) Handles btnNechesDelete.MouseLeave
        btnNechesDelete.BackgroundImage = btnBlueRound.BackgroundImage
        btnNechesDelete.Cursor = Cursors.Default
    End Sub

    Private Sub btnNechesDelete_MouseMove(sender As Object, e As MouseEventArgs) Handles btnNechesDelete.MouseMove
        btnNechesDelete.BackgroundImage = btnBedgeRound.BackgroundImage
        btnNechesDelete.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Same pattern as the other category buttons, but this panel is two rows tall.
    ''' </summary>
    Private Sub btnShonot_Click(sender As Object, e As EventArgs) Handles btnShonot.Click
        HaserGroupim()
        tlpShonot.Visible = True
        tlpMain.Controls.SetChildIndex(tlpShonot, 0)
        tlpMain.SetRow(tlpShonot, 2)
        ' The panel covers rows 2 and 3, so wbrInternet starts at row 4 with span 8 and still ends
        ' at row 11, as in the one-row layouts (3 + 9 = 4 + 8).
        tlpMain.SetRowSpan(tlpShonot, 2)
        tlpMain.SetRow(wbrInternet, 4)
        tlpMain.SetRowSpan(wbrInternet, 8)
    End Sub

    Private Sub btnShonot_MouseLeave(sender As Object, e As EventArgs) Handles btnShonot.MouseLeave
        btnShonot.BackgroundImage = btnBlueSqr.BackgroundImage
        btnShonot.Cursor = Cursors.Default
    End Sub

    Private Sub btnShonot_MouseMove(sender As Object, e As MouseEventArgs) Handles btnShonot.MouseMove
        btnShonot.BackgroundImage = btnGreenSqr.BackgroundImage
        btnShonot.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Opens frmSismaUpdate modally without setting any indicator, guide page or frmVideo label.
    ''' </summary>
    Private Sub btnSisma_Click(sender As Object, e As EventArgs) Handles btnSisma.Click
        My.Forms.frmSismaUpdate.ShowDialog()
    End Sub

    ''' <summary>
    ''' Round sub-buttons return to the blue round template image when the pointer leaves.
    ''' </summary>
    Private Sub btnSisma_MouseLeave(sender As Object, e As EventArgs) Handles btnSisma.MouseLeave
        btnSisma.BackgroundImage = btnBlueRound.BackgroundImage
        btnSisma.Cursor = Cursors.Default
    End Sub

    Private Sub btnSisma_MouseMove(sender As Object, e As MouseEventArgs) Handles btnSisma.MouseMove
        btnSisma.BackgroundImage = btnBedgeRound.BackgroundImage
        btnSisma.Cursor = Cursors.Hand
    End Sub

End Class
