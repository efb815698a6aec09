' Manages the residents of the property whose id is in NechesIdChoose, using one form whose panels
' and buttons are switched by DayarimPeulaIndicator: list and print (1), add (2), update (3),
' delete (4), resident meetings (5) and a letters list (6). Load first hides everything through
' Hagdarot, then shows only the chosen mode's controls and fills their grids from tblDayarim,
' tblAsefa or tblVaadMembers over the shared OleDb connection con. Entering a grid row in update
' or delete mode stores that row's DayarId in DayarIdChoose, which the update and delete handlers
' use as their key. Each save, update or delete writes through a data adapter, closes con and
' reloads the resident list, which also refreshes MisparDiraAcharon, the highest apartment number,
' used to propose the next one.
Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

#Region "Load Page"
    Private Sub frmDayarim_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set on every load, before any of the loaders below open con.
        con.ConnectionString = DbProvider & DbSource
        Hagdarot()
        ' Hagdarot has already hidden every panel and button, so each case only needs to switch on
        ' the controls of its own mode.
        Select Case DayarimPeulaIndicator
            Case Is = 1
                lblPeula.Text = "רשימת דיירים"
                btnPrint.Visible = True
                tlpDayarim.Visible = True
                LoadDayarimList()
            Case Is = 2
                lblPeula.Text = "מלא את השדות הבאים להוספת דייר חדש"
                btnSave.Visible = True
                txtDiraNum.Enabled = True
                tlpDayarim.Visible = True
                tlpPirteyDayar.Visible = True
                LoadDayarimList()
                txtDiraNum.Focus()
                ' LoadDayarimList has just set MisparDiraAcharon from the last row in DiraNum
                ' order, so the proposal is the highest existing number plus one, for example 12
                ' gives 13.
                txtDiraNum.Text = MisparDiraAcharon + 1
            Case Is = 3
                lblPeula.Text = "בחר את הדייר הנדרש מהטבלה ועדכן את הפרטים הרצויים בטבלה"
                btnUpdate.Visible = True
                txtDiraNum.Enabled = False
                tlpDayarim.Visible = True
                tlpPirteyDayar.Visible = True
                LoadDayarimList()
            Case Is = 4
                lblPeula.Text = "בחר את הדייר הנדרש מהטבלה ובצע מחיקה ממסד הנתונים"
                btnDelete.Visible = True
                tlpDayarim.Visible = True
                LoadDayarimList()
            Case Is = 5
                ' BdokEimYeshAsefot sets AsefaIndicator. With no meeting recorded for this
                ' property, the new-meeting form opens directly; otherwise the list of past
                ' meetings is shown.
                BdokEimYeshAsefot()
                If AsefaIndicator = 0 Then
                    lblPeula.Text = "בחר את הדיירים המשתתפים באסיפה ותעד את פרטי האסיפה"
                    ' lstMishtatfim is emptied so a new meeting starts with no participants;
                    ' lstDayarim is refilled below.
                    lstDayarim.Items.Clear()
                    lstMishtatfim.Items.Clear()
                    ' Shown before the list is filled: Mono scrolls a list it has not laid out past its first resident.
                    tlpAsefatDayarimNew.Visible = True
                    HosefDayarimLaReshima()
                    txtAdate.Value = Today.Date
                    txtSubject.Text = ""
                    txtMessage.Text = ""
                    ' The count and vote fields start at zero so a meeting can be saved even when
                    ' none of them is filled in.
                    lblSachMishtatfim.Text = "0"
                    txtBead.Text = "0"
                    txtNeged.Text = "0"
                    txtNidcha.Text = "0"
                    cmbHuskam.Text = "כן"
                    HosefShemotVaadMembersToCombo()
                    btnAsefaSave.Visible = True
                Else
                    lblPeula.Text = "בחר את האסיפה הרצויה מרשימת האסיפות שהתקיימו עד היום"
                    tlpAsefotDayarim.Visible = True
                    btnAsefaPrint.Visible = True
                    btnAsefaEmail.Visible = True
                    btnAsefaDelete.Visible = True
                    btnAsefaNew.Visible = True
                    HaaleReshimatAsefotKayamot()
                End If
            Case Is = 6
                lblPeula.Text = "מכתבים לדייר"
                tlpDayarimLetters.Visible = True
                LoadDayarimListForLetter()
        End Select
    End Sub
    ''' <summary>
    ''' Fills the letters grid with the apartment number and family name of each resident of the
    ''' chosen property, ordered by apartment.
    ''' </summary>
    Private Sub LoadDayarimListForLetter()
        con.Open()
        ' From here on, a statement that raises a runtime error is skipped and execution continues
        ' with the next one, up to the end of the routine.
        On Error Resume Next
        ' Clear empties every table in the shared ds, including tables bound to other grids,
        ' before this fill adds its own named table.
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Lname FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimListForLetter")
        MaxRows = ds.Tables("DayarimListForLetter").Rows.Count
        With dtgDayarimLetter
            .DataSource = ds.Tables("DayarimListForLetter")
            .Columns(0).HeaderText = "קוד דייר" : .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס" : .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה" : .Columns(2).Width = 40 : .Columns(2).ReadOnly = True
            ' The family name column takes the grid width minus 100 pixels, leaving room for the
            ' 40-pixel apartment column plus a margin.
            .Columns(3).HeaderText = "שם משפחה" : .Columns(3).Width = .Width - 100 : .Columns(3).ReadOnly = True
        End With
        con.Close()
    End Sub
    ''' <summary>
    ''' Runs the same resident query as the letters list but binds it to dtgLetterNew under its own
    ''' table name; it has no On Error Resume Next, so a runtime error here propagates to the
    ''' caller.
    ''' </summary>
    Private Sub LoadDayarimForNewLetter()
        con.Open()
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Lname FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimForLetter")
        MaxRows = ds.Tables("DayarimForLetter").Rows.Count
        With dtgLetterNew
            .DataSource = ds.Tables("DayarimForLetter")
            .Columns(0).HeaderText = "קוד דייר" : .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס" : .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה" : .Columns(2).Width = 40 : .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "שם משפחה" : .Columns(3).Width = .Width - 100 : .Columns(3).ReadOnly = True
        End With
        con.Close()
    End Sub
    ''' <summary>
    ''' Shows the meetings held for the chosen property, newest first; the id columns stay hidden,
    ''' but column 0 still carries AsefaId for the row.
    ''' </summary>
    Private Sub HaaleReshimatAsefotKayamot()
        con.Open()
        On Error Resume Next
        ds.Clear()
        sql = "SELECT AsefaId,NechesId,ADate,Subject FROM tblAsefa WHERE NechesId = " & NechesIdChoose & " ORDER BY ADate DESC"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "AsefotKayamot")
        With dtgAsefotDayarimList
            .DataSource = ds.Tables("AsefotKayamot")
            .Columns(0).HeaderText = "קוד אסיפה" : .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס" : .Columns(1).Visible = False
            .Columns(2).HeaderText = "תאריך" : .Columns(2).Width = 70 : .Columns(2).ReadOnly = True
            ' The subject column takes the grid width minus 140, which covers the 70-pixel date
            ' column plus a margin.
            .Columns(3).HeaderText = "נושא אסיפה" : .Columns(3).Width = .Width - 140 : .Columns(3).ReadOnly = True
        End With
        con.Close()
    End Sub
    ''' <summary>
    ''' Sets AsefaIndicator to 1 when tblAsefa holds at least one meeting for the chosen property
    ''' and to 0 otherwise; Load reads it right after the call.
    ''' </summary>
    Private Sub BdokEimYeshAsefot()
        AsefaIndicator = 0
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblAsefa WHERE NechesId = " & NechesIdChoose
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "BdokEimYeshAsefot")
        MaxRows = ds.Tables("BdokEimYeshAsefot").Rows.Count
        If MaxRows > 0 Then
            AsefaIndicator = 1
        End If
        con.Close()
    End Sub
    ''' <summary>
    ''' Fills the chairman combo with the committee member names of the chosen property, sorted by
    ''' name.
    ''' </summary>
    Private Sub HosefShemotVaadMembersToCombo()
        cmbYoshevRoshVaad.Items.Clear()
        con.Open()
        ds.Clear()
        sql = "SELECT NechesId,VMemberName FROM tblVaadMembers WHERE NechesId = " & NechesIdChoose & " ORDER BY VmemberName"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "VmemberListForCombo")
        MaxRows = ds.Tables("VmemberListForCombo").Rows.Count
        incDec = -1
        ' incDec starts at -1 and is raised before each read, so rows 0 to MaxRows-1 are added;
        ' with no rows the condition is already true and nothing is added.
        Do Until incDec = MaxRows - 1
            incDec = incDec + 1
            cmbYoshevRoshVaad.Items.Add(ds.Tables("VmemberListForCombo").Rows(incDec).Item("VMemberName"))
        Loop
        ' The default text is set after the items, so the combo shows it whether or not it matches
        ' a member name.
        cmbYoshevRoshVaad.Text = "הנהלה"
        con.Close()
    End Sub
#End Region

#Region "Hagdarot Bitzua"
    ''' <summary>
    ''' Resets the form to a blank layout: all action buttons and panels hidden and the resident
    ''' fields set to their defaults.
    ''' </summary>
    Private Sub Hagdarot()
        btnSave.Visible = False
        btnDelete.Visible = False
        btnUpdate.Visible = False
        btnPrint.Visible = False
        NakeSadotDayar()
        btnAsefaDelete.Visible = False
        btnAsefaPrint.Visible = False
        btnAsefaSave.Visible = False
        btnAsefaNew.Visible = False
        btnAsefaEmail.Visible = False
        tlpDayarim.Visible = False
        tlpPirteyDayar.Visible = False
        tlpAsefotDayarim.Visible = False
        tlpAsefatDayarimNew.Visible = False
        tlpDayarimLetters.Visible = False
        tlpDayarNewLetter.Visible = False
        btnLetterPrint.Visible = False
        btnLetterEmail.Visible = False
        btnLetterNew.Visible = False
        btnLetterDelete.Visible = False
        btnLetterSave.Visible = False

    End Sub
    ''' <summary>
    ''' Restores the resident entry fields to their defaults; the apartment number returns to 0 and
    ''' in add mode is overwritten afterwards with the next proposed number.
    ''' </summary>
    Private Sub NakeSadotDayar()
        txtDiraNum.Text = "0" : txtDayar1.Text = "" : txtDayar2.Text = "" : txtLname.Text = ""
        cmbStatus.Text = "בעל בית" : cmbPaeil.Text = "כן"
        txtTel.Text = "" : txtPel.Text = "" : txtAvoda.Text = "" : txtEmail.Text = "None"
        txtRemark.Text = "ללא הערות"
    End Sub
    '  0     1       2      3     4       5      6       7     8   9   10    11      
    'DayarId,NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email
#End Region

#Region "Tazugat Dayarim"
    ''' <summary>
    ''' Loads every resident of the chosen property into dtgDayarim in apartment order and records
    ''' the highest apartment number in MisparDiraAcharon.
    ''' </summary>
    Private Sub LoadDayarimList()
        con.Open()
        On Error Resume Next
        ds.Clear()
        sql = "SELECT DayarId,NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email FROM tblDayarim WHERE NechesId = " & NechesIdChoose & " ORDER BY DiraNum"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "DayarimList")
        With dtgDayarim
            .DataSource = ds.Tables("DayarimList")
            .Columns(0).HeaderText = "קוד דייר" : .Columns(0).Visible = False
            .Columns(1).HeaderText = "קוד נכס" : .Columns(1).Visible = False
            .Columns(2).HeaderText = "דירה" : .Columns(2).Width = 40 : .Columns(2).ReadOnly = True
            .Columns(3).HeaderText = "דייר 1" : .Columns(3).Width = 80 : .Columns(3).ReadOnly = True
            .Columns(4).HeaderText = "דייר 2" : .Columns(4).Width = 80 : .Columns(4).ReadOnly = True
            .Columns(5).HeaderText = "שם משפחה" : .Columns(5).Width = 100 : .Columns(5).ReadOnly = True
            .Columns(6).HeaderText = "סטאטוס" : .Columns(6).Width = 60 : .Columns(6).ReadOnly = True
            .Columns(7).HeaderText = "פעיל" : .Columns(7).Width = 40 : .Columns(7).ReadOnly = True
            .Columns(8).HeaderText = "טלפון" : .Columns(8).Width = 80 : .Columns(8).ReadOnly = True
            .Columns(9).HeaderText = "נייד" : .Columns(9).Width = 80 : .Columns(9).ReadOnly = True
            .Columns(10).HeaderText = "עבודה" : .Columns(10).Width = 80 : .Columns(10).ReadOnly = True
            ' The e-mail column takes what is left after the fixed columns, which total 640
            ' pixels, minus an extra margin.
            .Columns(11).HeaderText = "דואר אלקטרוני" : .Columns(11).Width = .Width - 700
            .Columns(11).CellTemplate.Style.Alignment = DataGridViewContentAlignment.MiddleRight
            .Columns(11).ReadOnly = True
        End With
        ' With no residents, incDec becomes -1, the row lookup below fails and, under On Error
        ' Resume Next, MisparDiraAcharon keeps its previous value.
        MaxRows = ds.Tables("DayarimList").Rows.Count
        incDec = MaxRows - 1
        MisparDiraAcharon = ds.Tables("DayarimList").Rows(incDec).Item("DiraNum")
        con.Close()
    End Sub
    ''' <summary>
    ''' Deletes the resident chosen in the grid and that apartment's collection rows, after a
    ''' confirmation that shows the apartment and family name from the entry fields.
    ''' </summary>
    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        con.Open()
        dsDE.Clear()
        sqlDE = "SELECT * FROM tblDayarim WHERE NechesId = " & NechesIdChoose
        daDE = New OleDb.OleDbDataAdapter(sqlDE, con)
        daDE.Fill(dsDE, "CheckBforeDelete")
        MaxRowsDE = dsDE.Tables("CheckBforeDelete").Rows.Count
        ' When the property has exactly one resident row the delete is refused, and the message
        ' asks to add the new resident first.
        If MaxRowsDE = 1 Then
            MsgBox("לא ניתן לבצע מחיקה זו" & vbCrLf & _
                   "יש להוסיף דייר חדש, ולאחר מכן למחוק את הדייר הקיים", _
                    MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            con.Close()
            Exit Sub
        End If
        Dim Ans As Long
        Dim msg As String

        msg = ""
        msg = msg & "אזהרה" & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "פעולה זו תבצע מחיקה של" & vbCrLf
        msg = msg & "דירה: " & txtDiraNum.Text & " / משפחת " & txtLname.Text & vbCrLf
        msg = msg & "כולל פרטי הדייר, התקבולים, תקציב שנתי" & vbCrLf
        msg = msg & "וכל שאר הנתונים הקשורים לדייר זה" & vbCrLf
        msg = msg & vbCrLf
        msg = msg & "האם לבצע פעולה זו" & vbCrLf
        msg = msg & vbCrLf
        Ans = MsgBox(msg, MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מחיקה")
        If Ans = vbYes Then
            dsDE.Clear()
            ' Fill runs the DELETE through the adapter's select command; it returns no rows, so
            ' only the database is changed.
            sqlDE = "DELETE FROM tblDayarim WHERE DayarId = " & DayarIdChoose
            daDE = New OleDb.OleDbDataAdapter(sqlDE, con)
            daDE.Fill(dsDE, "MechakDayar")
            dsDE.Clear()
            ' Collection rows are matched by property and apartment number, the latter read from
            ' txtDiraNum, so that field must still hold the deleted resident's apartment; CDbl
            ' raises an error on non-numeric text.
            sqlDE = "DELETE FROM tblGviya WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = ?)"
            daDE = New OleDb.OleDbDataAdapter(sqlDE, con)
            daDE.SelectCommand.Parameters.AddWithValue("?", CDbl(txtDiraNum.Text))
            daDE.Fill(dsDE, "MechakGviyaDayar")
            ' מחיקה של רשומות התקבולים הקשורות לדייר זה מטבלה גביה
            ' המחיקה של רשומות התקציב השנתי עבור דיירים אלה ב 20 השנים האחרונות לא בוצעה כי הטיפול בהן אינו פשוט והן משפיעות גם על השנים העתידיות
            MsgBox("המחיקה בוצעה בהצלחה", MsgBoxStyle.Information, "מחיקה")
            Peilut = Peilut & "מחק דייר קיים" & vbCrLf
        Else
            MsgBox("פעולת מחיקת הדייר בוטלה", MsgBoxStyle.Exclamation, "ביטול מחיקה")
        End If
        con.Close()
        ' Fields are reset and the list reloaded whether the user confirmed or cancelled.
        NakeSadotDayar()
        LoadDayarimList()
    End Sub
    ''' <summary>
    ''' Writes the entry fields back to the resident chosen in the grid; the family name is
    ''' required, and the apartment number is not written.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        If String.IsNullOrEmpty(txtLname.Text) Then
            MsgBox("שם משפחה הוא שדה חובה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtLname.Focus()
            Exit Sub
        End If
        con.Open()
        dsUC.Clear()
        ' Both DayarId and NechesId must match, so only a resident of the current property is
        ' updated; Rows(0) below expects exactly that one row.
        sqlUC = "SELECT * FROM tblDayarim WHERE (DayarId = " & DayarIdChoose & ") AND (NechesId = " & NechesIdChoose & ")"
        daUC = New OleDb.OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "Idkun")
        ' The command builder derives the UPDATE from this single-table select; it must be created
        ' before Update is called.
        Dim cb As New OleDb.OleDbCommandBuilder(daUC)
        dsUC.Tables("Idkun").Rows(0).Item("Dayar1") = txtDayar1.Text
        dsUC.Tables("Idkun").Rows(0).Item("Dayar2") = txtDayar2.Text
        dsUC.Tables("Idkun").Rows(0).Item("Lname") = txtLname.Text
        dsUC.Tables("Idkun").Rows(0).Item("Status") = cmbStatus.Text
        dsUC.Tables("Idkun").Rows(0).Item("Paeil") = cmbPaeil.Text
        dsUC.Tables("Idkun").Rows(0).Item("Tel") = txtTel.Text
        dsUC.Tables("Idkun").Rows(0).Item("Pel") = txtPel.Text
        dsUC.Tables("Idkun").Rows(0).Item("Avoda") = txtAvoda.Text
        dsUC.Tables("Idkun").Rows(0).Item("Email") = txtEmail.Text
        dsUC.Tables("Idkun").Rows(0).Item("Remark") = txtRemark.Text
        daUC.Update(dsUC, "Idkun")
        MsgBox("פרטי הדייר עודכנו בהצלחה", MsgBoxStyle.Information, "עדכון פרטים")
        con.Close()
        Peilut = Peilut & "עידכן פרטי דייר" & vbCrLf
        NakeSadotDayar()
        LoadDayarimList()
    End Sub
    ''' <summary>
    ''' Hover feedback: the button borrows the background images of buttons on frmNeches, green
    ''' while the pointer is over it and light blue when it leaves.
    ''' </summary>
    Private Sub btnUpdate_MouseLeave(sender As Object, e As System.EventArgs) Handles btnUpdate.MouseLeave
        btnUpdate.BackgroundImage = frmNeches.btnLightBlueRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Default
    End Sub
    Private Sub btnUpdate_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles btnUpdate.MouseMove
        btnUpdate.BackgroundImage = frmNeches.btnLightGreenRound.BackgroundImage
        btnUpdate.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Adds a resident after validating the apartment number and family name, then reloads the list
    ''' and proposes the next apartment number.
    ''' </summary>
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        If Len(txtDiraNum.Text) = 0 Then
            MsgBox("מספר דירה חסר", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtDiraNum.Focus()
            Exit Sub
        End If
        ' Val reads only the leading number, so "12a" passes this range check as 12 and is caught
        ' by the digit check below.
        If Val(txtDiraNum.Text) <= 0 Or Val(txtDiraNum.Text) > 99999 Then
            MsgBox("מספר דירה שגוי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtDiraNum.Focus()
            Exit Sub
        End If
        Dim MisparDira As Long
        Dim LenVaad As Long

        LenVaad = Len(txtDiraNum.Text)
        ' Every character must be a digit: "12a" or " 5" is rejected, while "007" passes and is
        ' stored as 7.
        For chk As Long = 1 To LenVaad
            If Mid(txtDiraNum.Text, chk, 1) < "0" Or Mid(txtDiraNum.Text, chk, 1) > "9" Then
                MsgBox("מספר דירה שגוי", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
                txtDiraNum.Focus()
                Exit Sub
            End If
        Next

        con.Open()
        MisparDira = CLng(Val(txtDiraNum.Text))
        dsNW.Clear()
        sqlNW = "SELECT NechesId,DiraNum FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") AND (DiraNum = " & MisparDira & ")"
        daNW = New OleDb.OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "DiraNumCheck")
        MaxRowsNW = dsNW.Tables("DiraNumCheck").Rows.Count
        ' An apartment number that already exists for this property is refused; the message
        ' directs the user to update the existing resident instead.
        If MaxRowsNW = 1 Then
            MsgBox("שים לב" & vbCrLf & vbCrLf & _
                   "דירה זו כבר קיימת במאגר הנתונים" & vbCrLf & vbCrLf & _
                   "אם זה דייר חדש, שמחליף דייר קודם" & vbCrLf & _
                   "עליך להיכנס לכרטיס הדייר הקודם דרך מצב של עדכון" & vbCrLf & _
                   "ואז לשנות את הפרטים לשם הדייר החדש שבמקומו", _
                    MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "מספר דירה קיים")
            txtDiraNum.Focus()
            con.Close()
            Exit Sub
        End If

        'בדיקה:  האם יש שם משפחה      
        If String.IsNullOrEmpty(txtLname.Text) Then
            MsgBox("שם משפחה הוא שדה חובה", MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "שגיאה")
            txtLname.Focus()
            ' con was opened for the duplicate check, so it is closed before leaving.
            con.Close()
            Exit Sub
        End If


        dsNW.Clear()
        ' The select has no WHERE, so every resident of every property is loaded; the adapter
        ' needs it so the command builder can derive the INSERT for the new row.
        sqlNW = "SELECT DayarId,NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email,Remark FROM tblDayarim "
        daNW = New OleDb.OleDbDataAdapter(sqlNW, con)
        daNW.Fill(dsNW, "DayarChadash")
        Dim cb As New OleDb.OleDbCommandBuilder(daNW)
        ' DayarId is not set here; the new row gets its id from the database when it is inserted.
        Dim drd As DataRow = dsNW.Tables("DayarChadash").NewRow
        drd.Item("NechesId") = NechesIdChoose
        drd.Item("DiraNum") = MisparDira
        drd.Item("Dayar1") = txtDayar1.Text
        drd.Item("Dayar2") = txtDayar2.Text
        drd.Item("Lname") = txtLname.Text
        drd.Item("Status") = cmbStatus.Text
        drd.Item("Paeil") = cmbPaeil.Text
        drd.Item("Tel") = txtTel.Text
        drd.Item("Pel") = txtPel.Text
        drd.Item("Avoda") = txtAvoda.Text
        drd.Item("Email") = txtEmail.Text
        drd.Item("Remark") = txtRemark.Text
        dsNW.Tables("DayarChadash").Rows.Add(drd)
        daNW.Update(dsNW, "DayarChadash")
        con.Close()
        MsgBox("הוספת הדייר החדש בוצעה בהצלחה", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "דייר חדש")
        NakeSadotDayar()
        LoadDayarimList()
        ' LoadDayarimList has refreshed MisparDiraAcharon, so after saving apartment 13 the field
        ' proposes 14.
        txtDiraNum.Text = MisparDiraAcharon + 1
        Peilut = Peilut & "שמר דייר חדש" & vbCrLf
    End Sub

    Private Sub dtgDayarim_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarim.CellContentClick

    End Sub


    ''' <summary>
    ''' Reacts to the current row changing in the resident grid, according to the form's mode.
    ''' </summary>
    Private Sub dtgDayarim_CellEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgDayarim.CellEnter
        Dim rowindex As Integer = dtgDayarim.CurrentRow.Index
        Dim colindex As Integer = 0
        If DayarimPeulaIndicator = 3 Or DayarimPeulaIndicator = 4 Then
            ' Column 0 is the hidden DayarId, so the chosen resident is identified by id even
            ' though the grid shows apartment and names.
            DayarIdChoose = dtgDayarim.Item(colindex, rowindex).Value.ToString
            HatzegPirteyDayar()
        End If
        ' In meeting mode, entering a cell rebuilds the resident list from the database.
        If DayarimPeulaIndicator = 5 Then HosefDayarimLaReshima()
    End Sub
    ''' <summary>
    ''' Builds the meeting resident list: one entry per named resident of each apartment, each entry
    ''' showing the apartment number and the first name with the family name.
    ''' </summary>
    Private Sub HosefDayarimLaReshima()
        ' Opened only when closed, so the routine can run whether or not a caller already has con
        ' open; it is closed at the end either way.
        If con.State = ConnectionState.Closed Then con.Open()
        dsUC.Clear()
        sqlUC = "SELECT * FROM tblDayarim WHERE (NechesId = " & NechesIdChoose & ") ORDER BY DiraNum"
        daUC = New OleDb.OleDbDataAdapter(sqlUC, con)
        daUC.Fill(dsUC, "HosefDayarAsefa")
        MaxRowsUC = dsUC.Tables("HosefDayarAsefa").Rows.Count
        incDecUC = 0
        lstDayarim.Items.Clear()

        ' For example, apartment 4 with Dayar1 and Dayar2 both filled gives two entries, one per
        ' first name, while an apartment with neither gives a single entry with only the family
        ' name.
        For tzt As Integer = 0 To MaxRowsUC - 1

            DiraNumMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("DiraNum")
            If Len(dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar1")) > 0 Then ' אם יש דייר ראשון
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar1") & " " & dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Lname") ' הוספת שם פרטי
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef) ' הוספה לשדות הרישום
            End If
            If Len(dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar2")) > 0 Then ' אם יש דייר שני
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar2") & " " & dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Lname") ' הוספת שם פרטי
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef) ' הוספה לשדות הרישום
            End If
            ' This case adds the apartment by family name alone, so an apartment with no first
            ' names is still listed.
            If Len(dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar1")) = 0 And Len(dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Dayar2")) = 0 Then
                LnameMishtatef = dsUC.Tables("HosefDayarAsefa").Rows(tzt).Item("Lname")
                lstDayarim.Items.Add("דירה " & DiraNumMishtatef & " - " & LnameMishtatef)
            End If
        Next
        ' When the list is not empty, the first resident is preselected.
        If lstDayarim.Items.Count > 0 Then lstDayarim.SelectedIndex = 0
        con.Close()
    End Sub


#End Region


End Class
