Imports system.data
Imports system.data.oledb
Imports system.drawing
Imports system.windows.forms

Public Class frmSismaUpdate
    ''' <summary>
    ''' Each handler opens this connection and closes it again before returning; the load handler
    ''' sets its connection string from DbProvider and DbSource.
    ''' </summary>
    Dim con As New oledbconnection
    Dim ds As New System.Data.DataSet
    Dim da As New OleDb.OleDbDataAdapter
    Dim sql As String
    Dim incDec, MaxRows As Integer

#Region "***** Form Load *****"
    Private Sub frmSismaUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        con.ConnectionString = DbProvider & DbSource
        txtNewSisma.Text = ""
        con.Open()
        ds.Clear()
        sql = "SELECT * FROM tblUser"
        da = New OleDb.OleDbDataAdapter(sql, con)
        da.Fill(ds, "Sisma")
        ' If tblUser is empty, the label shows "1234". Otherwise it shows column index 5 of the
        ' first row, and the save handler later uses that label text to find the row it updates.
        MaxRows = ds.Tables("Sisma").Rows.Count
        If MaxRows < 1 Then
            lblSismaCurrent.Text = "1234"
        Else
            lblSismaCurrent.Text = ds.Tables("Sisma").Rows(0).Item(5)
        End If
        con.Close()
    End Sub
#End Region

#Region "***** Save New Sisma Button *****"
    Private Sub btnSaveNewSisma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewSisma.Click
        If String.IsNullOrEmpty(txtNewSisma.Text) Then
            MsgBox("לא הוקלדה סיסמא", MsgBoxStyle.Critical, "שגיאה")
            Exit Sub
        End If
        If txtNewSisma.Text = "1234" Then
            MsgBox("לא ניתן להגדיר סיסמא זו. נא הקלד סיסמא שונה", MsgBoxStyle.Critical, "סיסמא לא אפשרית")
            txtNewSisma.Text = ""
            Exit Sub
        End If
        con.Open()
        Try
            ds.Clear()
            ' The save finds its row by matching PasValid to the label's current text and changes
            ' only the first match in Rows(0).
            sql = "SELECT * FROM tblUser WHERE PasValid = ?"
            da = New System.Data.OleDb.OleDbDataAdapter(sql, con)
            da.SelectCommand.Parameters.AddWithValue("@PasValid", lblSismaCurrent.Text)
            da.Fill(ds, "Idkun")
            ' The command builder derives the update command from this select, which lets Update
            ' write the changed column back.
            Dim cb As New System.Data.OleDb.OleDbCommandBuilder(da)
            ds.Tables("Idkun").Rows(0).Item(5) = txtNewSisma.Text
            da.Update(ds, "Idkun")
        Finally
            con.Close()
        End Try
        ' This point is reached only if the update did not throw; after the form closes, a line is
        ' still appended to Peilut.
        MsgBox("שמירת הסיסמא החדשה בוצעה בהצלחה", MsgBoxStyle.OkOnly, "שמירה")
        Me.Close()
        Peilut = Peilut & "שינה סיסמת כניסה" & vbNewLine
    End Sub
#End Region

    Private Sub txtNewSisma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewSisma.KeyPress
        ' Pressing Enter here runs the same save steps as the button.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            Call btnSaveNewSisma_Click(sender, e)
        End If
    End Sub

End Class
