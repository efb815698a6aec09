' Gives the cancel, save and delete buttons a hover effect and makes cancel close the form after a
' notice. Moving the pointer over a button sets the green round image and a hand cursor; leaving
' sets the light blue image and the default cursor. Both images are read from frmNeches's buttons
' each time.
Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    Private Sub btnBitul_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.Click
        ' The right-to-left reading flag lays the text out right to left, and the message box is
        ' modal.
        MsgBox("לא בוצעה אף פעולה", vbMsgBoxRtlReading Or vbInformation, "ביטול")
        ' Close runs only after the user dismisses the message box.
        Me.Close()
    End Sub

    Private Sub btnBitul_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitul.MouseLeave
        ' This undoes what MouseMove set.
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnBitul.MouseMove
        ' MouseMove fires on every pointer movement, so these assignments repeat for as long as
        ' the pointer moves over the button.
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    'Save Button
    Private Sub btnSave_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.MouseLeave
        btnSave.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSave.Cursor = Cursors.Default
    End Sub 'Save

    Private Sub btnSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSave.MouseMove
        btnSave.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSave.Cursor = Cursors.Hand
    End Sub ' Save

    'Delete Button
    Private Sub btnDelete_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.MouseLeave
        btnDelete.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnDelete.Cursor = Cursors.Default
    End Sub 'Delete

    Private Sub btnDelete_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnDelete.MouseMove
        btnDelete.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnDelete.Cursor = Cursors.Hand
    End Sub 'Delete

End Class
