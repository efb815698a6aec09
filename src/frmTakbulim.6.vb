Option Strict Off
Imports System.Data.OleDb

Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    Private Sub dtgDayarListTakbulim_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgDayarListTakbulim.CellEnter
        ' The grid keeps an empty row for adding at its end; it holds no tenant.
        If dtgDayarListTakbulim.CurrentRow Is Nothing OrElse dtgDayarListTakbulim.CurrentRow.IsNewRow Then Exit Sub
        Dim iRow As Integer = dtgDayarListTakbulim.CurrentRow.Index
        DayarIdChoose = CLng(dtgDayarListTakbulim(0, iRow).Value.ToString)
        DiraNumChoose = CLng(dtgDayarListTakbulim(2, iRow).Value.ToString)
        LnameChoose = dtgDayarListTakbulim(3, iRow).Value.ToString
        lblDiraNumLname.Text = "דירה: " & DiraNumChoose & "  /  משפחת " & LnameChoose
        btnShow_Click(sender, e)
    End Sub

    Private Sub dtgKartisDayarimList_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgKartisDayarimList.CellEnter
        If dtgKartisDayarimList.CurrentRow Is Nothing OrElse dtgKartisDayarimList.CurrentRow.IsNewRow Then Exit Sub
        Dim iRow As Integer = dtgKartisDayarimList.CurrentRow.Index
        DayarIdChoose = CLng(dtgKartisDayarimList(0, iRow).Value.ToString)
        DiraNumChoose = CLng(dtgKartisDayarimList(2, iRow).Value.ToString)
        ' ShemSugTakbul follows the type grid, which starts on the first type.
        SugTakbulKartisDayar = ShemSugTakbul

        dsUC.Clear()
        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = ?) AND (NechesId = ?)"
        daUC = New OleDbDataAdapter(sqlUC, con)
        daUC.SelectCommand.Parameters.AddWithValue("?", DayarIdChoose)
        daUC.SelectCommand.Parameters.AddWithValue("?", NechesIdChoose)
        daUC.Fill(dsUC, "PirteyDayarKartis")
        With dsUC.Tables("PirteyDayarKartis").Rows(0)
            lblDiraNumK.Text = .Item("DiraNum").ToString
            lblLnameK.Text = .Item("Lname").ToString
            lblDayar1K.Text = .Item("Dayar1").ToString
            lblDayar2K.Text = .Item("Dayar2").ToString
            lblStatusk.Text = .Item("Status").ToString
            lblPaeilK.Text = .Item("Paeil").ToString
            lblTelK.Text = .Item("Tel").ToString
            lblPelK.Text = .Item("Pel").ToString
            lblAvodaK.Text = .Item("Avoda").ToString
            lblEmailK.Text = .Item("Email").ToString
        End With
        btnShow_Click(sender, e)
    End Sub

    Private Sub dtgSugTakbul_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgSugTakbul.CellEnter
        ShemSugTakbul = dtgSugTakbul(2, dtgSugTakbul.CurrentRow.Index).Value.ToString
        SugTakbulKartisDayar = ShemSugTakbul
        btnShow_Click(sender, e)
    End Sub

    Private Sub btnBecharDiraChoose_Click(sender As System.Object, e As System.EventArgs) Handles btnBecharDiraChoose.Click
        Try
            ' A flat that is not in the list reaches the empty row at the end, whose Nothing
            ' value throws into the Catch.
            For Each row As DataGridViewRow In dtgDayarListTakbulim.Rows
                If row.Cells(2).Value.ToString = txtDiraChoose.Text Then
                    dtgDayarListTakbulim.CurrentCell = dtgDayarListTakbulim.Rows(row.Index).Cells(2)
                    dtgDayarListTakbulim.Select()
                    txtDiraChoose.Text = ""
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox("מספר הדירה המבוקש אינו קיים", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שגיאת מספר דירה")
            dtgDayarListTakbulim.CurrentCell = dtgDayarListTakbulim.Rows(0).Cells(2)
            dtgDayarListTakbulim.Select()
            txtDiraChoose.Text = ""
            Exit Sub
        End Try
    End Sub

    Private Sub cmbOfenTashlum_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbOfenTashlum.SelectedIndexChanged
        ' The cheque's details belong to a cheque alone.
        For Each txtPratim As TextBox In {txtCheckNum, txtBankNum, txtSnifNum, txtCheshbonNum}
            txtPratim.Enabled = (cmbOfenTashlum.Text = "המחאה")
            If Not txtPratim.Enabled Then txtPratim.Text = ""
        Next
    End Sub

    Private Sub cmbShana_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbShana.SelectedIndexChanged
        ' Save writes the year in cmbShana, so the panel must show that year.
        HatzegGviyaShnati()
    End Sub

    Private Sub RakSpharot_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCheckNum.KeyDown, txtBankNum.KeyDown, txtSnifNum.KeyDown, txtCheshbonNum.KeyDown
        nonNumberEntered = False
        If e.KeyCode < Keys.D0 OrElse e.KeyCode > Keys.D9 Then
            If e.KeyCode < Keys.NumPad0 OrElse e.KeyCode > Keys.NumPad9 Then
                If e.KeyCode <> Keys.Back Then
                    nonNumberEntered = True
                End If
            End If
        End If
        'Suppress shift + numeric entries (since they are not filtered by the KeyPress event.
        If Control.ModifierKeys = Keys.Shift Then
            nonNumberEntered = True
        End If
    End Sub

    Private Sub RakSpharot_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCheckNum.KeyPress, txtBankNum.KeyPress, txtSnifNum.KeyPress, txtCheshbonNum.KeyPress, txtDiraChoose.KeyPress, txtDiraKartisChoose.KeyPress
        If nonNumberEntered = True Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter shows the typed flat. It is no digit, so KeyPress swallows it.
    ''' </summary>
    Private Sub txtDiraChoose_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDiraChoose.KeyDown
        RakSpharot_KeyDown(sender, e)
        If e.KeyCode = Keys.Enter Then btnBecharDiraChoose_Click(sender, e)
    End Sub

    Private Sub txtDiraKartisChoose_KeyDown(sender As Object, e As KeyEventArgs) Handles txtDiraKartisChoose.KeyDown
        RakSpharot_KeyDown(sender, e)
        If e.KeyCode = Keys.Enter Then btnBecharDiraKartisChoose_Click(sender, e)
    End Sub

    Private Sub txtSchum_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSchum.KeyPress
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or (e.KeyChar = "." And Not txtSchum.Text.Contains(".")))
    End Sub

    Private Sub txtPerut_LostFocus(sender As Object, e As EventArgs) Handles txtPerut.LostFocus
        ' The search box refuses quotes, so a Perut with quotes could never be found.
        For x As Integer = 1 To Len(txtPerut.Text)
            If Mid(txtPerut.Text, x, 1) = """" Or Mid(txtPerut.Text, x, 1) = "'" Then
                MsgBox("שים לב !" & Chr(13) & Chr(10) & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט", vbCritical + vbMsgBoxRight + vbMsgBoxRtlReading, "שגיאת טקסט")
                txtPerut.Focus()
                Exit For
            End If
        Next x
    End Sub

End Class
