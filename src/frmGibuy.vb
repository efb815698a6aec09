''' <summary>
''' Lets the user back up the program's database by copying NovDb.mdb from the application folder
''' into a new time-stamped subfolder of a folder they pick. The backup button stays disabled until
''' the destination box holds text, and that box can only be filled through the folder dialog. A
''' successful backup closes the form and appends a line to the shared Peilut activity log, while a
''' failure shows the error and leaves the form open. The mouse handlers swap button images borrowed
''' from frmNeches to give a hover effect.
''' </summary>
Public Class frmGibuy


    Private Sub btnBitul_Click(sender As System.Object, e As System.EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.OkOnly, "ביטול")
        Me.Close()
    End Sub

    Private Sub btnBitul_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnBitul.MouseLeave
        ' Leaving restores the light-blue image taken from frmNeches' button, undoing the green
        ' set in MouseMove.
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub btnVideo_Click(sender As System.Object, e As System.EventArgs) Handles btnVideo.Click
        VideoNativ = "http://guides.example/webfiles/novprogrun/videosguide/misc/gibuynetunim.htm"
        NavigateWebURL(VideoNativ, "default")

        ' Each viewing adds a line to the shared Peilut activity text.
        Peilut += "הציג וידאו על גיבוי" & vbNewLine
    End Sub

    Private Sub btnVideo_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub btnDirectoryChoose_Click(sender As System.Object, e As System.EventArgs) Handles btnDirectoryChoose.Click
        Dim fb As New FolderBrowserDialog
        Dim fbResult As DialogResult

        fb.Description = "בחר תיקיית יעד לגיבוי"
        ' The user can only pick an existing folder, so CreateDirectory below only adds the backup
        ' subfolder inside it.
        fb.ShowNewFolderButton = False
        fbResult = fb.ShowDialog

        If fbResult = Windows.Forms.DialogResult.OK Then
            txtDirectoryDestination.Text = fb.SelectedPath()

        End If
    End Sub

    Private Sub frmGibuy_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The text box is disabled so its path comes only from the dialog, and the button stays
        ' off until that happens.
        btnGibuy.Enabled = False
        txtDirectoryDestination.Enabled = False
        txtDirectoryDestination.Text = ""
    End Sub

    Private Sub txtDirectoryDestination_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDirectoryDestination.TextChanged
        ' The button is enabled for any non-empty path, so clearing the text turns it off again.
        If Len(txtDirectoryDestination.Text) <> 0 Then

            btnGibuy.Enabled = True
        Else
            btnGibuy.Enabled = False
        End If
    End Sub


    Private Sub btnGibuy_Click(sender As System.Object, e As System.EventArgs) Handles btnGibuy.Click
        Dim sTheSource As String
        Dim sTheTarget As String
        Dim sDirName As String
        Dim sCurrTime As String

        Cursor = Cursors.WaitCursor

        ' "HH" is the 24-hour clock, so 14:05:09 gives "14-05-09" and 02:05:09 gives "02-05-09".
        sCurrTime = Format(Now(), "HH-mm-ss")

        ' Day and month from DatePart are not zero-padded, unlike the time, so day 5 of month 3
        ' gives a name like "GibuyNov-5-3-…-14-05-09".
        sDirName = txtDirectoryDestination.Text & "\GibuyNov-" & DatePart("d", Now()) & "-" & DatePart("m", Now()) & "-" & DatePart("yyyy", Now()) & "-" & sCurrTime

        Try
            System.IO.Directory.CreateDirectory(sDirName)

            Dim sFile As String = "\NovDb.mdb"
            sTheSource = App_Path() & "\NovDb.mdb"
            sTheTarget = sDirName & sFile
            FileCopy(sTheSource, sTheTarget)
        Catch ex As Exception
            ' The cursor is reset before the message box, and Exit Sub skips the success message,
            ' the close and the log entry.
            Cursor = Cursors.Default
            MsgBox("הגיבוי נכשל" & vbNewLine & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.OkOnly, "גיבוי")
            Exit Sub
        End Try

        Cursor = Cursors.Default

        MsgBox("הגיבוי בוצע בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.OkOnly, "גיבוי")

        Me.Close()

        ' This still runs after Me.Close, so only a successful copy is recorded in Peilut.
        Peilut += "ביצע גיבוי לתוכנה" & vbNewLine

    End Sub
End Class
