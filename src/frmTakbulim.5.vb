' Jumps the grid selection to the first row whose column-2 text exactly matches the typed value,
' or back to row 0 with an error box if the search throws.
Option Strict Off
Imports System.Windows.Forms

Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    Private Sub btnBecharDiraKartisChoose_Click(sender As System.Object, e As System.EventArgs) Handles btnBecharDiraKartisChoose.Click
        Try
            For Each row As DataGridViewRow In dtgKartisDayarimList.Rows
                ' The match is an exact string comparison, so "05" won't find "5"; with no match
                ' the loop ends and the text box keeps its value.
                If row.Cells(2).Value.ToString = txtDiraKartisChoose.Text Then
                    dtgKartisDayarimList.CurrentCell = dtgKartisDayarimList.Rows(row.Index).Cells(2)
                    dtgKartisDayarimList.Select()
                    dtgKartisDayarimList.Rows(row.Index).Cells(3).Selected = True
                    dtgKartisDayarimList.Select()
                    txtDiraKartisChoose.Text = ""
                    Exit For
                End If
            Next
        Catch ex As Exception
            ' Reached when any step above throws, for example ToString on a column-2 value that is
            ' Nothing.
            MsgBox("מספר הדירה המבוקש אינו קיים", MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.Critical, "שגיאת מספר דירה")
            dtgKartisDayarimList.CurrentCell = dtgKartisDayarimList.Rows(0).Cells(2)
            dtgKartisDayarimList.Select()
            dtgKartisDayarimList.Rows(0).Cells(3).Selected = True
            dtgKartisDayarimList.Select()
            txtDiraKartisChoose.Text = ""
            Exit Sub
        End Try
    End Sub
End Class
