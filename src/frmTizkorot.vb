' Shows the tblTizkoret rows that belong to the current NechesIdChoose in dtgTizkoret, adds new
' rows from the input fields, and writes back the Butza flag the user ticks in the grid.
' ButzaIndex chooses the filter (1 for Butza true, 2 for false, 3 for both). Every change of
' option button or search text reloads the grid through LoadTizkorot. Each database method opens
' the shared con only if it is closed and closes it again, so con stays closed between events.
Imports System.Data.OleDb

Public Class frmTizkorot
    Dim con As New Data.OleDb.OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer
    Dim dsSV As New DataSet
    Dim daSV As New OleDb.OleDbDataAdapter
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer
    Dim dsTZ As New DataSet
    Dim daTZ As New OleDb.OleDbDataAdapter
    Dim sqlTZ As String
    Dim incDecTZ As Integer
    Dim MaxRowsTZ As Integer
    Dim TizkoretIdChoose As Integer
    ''index of butza
    Dim ButzaIndex As Byte
    Private Sub frmTizkorot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' DbProvider and DbSource come from outside this form and must together form a complete
        ' OleDb connection string before any query runs.
        con.ConnectionString = DbProvider & DbSource

        'index of butza --2
        ButzaIndex = 2

        LoadTizkorot()
        ' Checking the option button can raise optLoButza_CheckedChanged, which sets the same
        ' index and reloads the grid again.
        optLoButza.Checked = True
        Call NakeTofes()
        ' When Matzav is 1 or 2, the save button is hidden, so new rows cannot be added from this
        ' form.
        If Matzav = 1 Or Matzav = 2 Then
            btnSaveTizkoret.Visible = False
        Else : btnSaveTizkoret.Visible = True
        End If

    End Sub
    Private Sub LoadTizkorot()
        If con.State = ConnectionState.Closed Then con.Open()
        ' Clearing first keeps rows from earlier loads from piling up when Fill adds to
        ' TizkoretList.
        dsTZ.Clear()
        Select Case ButzaIndex
            Case 1 'done
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & NechesIdChoose & ") AND (Butza = True) ORDER BY TDate DESC,TTime DESC"
            Case 2 'not done
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & NechesIdChoose & ") AND (Butza = False) ORDER BY TDate DESC,TTime DESC"
            Case 3 ' all of it
                sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & NechesIdChoose & ") ORDER BY TDate DESC,TTime DESC"
        End Select

        If String.IsNullOrEmpty(txtSearch.Text) Then
            sqlTZ = sqlTZ
        Else
            ' Any search text replaces the Butza query, so a search returns matches of every Butza
            ' state.
            sqlTZ = "SELECT TizkoretId,NechesId,TDate,TTime,Butza,Tizkoret FROM tblTizkoret WHERE (NechesId = " & NechesIdChoose & ") AND ((TDate  LIKE ?) OR (TTime  LIKE ?) OR (Tizkoret  LIKE ?))ORDER BY TDate DESC,TTime DESC"
        End If

        daTZ = New OleDbDataAdapter(sqlTZ, con)
        ' OleDb binds ? placeholders by position and ignores the names, so these three values must
        ' stay in the same order as the LIKE clauses. For example, the text 12 becomes %12%, which
        ' matches any TDate, TTime or Tizkoret that contains 12.
        If Not String.IsNullOrEmpty(txtSearch.Text) Then
            Dim searchPattern As String = "%" & txtSearch.Text & "%"
            daTZ.SelectCommand.Parameters.AddWithValue("@TDate", searchPattern)
            daTZ.SelectCommand.Parameters.AddWithValue("@TTime", searchPattern)
            daTZ.SelectCommand.Parameters.AddWithValue("@Tizkoret", searchPattern)
        End If
        daTZ.Fill(dsTZ, "TizkoretList")

        'This align appears in the datagrid
        With dtgTizkoret
            ' Columns are addressed by index, so they follow the order of the SELECT list: 0
            ' TizkoretId, 1 NechesId, 2 TDate, 3 TTime, 4 Butza, 5 Tizkoret.
            .DataSource = dsTZ.Tables("TizkoretList")
            .Columns(0).HeaderText = "קוד תזכורת"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "תאריך"
            .Columns(2).Width = 70
            .Columns(2).DefaultCellStyle.Format = "dd/MM/yyyy"
            .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שעה"
            .Columns(3).Width = 40
            .Columns(3).DefaultCellStyle.Format = "t"
            .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "בוצע"
            .Columns(4).Width = 40
            ' Butza is the only editable column, so CellEndEdit only ever sees changes to this
            ' flag.
            .Columns(4).ReadOnly = False
            .Columns(5).HeaderText = "תזכורת"
            ' The text column takes the width left over, so a 600-pixel grid gives it 380.
            .Columns(5).Width = .Width - 220
            .Columns(5).ReadOnly = True
        End With
        con.Close()
    End Sub

    Private Sub dtgTizkoret_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellContentClick
        txtGetOutFromGrid.Text = "ccc"
        ' Moving focus out of the grid ends the cell edit, which raises CellEndEdit and stores the
        ' new Butza value immediately.
        btnSaveTizkoret.Focus()
        txtGetOutFromGrid.Text = "ccc4"
    End Sub
    Private Sub dtgTizkoret_CellEndEdit(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellEndEdit
        If con.State = ConnectionState.Closed Then con.Open()
        Dim CurrentRowIndex As Integer = dtgTizkoret.CurrentRow.Index
        ' Both values are read from the current row, not from e, so the update always applies to
        ' the selected row.
        Dim TizkoretId As Integer = dtgTizkoret.Item(0, CurrentRowIndex).Value
        Dim Butza As Boolean = dtgTizkoret.Item(4, CurrentRowIndex).Value
        If TizkoretId = 0 Then Exit Sub

        ' Butza turns into True or False inside the SQL text; row 7 ticked gives UPDATE
        ' tblTizkoret SET Butza = True WHERE TizkoretId = 7.
        Dim strSQLUp As String = "UPDATE tblTizkoret SET Butza = " & Butza & " WHERE TizkoretId = " & TizkoretId
        Dim cmdUp As New OleDb.OleDbCommand
        With cmdUp
            .CommandText = strSQLUp
            .Connection = con
            .ExecuteNonQuery()
        End With
        con.Close()
    End Sub

    Private Sub dtgTizkoret_CellEnter(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgTizkoret.CellEnter
        Dim i As Integer
        Dim j As Integer

        i = dtgTizkoret.CurrentRow.Index
        j = 0

        ' If the cell value is Nothing, ToString fails and the error is skipped, so
        ' TizkoretIdChoose keeps its previous value.
        On Error Resume Next  'Cope with errors
        TizkoretIdChoose = dtgTizkoret.Item(0, i).Value.ToString
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both checking and unchecking, so one click can reload the grid
    ''' twice.
    ''' </summary>
    Private Sub optButza_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optButza.CheckedChanged
        ButzaIndex = 1
        LoadTizkorot()
    End Sub

    Private Sub optLoButza_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optLoButza.CheckedChanged
        ButzaIndex = 2
        LoadTizkorot()
    End Sub

    Private Sub optHakol_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optHakol.CheckedChanged
        ButzaIndex = 3
        LoadTizkorot()
    End Sub

    Private Sub txtTizkoret_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTizkoret.KeyDown
        If e.KeyCode = Keys.Enter Then btnSaveTizkoret_Click(sender, e)
    End Sub

    Private Sub NakeTofes()
        ' Clearing a non-empty search box raises txtSearch_TextChanged, which reloads the grid.
        txtSearch.Text = ""
        txtTDate.Value = Today.Date
        ' Fills in the current time as 24-hour HH:mm, for example 14:05.
        txtTTime.Text = Format(Now, "HH:mm")
        txtTizkoret.Text = ""
        txtTizkoret.Focus()
    End Sub

    Private Sub txtTizkoret_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTizkoret.KeyPress

    End Sub

    Private Sub txtTizkoret_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTizkoret.TextChanged

    End Sub

    Private Sub txtSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearch.TextChanged
        ' Runs a new query on every keystroke.
        LoadTizkorot()
    End Sub

    Private Sub btnSaveTizkoret_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveTizkoret.Click
        If String.IsNullOrEmpty(txtTizkoret.Text) Then
            MsgBox("נא הקלד משימה חדשה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא הוקלדה משימה")
            txtTizkoret.Focus()
            Exit Sub
        End If
        If con.State = ConnectionState.Closed Then con.Open()
        dsSV.Clear()
        sqlSV = "SELECT *FROM tblTizkoret"
        daSV = New OleDbDataAdapter(sqlSV, con)

        ' The whole table is loaded so that the command builder has the schema it needs to
        ' generate the INSERT used by Update.
        daSV.Fill(dsSV, "NewTizkoret")
        Dim cb As New OleDbCommandBuilder(daSV)
        Dim dr As DataRow = dsSV.Tables("NewTizkoret").NewRow

        With dr
            ' TizkoretId and Butza are not assigned here, so their values are left to the
            ' database.
            .Item("NechesId") = NechesIdChoose
            .Item("TDate") = txtTDate.Text
            .Item("TTime") = txtTTime.Text
            .Item("Tizkoret") = txtTizkoret.Text
        End With

        dsSV.Tables("NewTizkoret").Rows.Add(dr)
        ' Sends only the added row to the database.
        daSV.Update(dsSV, "NewTizkoret")
        con.Close()
        Call NakeTofes()
        LoadTizkorot()
        Peilut = Peilut & "שמר תזכורת חדשה" & vbNewLine
    End Sub

    Private Sub txtTTime_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTTime.KeyPress
        ' Only digits and ':' get through; any other key is marked handled and dropped.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ":")
    End Sub

    Private Sub txtTTime_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtTTime.LostFocus
        ' The comparison is done on text, so 9:30 is rejected because 9: sorts after 23, and 25:10
        ' is rejected because 25 is above 23; the minutes are read from the fourth character
        ' onward.
        If Mid(txtTTime.Text, 1, 2) < "00" Or Mid(txtTTime.Text, 1, 2) > "23" Or Mid(txtTTime.Text, 4) < "00" Or Mid(txtTTime.Text, 4) > "59" Then
            MsgBox("השעה לא הוקלדה כראוי, נא בדוק שוב", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight, "שגיאת שעה")
            txtTTime.Focus()
        Else
        End If
    End Sub

    Private Sub btnSaveTizkoret_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnSaveTizkoret.MouseLeave
        ' The hover look is made by copying background images from two buttons on frmNeches.
        btnSaveTizkoret.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnSaveTizkoret.Cursor = Cursors.Default
    End Sub

    Private Sub btnSaveTizkoret_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles btnSaveTizkoret.MouseMove
        btnSaveTizkoret.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnSaveTizkoret.Cursor = Cursors.Hand
    End Sub
End Class
