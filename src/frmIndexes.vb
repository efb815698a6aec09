' Keeps three lists tied to the current NechesIdChoose, one each in tblVaadMembers, tblSugTakbul
' and tblSugHotzaa, and shows each in its own grid with a text box and add, update and delete
' buttons. On load the connection string is set and each list is read into its grid. Entering a
' grid cell copies that row's id and name into form fields, and the update and delete handlers act
' on those fields. Add and update open the shared connection, run a duplicate-name check that
' stores its answer in a flag field, write through an OleDbCommandBuilder, close the connection
' and reload the list. Each list has one reserved name that its buttons refuse to add, change or
' delete.
Imports System.Data.OleDb

Public Class frmIndexes
    ''' <summary>
    ''' One connection serves every query on the form. Handlers open it before their queries and
    ''' close it afterwards, so it must be closed when a handler starts or Open throws.
    ''' </summary>
    Dim con As New OleDbConnection
    ''' <summary>
    ''' ds, da and sql serve the tblVaadMembers list and its add and update. ds holds several named
    ''' tables, and the Clear in LoadVaadMembersList empties all of them.
    ''' </summary>
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer
    ''' <summary>
    ''' dsDB and daDB are reused by all three duplicate checks. Each check clears dsDB and then
    ''' fills its own named table.
    ''' </summary>
    Dim dsDB As New DataSet
    Dim daDB As New OleDbDataAdapter
    Dim sqlDB As String
    Dim incDecDB As Integer
    Dim MaxRowsDB As Integer
    ''' <summary>
    ''' dsTK and daTK serve the tblSugTakbul list and its add handler.
    ''' </summary>
    Dim dsTK As New DataSet
    Dim daTK As New OleDbDataAdapter
    Dim sqlTK As String
    Dim incDecTK As Integer
    Dim MaxRowsTK As Integer
    ''' <summary>
    ''' dsUC and daUC are shared by the update handlers of tblSugTakbul and tblSugHotzaa.
    ''' </summary>
    Dim dsUC As New DataSet
    Dim daUC As New OleDbDataAdapter
    Dim sqlUC As String
    Dim incDecUC As Integer
    Dim MaxRowsUC As Integer
    ''' <summary>
    ''' dsDE and daDE run the three deletes.
    ''' </summary>
    Dim dsDE As New DataSet
    Dim daDE As New OleDbDataAdapter
    Dim sqlDE As String
    Dim incDecDE As Integer
    Dim MaxRowsDE As Integer
    ''' <summary>
    ''' dsHO and daHO serve the tblSugHotzaa list and its add handler.
    ''' </summary>
    Dim dsHO As New DataSet
    Dim daHO As New OleDbDataAdapter
    Dim sqlHO As String
    Dim incDecHO As Integer
    Dim MaxRowsHO As Integer
    ''' <summary>
    ''' Name of the row last entered in each grid, or of the first row after a load. The update and
    ''' delete handlers compare it with the reserved name, and the delete prompt shows it.
    ''' </summary>
    Dim ShemChaverVaad As String
    Dim ShemSugTakbul As String
    Dim ShemSugHotzaa As String
    ''' <summary>
    ''' Id of the row last entered in each grid. The two Sug loads reset theirs to 0, while
    ''' LoadVaadMembersList leaves VMemberIdChoose unchanged.
    ''' </summary>
    Dim VMemberIdChoose As Long
    Dim SugTakbulIdChoose As Long
    Dim SugHotzaaIdChoose As Long
    ''' <summary>
    ''' Set to 1 by the matching duplicate check when a row with the same NechesIdChoose and name
    ''' already exists, and to 0 otherwise.
    ''' </summary>
    Dim VmemberKaful As Byte
    Dim SugTakbulKaful As Byte
    Dim SugHotzaaKaful As Byte

    ''' <summary>
    ''' Only shows a message and closes the form. Nothing is written here, because each button saves
    ''' its own change.
    ''' </summary>
    Private Sub btnBitul_Click(sender As Object, e As EventArgs) Handles btnBitul.Click
        MsgBox("לא בוצעה אף פעולה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "ביטול")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Hover styling borrows background images from buttons on frmNeches. MouseMove sets the green
    ''' image and the hand cursor, and MouseLeave puts back the blue image.
    ''' </summary>
    Private Sub btnBitul_MouseLeave(sender As Object, e As EventArgs) Handles btnBitul.MouseLeave
        btnBitul.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnBitul.Cursor = Cursors.Default
    End Sub

    Private Sub btnBitul_MouseMove(sender As Object, e As MouseEventArgs) Handles btnBitul.MouseMove
        btnBitul.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnBitul.Cursor = Cursors.Hand
    End Sub

    Private Sub frmIndexes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string must be set before the loads below, because each of them opens
        ' con. The three lists then load one after another on the same connection.
        con.ConnectionString = DbProvider & DbSource
        LoadVaadMembersList()
        LoadSugTakbulList()
        LoadSugHotzaaList()
    End Sub

#Region "סוגי תקבולים"

    Private Sub LoadSugTakbulList()
        txtSugTakbul.Text = ""
        ShemSugTakbul = ""
        SugTakbulIdChoose = 0
        con.Open()
        ' From here on every runtime error is skipped. With an empty list Rows(0) fails,
        ' ShemSugTakbul stays empty, the text box stays empty, and con.Close
        ' still runs. con.Open above is not covered.
        On Error Resume Next ' במקרה של שגיאה מצא מאיפה להתחיל
        dsTK.Clear() ' כדי שלא ימשיך הלאה מהנתונים הקודמים
        ' Only rows of the current NechesIdChoose are listed, sorted by name. The first row after
        ' a load is therefore the lowest name in that sort.
        sqlTK = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul WHERE NechesId = " & NechesIdChoose & " ORDER BY SugTakbul"
        ' A new adapter is made on every load. Fill adds rows to an existing table, which is why
        ' dsTK is cleared above.
        daTK = New OleDbDataAdapter(sqlTK, con)
        daTK.Fill(dsTK, "SugTakbulList")

        With dtgSugTakbul
            .DataSource = dsTK.Tables("SugTakbulList")

            ' Columns 0 and 1 stay in the grid but are hidden. CellEnter can still read the id
            ' from column 0, while only the name shows.
            .Columns(0).HeaderText = "קוד סוג תקבול"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "סוג תקבול"
            ' The name column fills the grid width less 70 pixels, so a grid 300 wide gives 230.
            ' ReadOnly keeps edits in the text box and out of the grid.
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True
        End With

        ' The first row becomes the starting name. ShemSugTakbul holds it before any cell is
        ' entered, while SugTakbulIdChoose is only set by CellEnter.
        ShemSugTakbul = dsTK.Tables("SugTakbulList").Rows(0).Item("SugTakbul")
        txtSugTakbul.Text = ShemSugTakbul

        con.Close()
    End Sub
    ''' <summary>
    ''' This follows the same flow as LoadSugTakbulList, for expense types. An empty list leaves the
    ''' box empty.
    ''' </summary>
    Private Sub LoadSugHotzaaList()
        txtSugHotzaa.Text = ""
        ShemSugHotzaa = ""
        SugHotzaaIdChoose = 0
        con.Open()
        On Error Resume Next ' במקרה של שגיאה מצא מאיפה להתחיל
        dsHO.Clear() ' כדי שלא ימשיך הלאה מהנתונים הקודמים
        sqlHO = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE NechesId = " & NechesIdChoose & " ORDER BY SugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)
        daHO.Fill(dsHO, "SugHotzaaList")

        With dtgSugHotzaa
            .DataSource = dsHO.Tables("SugHotzaaList")

            .Columns(0).HeaderText = "קוד סוג הוצאה"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "סוג הוצאה"
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True
        End With

        ' Row 0 gives the starting text and ShemSugHotzaa, which the update and delete checks
        ' read.
        ShemSugHotzaa = dsHO.Tables("SugHotzaaList").Rows(0).Item("SugHotzaa")
        txtSugHotzaa.Text = ShemSugHotzaa

        con.Close()
    End Sub

#End Region

#Region "חברי ועד"

    Private Sub LoadVaadMembersList()
        txtShemChaverVaad.Text = ""
        ' No On Error is set in this method. Unlike the two loads above, a failing query or an
        ' empty list raises out of it.
        con.Open()
        ' ds.Clear empties every table in ds, including VMemberChadash and VMIdkun left by the add
        ' and update handlers. Their next Fill therefore starts from no rows.
        ds.Clear() ' כדי שלא ימשיך הלאה מהנתונים הקודמים
        sql = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers WHERE NechesId = " & NechesIdChoose & " ORDER BY VmemberName"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "VmemberList")

        With dtgVMembers
            .DataSource = ds.Tables("VmemberList")

            .Columns(0).HeaderText = "קוד חבר"
            .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס"
            .Columns(1).Visible = False
            .Columns(2).HeaderText = "שם חבר ועד"
            .Columns(2).Width = .Width - 70
            .Columns(2).ReadOnly = True
        End With

        ShemChaverVaad = ds.Tables("VmemberList").Rows(0).Item("VmemberName")
        txtShemChaverVaad.Text = ShemChaverVaad

        con.Close()

    End Sub
    Private Sub dtgVMembers_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgVMembers.CellContentClick

    End Sub

    Private Sub dtgVMembers_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgVMembers.CellEnter
        ' The row index comes from CurrentRow. Column 0 holds the hidden id and column 2 holds the
        ' name, so entering any cell of a row selects that row.
        Dim CurrentRow As Integer = dtgVMembers.CurrentRow.Index

        ' The id is read as text and then assigned to the Long field through VB's implicit
        ' conversion.
        VMemberIdChoose = dtgVMembers.Item(0, CurrentRow).Value.ToString()
        ShemChaverVaad = dtgVMembers.Item(2, CurrentRow).Value.ToString()

        txtShemChaverVaad.Text = ShemChaverVaad

    End Sub

    Private Sub btnVMAddNew_Click(sender As Object, e As EventArgs) Handles btnVMAddNew.Click

        ' Add blocks only when the typed text is the reserved name. Update and delete also check
        ' the selected name.
        If txtShemChaverVaad.Text = "הנהלה" Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then
            MsgBox("יש להקליד שם חבר ועד", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub
        End If

        ' The duplicate check runs on the connection opened here. On a duplicate, the connection
        ' is closed before the handler leaves.
        con.Open()

        Call BdokKfilutShemVmember()
        If VmemberKaful = 1 Then
            MsgBox("שם חבר ועד זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtShemChaverVaad.Focus()
            Exit Sub
        End If

        ' The whole table is read, across every NechesIdChoose, so the DataTable gets the NechesId
        ' and VMemberName columns. The command builder can then derive an INSERT from this SELECT.
        ds.Clear()
        sql = "SELECT NechesId,VMemberName FROM tblVaadMembers"
        da = New OleDbDataAdapter(sql, con)

        da.Fill(ds, "VMemberChadash")
        ' The builder attaches to da and supplies the INSERT command that da.Update uses for the
        ' added row.
        Dim ObjCbVM As New OleDbCommandBuilder(da)

        Dim newRow As DataRow
        newRow = ds.Tables("VMemberChadash").NewRow
        newRow("NechesId") = NechesIdChoose
        newRow("VMemberName") = txtShemChaverVaad.Text
        ds.Tables("VMemberChadash").Rows.Add(newRow)
        ' Update sends only rows in the Added state, so the rows loaded above are not written
        ' back.
        da.Update(ds, "VMemberChadash")

        con.Close()

        ' The reload clears ds, rebinds the grid and resets the text box to the first name.
        LoadVaadMembersList()
        MsgBox("הוספת חבר ועד חדש בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "חבר ועד חדש")

        'רישום פעולה ליומן
        Peilut &= "שמר חבר ועד חדש" & vbNewLine
    End Sub
    ''' <summary>
    ''' Looks for a row with the current NechesIdChoose and exactly the typed name, and expects con
    ''' to be open already. OleDb binds parameters by position to the ?, so the @ name plays no part
    ''' in matching. For example, typing a name that already exists for this NechesIdChoose returns
    ''' one row, so VmemberKaful becomes 1.
    ''' </summary>
    Private Sub BdokKfilutShemVmember()

        ' The flag is a field that keeps its value between calls, so it is reset before each
        ' check.
        VmemberKaful = 0

        dsDB.Clear()
        sqlDB = "SELECT NechesId,VMemberName FROM tblVaadMembers WHERE (NechesId = " & NechesIdChoose & ") AND (VMemberName = ?)"
        daDB = New OleDbDataAdapter(sqlDB, con)
        daDB.SelectCommand.Parameters.AddWithValue("@VMemberName", txtShemChaverVaad.Text)
        daDB.Fill(dsDB, "VMemberKaful")

        MaxRowsDB = dsDB.Tables("VMemberKaful").Rows.Count

        If MaxRowsDB <> 0 Then
            VmemberKaful = 1
        End If
    End Sub
    Private Sub btnVMUpdate_Click(sender As Object, e As EventArgs) Handles btnVMUpdate.Click
        ' Blocks when the typed text is the reserved name, or when the selected row is the
        ' reserved one and the box is not empty. With the box empty, the next check reports the
        ' problem instead. For example, selecting the reserved row and typing another name is
        ' refused by the second half of the condition.
        If txtShemChaverVaad.Text = "הנהלה" Or (ShemChaverVaad = "הנהלה" And txtShemChaverVaad.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then
            MsgBox("יש להקליד שם חבר ועד", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub
        End If

        con.Open()
        ' Saving the current name unchanged also counts as a duplicate, because the row itself
        ' matches.
        Call BdokKfilutShemVmember()

        If VmemberKaful = 1 Then
            MsgBox("שם חבר ועד זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtShemChaverVaad.Focus()
            Exit Sub
        End If

        ' VMemberNameId is selected because the command builder needs the key column to form the
        ' WHERE clause of its UPDATE.
        sql = "SELECT VMemberNameId,NechesId,VMemberName FROM tblVaadMembers WHERE VMemberNameId = " & VMemberIdChoose
        da = New OleDbDataAdapter(sql, con)

        Try
            ' VMIdkun was emptied by the last LoadVaadMembersList, so Rows(0) is the row just
            ' read. If the id matches no row, Rows(0) throws. Finally then closes con, and the
            ' reload below is skipped.
            da.Fill(ds, "VMIdkun")
            Dim objCbVM As New OleDbCommandBuilder(da)
            ds.Tables("VMIdkun").Rows(0).Item("VMemberName") = txtShemChaverVaad.Text
            da.Update(ds, "VMIdkun")
            MsgBox("פרטי שם חבר הועד עודכנו בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        Finally
            con.Close()
        End Try
        LoadVaadMembersList()
    End Sub

    Private Sub btnVMDelete_Click(sender As Object, e As EventArgs) Handles btnVMDelete.Click
        ' Uses the same reserved-name rule as update: either the typed text or the selected name
        ' with a non-empty box.
        If txtShemChaverVaad.Text = "הנהלה" Or (ShemChaverVaad = "הנהלה" And txtShemChaverVaad.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את הנהלה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtShemChaverVaad.Text) Then
            MsgBox("יש לבחור חבר ועד למחיקה מהטבלה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtShemChaverVaad.Focus()
            Exit Sub
        End If

        ' The connection is opened before the confirmation dialog and stays open while it shows.
        ' It is closed below for either answer.
        con.Open()

        ' ''''''''''''' תיבת הודעה אילוסטרטיבית ''''''''''''''''''''''''
        Dim BoxText As String = ""
        Dim UserChoose As Long

        BoxText &= vbNewLine
        BoxText &= "פעולה זו תבצע מחיקה של" & vbNewLine
        ' The name shown and the id deleted both come from the last grid selection, or from the
        ' first row after a load, not from the text box. The text box feeds the empty check, and
        ' the protected-name check looks at the text box and, when that is not empty, at the
        ' selected name.
        BoxText &= "חבר הועד: " & ShemChaverVaad & vbNewLine
        BoxText &= vbNewLine
        BoxText &= "האם לבצע פעולה זו" & vbNewLine
        BoxText &= vbNewLine

        ' MsgBox returns the button that was clicked, and only Yes leads to the delete.
        UserChoose = MsgBox(BoxText, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        '' אם בחר כן
        If UserChoose = vbYes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblVaadMembers WHERE VMemberNameId = " & VMemberIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill runs the DELETE text as its select command. No result set comes back, so
            ' MechakChaverVaad gets no rows.
            daDE.Fill(dsDE, "MechakChaverVaad")

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
        Else
            MsgBox("פעולת מחיקת הדייר בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If

        con.Close()

        ' Reloading clears ds and rebinds the grid, so the deleted name leaves the list.
        LoadVaadMembersList()
    End Sub

#End Region

    Private Sub btnVideo_MouseLeave(sender As Object, e As EventArgs) Handles btnVideo.MouseLeave
        btnVideo.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnVideo.Cursor = Cursors.Default
    End Sub

    Private Sub btnVideo_MouseMove(sender As Object, e As MouseEventArgs) Handles btnVideo.MouseMove
        btnVideo.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnVideo.Cursor = Cursors.Hand
    End Sub

    Private Sub dtgSugTakbul_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgSugTakbul.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the entered row into the tblSugTakbul fields, the same way dtgVMembers_CellEnter
    ''' does.
    ''' </summary>
    Private Sub dtgSugTakbul_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgSugTakbul.CellEnter

        Dim CurrentRow As Integer = dtgSugTakbul.CurrentRow.Index

        SugTakbulIdChoose = dtgSugTakbul.Item(0, CurrentRow).Value.ToString()
        ShemSugTakbul = dtgSugTakbul.Item(2, CurrentRow).Value.ToString()

        txtSugTakbul.Text = ShemSugTakbul
    End Sub

    Private Sub btnSugTakbulAddNew_Click(sender As Object, e As EventArgs) Handles btnSugTakbulAddNew.Click
        ' Only the typed text is compared with the reserved name here, as in the add handler for
        ' tblVaadMembers.
        If txtSugTakbul.Text = "ועד בית" Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtSugTakbul.Text) Then
            MsgBox("יש להקליד סוג תקבול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub
        End If

        con.Open()

        ' The duplicate check needs con open and leaves its answer in SugTakbulKaful.
        Call BdokKfilutSugTakbul()
        If SugTakbulKaful = 1 Then
            MsgBox("סוג תקבול זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugTakbul.Focus()
            Exit Sub
        End If

        ' Clearing dsTK also empties SugTakbulList, which the grid is bound to, until
        ' LoadSugTakbulList refills it below.
        dsTK.Clear()
        ' The full table is read so the DataTable has the schema for the new row and the builder
        ' can derive an INSERT.
        sqlTK = "SELECT NechesId,SugTakbul FROM tblSugTakbul"
        daTK = New OleDbDataAdapter(sqlTK, con)

        daTK.Fill(dsTK, "SugTakbulChadash")
        Dim ObjCbVM As New OleDbCommandBuilder(daTK)
        Dim newRow As DataRow
        newRow = dsTK.Tables("SugTakbulChadash").NewRow
        newRow("NechesId") = NechesIdChoose
        newRow("SugTakbul") = txtSugTakbul.Text
        dsTK.Tables("SugTakbulChadash").Rows.Add(newRow)
        ' Only the row in the Added state is sent to the database.
        daTK.Update(dsTK, "SugTakbulChadash")

        con.Close()

        LoadSugTakbulList()
        MsgBox("הוספת סוג תקבול חדש בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "סוג תקבול חדש")

        'רישום פעולה ליומן
        Peilut &= "שמר אינדקס תקבול חדש" & vbNewLine
    End Sub

    ''' <summary>
    ''' Runs the same check as BdokKfilutShemVmember, against tblSugTakbul and the text of
    ''' txtSugTakbul, and stores the result in SugTakbulKaful.
    ''' </summary>
    Private Sub BdokKfilutSugTakbul()

        SugTakbulKaful = 0

        ' Clearing dsDB also empties the tables of the other two checks. Each check then fills
        ' only its own table name.
        dsDB.Clear()
        sqlDB = "SELECT NechesId,SugTakbul FROM tblSugTakbul WHERE (NechesId = " & NechesIdChoose & ") AND (SugTakbul = ?)"
        daDB = New OleDbDataAdapter(sqlDB, con)
        daDB.SelectCommand.Parameters.AddWithValue("@SugTakbul", txtSugTakbul.Text)
        daDB.Fill(dsDB, "SugTakbulKaful")

        MaxRowsDB = dsDB.Tables("SugTakbulKaful").Rows.Count

        If MaxRowsDB <> 0 Then
            SugTakbulKaful = 1
        End If
    End Sub
    ''' <summary>
    ''' Runs the same check against tblSugHotzaa and the text of txtSugHotzaa, and stores the result
    ''' in SugHotzaaKaful.
    ''' </summary>
    Private Sub BdokKfilutSugHotzaa()

        SugHotzaaKaful = 0

        dsDB.Clear()
        sqlDB = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa WHERE (NechesId = " & NechesIdChoose & ") AND (SugHotzaa = ?)"
        daDB = New OleDbDataAdapter(sqlDB, con)
        daDB.SelectCommand.Parameters.AddWithValue("@SugHotzaa", txtSugHotzaa.Text)
        daDB.Fill(dsDB, "SugHotzaaKaful")

        MaxRowsDB = dsDB.Tables("SugHotzaaKaful").Rows.Count

        If MaxRowsDB <> 0 Then
            SugHotzaaKaful = 1
        End If
    End Sub
    Private Sub btnSugTakbulUpdate_Click(sender As Object, e As EventArgs) Handles btnSugTakbulUpdate.Click
        ' Refuses when the typed text or the selected name with a non-empty box is the reserved
        ' name.
        If txtSugTakbul.Text = "ועד בית" Or (ShemSugTakbul = "ועד בית" And txtSugTakbul.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtSugTakbul.Text) Then
            MsgBox("יש להקליד סוג תקבול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub
        End If

        con.Open()

        Call BdokKfilutSugTakbul()
        If SugTakbulKaful = 1 Then
            MsgBox("סוג תקבול זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugTakbul.Focus()
            Exit Sub
        End If

        ' dsUC is cleared because Fill adds to an existing table. Without this, a second update of
        ' the same list would leave the earlier row at Rows(0).
        dsUC.Clear()
        sqlUC = "SELECT SugTakbulId,NechesId,SugTakbul FROM tblSugTakbul WHERE SugTakbulId = " & SugTakbulIdChoose
        daUC = New OleDbDataAdapter(sqlUC, con)

        Try
            daUC.Fill(dsUC, "SugTakbulIdkun")
            Dim objCbUC As New OleDbCommandBuilder(daUC)
            ' If SugTakbulIdChoose matches no row, Rows(0) throws. Finally still closes con, and
            ' the reload is skipped.
            dsUC.Tables("SugTakbulIdkun").Rows(0).Item("SugTakbul") = txtSugTakbul.Text
            daUC.Update(dsUC, "SugTakbulIdkun")

            MsgBox("פרטי סוג תקבול עודכנו בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        Finally
            con.Close()
        End Try
        ' The reload resets SugTakbulIdChoose to 0 and the text box to the first name.
        LoadSugTakbulList()
    End Sub

    Private Sub btnSugTakbulDelete_Click(sender As Object, e As EventArgs) Handles btnSugTakbulDelete.Click
        ' Uses the same reserved-name rule as the update handler.
        If txtSugTakbul.Text = "ועד בית" Or (ShemSugTakbul = "ועד בית" And txtSugTakbul.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את ועד בית", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If
        If String.IsNullOrEmpty(txtSugTakbul.Text) Then
            MsgBox("יש להקליד סוג תקבול", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugTakbul.Focus()
            Exit Sub
        End If

        ' Opened before the dialog and closed below for either answer.
        con.Open()

        ' ''''''''''''' תיבת הודעה אילוסטרטיבית ''''''''''''''''''''''''
        Dim BoxText As String = ""
        Dim UserChoose As Long

        BoxText &= vbNewLine
        BoxText &= "פעולה זו תבצע מחיקה של" & vbNewLine
        BoxText &= "סוג תקבול: " & ShemSugTakbul & vbNewLine
        BoxText &= vbNewLine
        BoxText &= "האם לבצע פעולה זו" & vbNewLine
        BoxText &= vbNewLine

        UserChoose = MsgBox(BoxText, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        ' אם בחר כן
        If UserChoose = vbYes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblSugTakbul WHERE SugTakbulId = " & SugTakbulIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill executes the DELETE text, and no rows are returned into MechakSugTakbul.
            daDE.Fill(dsDE, "MechakSugTakbul")

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
        Else
            MsgBox("פעולת מחיקת סוג התקבול בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If

        con.Close()
        LoadSugTakbulList()
    End Sub

    Private Sub dtgSugHotzaa_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dtgSugHotzaa.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the entered row into the tblSugHotzaa fields, the same way as the other two grids.
    ''' </summary>
    Private Sub dtgSugHotzaa_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dtgSugHotzaa.CellEnter

        Dim CurrentRow As Integer = dtgSugHotzaa.CurrentRow.Index

        SugHotzaaIdChoose = dtgSugHotzaa.Item(0, CurrentRow).Value.ToString()
        ShemSugHotzaa = dtgSugHotzaa.Item(2, CurrentRow).Value.ToString()

        txtSugHotzaa.Text = ShemSugHotzaa
    End Sub

    Private Sub btnSugHotzaaAddNew_Click(sender As Object, e As EventArgs) Handles btnSugHotzaaAddNew.Click
        ' Only the typed text is compared with the reserved name when adding.
        If txtSugHotzaa.Text = "שונות" Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then
            MsgBox("יש להקליד סוג הוצאה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub
        End If

        con.Open()

        ' Needs con open, and leaves its answer in SugHotzaaKaful.
        Call BdokKfilutSugHotzaa()
        If SugHotzaaKaful = 1 Then
            MsgBox("סוג הוצאה זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugHotzaa.Focus()
            Exit Sub
        End If

        ' Clearing dsHO also empties SugHotzaaList, which the grid shows, until the reload below.
        ' The full-table read gives the builder its schema for the INSERT.
        dsHO.Clear()
        sqlHO = "SELECT NechesId,SugHotzaa FROM tblSugHotzaa"
        daHO = New OleDbDataAdapter(sqlHO, con)

        daHO.Fill(dsHO, "SugHotzaaChadash")
        Dim ObjCbVM As New OleDbCommandBuilder(daHO)
        Dim newRow As DataRow
        newRow = dsHO.Tables("SugHotzaaChadash").NewRow
        newRow("NechesId") = NechesIdChoose
        newRow("SugHotzaa") = txtSugHotzaa.Text
        dsHO.Tables("SugHotzaaChadash").Rows.Add(newRow)
        ' Only the added row is sent to the database.
        daHO.Update(dsHO, "SugHotzaaChadash")

        con.Close()

        LoadSugHotzaaList()
        MsgBox("הוספת סוג הוצאה חדש בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading, "סוג הוצאה חדש")

        'רישום פעולה ליומן
        Peilut &= "שמר אינדקס הוצאה חדשה" & vbNewLine
    End Sub

    Private Sub btnSugHotzaaUpdate_Click(sender As Object, e As EventArgs) Handles btnSugHotzaaUpdate.Click
        ' Refuses when the typed text or the selected name with a non-empty box is the reserved
        ' name.
        If txtSugHotzaa.Text = "שונות" Or (ShemSugHotzaa = "שונות" And txtSugHotzaa.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then
            MsgBox("יש להקליד סוג הוצאה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub
        End If

        con.Open()

        ' Saving the current name unchanged is reported as a duplicate, because that row matches
        ' itself.
        Call BdokKfilutSugHotzaa()
        If SugHotzaaKaful = 1 Then
            MsgBox("סוג הוצאה זה כבר קיים, נסה שם אחר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "כפילות")
            con.Close()
            txtSugHotzaa.Focus()
            Exit Sub
        End If

        ' Cleared so that Rows(0) below is the row just read, not one left by an earlier update.
        dsUC.Clear()
        sqlUC = "SELECT SugHotzaaId,NechesId,SugHotzaa FROM tblSugHotzaa WHERE SugHotzaaId = " & SugHotzaaIdChoose
        daUC = New OleDbDataAdapter(sqlUC, con)

        Try
            daUC.Fill(dsUC, "SugHotzaaIdkun")
            Dim objCbUC As New OleDbCommandBuilder(daUC)
            ' If SugHotzaaIdChoose matches no row, Rows(0) throws. Finally closes con, and the
            ' reload is skipped.
            dsUC.Tables("SugHotzaaIdkun").Rows(0).Item("SugHotzaa") = txtSugHotzaa.Text
            daUC.Update(dsUC, "SugHotzaaIdkun")

            MsgBox("פרטי סוג הוצאה עודכנו בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "עדכון פרטים")
        Finally
            con.Close()
        End Try
        LoadSugHotzaaList()
    End Sub

    Private Sub btnSugHotzaaDelete_Click(sender As Object, e As EventArgs) Handles btnSugHotzaaDelete.Click
        ' Uses the same reserved-name rule as the update handler.
        If txtSugHotzaa.Text = "שונות" Or (ShemSugHotzaa = "שונות" And txtSugHotzaa.Text <> "") Then
            MsgBox("לא ניתן לשנות להוסיף או למחוק את שונות", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "לא ניתן לבצע פעולה זו")
            Exit Sub
        End If

        If String.IsNullOrEmpty(txtSugHotzaa.Text) Then
            MsgBox("יש להקליד סוג הוצאה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtSugHotzaa.Focus()
            Exit Sub
        End If

        ' Opened before the dialog and closed below for either answer.
        con.Open()

        ' ''''''''''''' תיבת הודעה אילוסטרטיבית ''''''''''''''''''''''''
        Dim BoxText As String = ""
        Dim UserChoose As Long

        BoxText &= vbNewLine
        BoxText &= "פעולה זו תבצע מחיקה של" & vbNewLine
        BoxText &= "סוג הוצאה: " & ShemSugHotzaa & vbNewLine
        BoxText &= vbNewLine
        BoxText &= "האם לבצע פעולה זו" & vbNewLine
        BoxText &= vbNewLine

        UserChoose = MsgBox(BoxText, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")

        ' אם בחר כן
        If UserChoose = vbYes Then
            dsDE.Clear()
            sqlDE = "DELETE FROM tblSugHotzaa WHERE SugHotzaaId = " & SugHotzaaIdChoose
            daDE = New OleDbDataAdapter(sqlDE, con)
            ' Fill executes the DELETE by id, and no rows come back into MechakSugHotzaa.
            daDE.Fill(dsDE, "MechakSugHotzaa")

            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
        Else
            MsgBox("פעולת מחיקת סוג ההוצאה בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If

        con.Close()
        ' The reload resets SugHotzaaIdChoose to 0 and shows the first remaining name.
        LoadSugHotzaaList()
    End Sub

    ''' <summary>
    ''' Opens a help page through NavigateWebURL and appends a line to Peilut.
    ''' </summary>
    Private Sub btnVideo_Click(sender As Object, e As EventArgs) Handles btnVideo.Click
        VideoNativ = "http://help.example/webfiles/novprogrun/videosguide/misc/indexes.htm"
        NavigateWebURL(VideoNativ, "default")

        Peilut &= "הציג וידאו של אינדקסים" & vbNewLine
    End Sub
End Class
