Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Security
Imports System.Management

Public Class frmSismatKnisa
    Dim con As New OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDbDataAdapter
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer

    Dim dsSV As New DataSet
    Dim daSV As New OleDbDataAdapter
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer

    Dim dsSO As New DataSet
    Dim daSO As New OleDbDataAdapter
    Dim sqlSO As String
    Dim incDecSO As Integer
    Dim MaxRowsSO As Integer

    Dim HDDriveNew As String

    ''' <summary>
    ''' Runs at startup: it reads the single licence row from tblUser and either creates a 30-day
    ''' Demo licence on first run or copies the stored licence into the shared Nihul* values and
    ''' validates it. On the first-run path it opens frmMain and closes this form without calling
    ''' CheckPritza or DemoAction. Otherwise the form stays open for password entry, unless a check
    ''' in CheckPritza closes it.
    ''' </summary>
    Private Sub frmSismatKnisa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNewSisma.Text = ""
        txtNewSisma.Focus()
        con.ConnectionString = DbProvider & DbSource
        con.Open()

        ' ds, da, sql and MaxRows are reused by CheckPritza and the save button, so each use
        ' clears ds before filling a new named table.
        ds.Clear()
        sql = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax FROM tblUser"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "Sisma")
        MaxRows = ds.Tables("Sisma").Rows.Count

        con.Close()

        If MaxRows < 1 Then
            TzorUserFirstTime()
            SochenDetails()

            frmMain.Show()
            Me.Close()
        Else
            ' The hint appears only while the stored password is still the value TzorUserFirstTime
            ' writes for a new licence.
            If ds.Tables("Sisma").Rows(0)("PasValid") = "1234" Then
                lblSismaKoteret.Text = "הסיסמא שלך היא: 1234"
            End If

            ' Only row 0 is read; any further rows in tblUser are ignored here.
            NihulModoulType = ds.Tables("Sisma").Rows(0)("ModoulType")
            NihulRegStartDate = ds.Tables("Sisma").Rows(0)("RegStartDate")
            NihulRegEndDate = ds.Tables("Sisma").Rows(0)("RegEndDate")
            NihulPasValid = ds.Tables("Sisma").Rows(0)("PasValid")
            NihulHdSn = ds.Tables("Sisma").Rows(0)("HdSn")
            NihulReshet = ds.Tables("Sisma").Rows(0)("Reshet")
            NihulNechesMax = ds.Tables("Sisma").Rows(0)("NechesMax")

            ' Days from today to the licence end, which turns negative once it has expired; an end
            ' date 30 days ahead gives 30.
            YamimLeft = DateDiff("d", Today.Date, NihulRegEndDate)

            ' Order matters: SochenDetails must fill the contact variables before DemoAction
            ' builds its message text from them.
            SochenDetails()
            CheckPritza()
            DemoAction()
        End If
    End Sub

    ''' <summary>
    ''' Loads the contact fields shown in the expiry messages. It reads only row 0, so tblSochen
    ''' must hold at least one row or the Rows(0) lookups throw.
    ''' </summary>
    Private Sub SochenDetails()
        con.Open()

        dsSO.Clear()
        sqlSO = "SELECT FullName,Pel,Email,WebSite FROM tblSochen"
        daSO = New OleDbDataAdapter(sqlSO, con)
        daSO.Fill(dsSO, "Sochen")
        MaxRowsSO = dsSO.Tables("Sochen").Rows.Count

        Variables.SochenFullName = dsSO.Tables("Sochen").Rows(0)("FullName")
        Variables.SochenPel = dsSO.Tables("Sochen").Rows(0)("Pel")
        Variables.SochenEmail = dsSO.Tables("Sochen").Rows(0)("Email")
        Variables.SochenWebSite = dsSO.Tables("Sochen").Rows(0)("WebSite")

        con.Close()
    End Sub

    ''' <summary>
    ''' Sets the restricted Matzav state only for an expired Demo or Rent licence; an Ownr licence
    ''' never changes it here. Both message texts are built every time, whatever the licence type.
    ''' </summary>
    Private Sub DemoAction()
        ' The test is strict, so the licence still works on its end date and is treated as expired
        ' from the next day on.
        If NihulModoulType = "Demo" And NihulRegEndDate < Today.Date Then
            Matzav = EnumMatzav.MuskamLoEfshar
        End If

        If NihulModoulType = "Rent" And NihulRegEndDate < Today.Date Then
            Matzav = EnumMatzav.LoNimtzaBeholark
        End If

        SyumDemo = ""
        SyumDemo += "שלום" & vbNewLine
        SyumDemo += vbNewLine
        SyumDemo += "תקופת הנסיון בתוכנה הסתיימה" & vbNewLine
        SyumDemo += "התוכנה עדיין פועלת וניתן לצפות בנתונים הקיימים" & vbNewLine
        SyumDemo += "אך לא ניתן לבצע פעולות הוספה, עדכון או מחיקה" & vbNewLine
        SyumDemo += "להמשך עבודה עם התוכנה, יש ליצור קשר" & vbNewLine
        SyumDemo += "לביצוע תשלום בהקדם האפשרי" & vbNewLine
        SyumDemo += vbNewLine

        ' Contact lines come from tblSochen unless FullName equals the built-in default name; in
        ' that case the fixed built-in contact lines are used instead.
        If SochenFullName <> "ישראל ישראלי" Then
            SyumDemo += SochenPel & vbNewLine
            SyumDemo += SochenFullName & vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += "או באי-מייל" & vbNewLine
            SyumDemo += SochenEmail & vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += "בהצלחה" & vbNewLine
            SyumDemo += "נ.ו.ב. - ניהול ועד בית" & vbNewLine
            SyumDemo += SochenWebSite
        Else
            SyumDemo += "050-0000000 / 052-0000000" & vbNewLine
            SyumDemo += "ישראל ישראלי" & vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += "או באי-מייל" & vbNewLine
            SyumDemo += "support@vendor.example" & vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += vbNewLine
            SyumDemo += "בהצלחה" & vbNewLine
            SyumDemo += "נ.ו.ב. - ניהול ועד בית" & vbNewLine
            SyumDemo += "http://vendor.example/"
        End If

        ' Unlike the Demo text, the rent text always uses the fixed contact lines and never the
        ' tblSochen values.
        SyumRent = ""
        SyumRent += "שלום" & vbNewLine
        SyumRent += vbNewLine
        SyumRent += "תקופת השכירות לשימוש בתוכנה הסתיימה" & vbNewLine
        SyumRent += "התוכנה עדיין פועלת וניתן לצפות בנתונים הקיימים" & vbNewLine
        SyumRent += "אך לא ניתן לבצע פעולות הוספה, עדכון או מחיקה" & vbNewLine
        SyumRent += "להמשך עבודה עם התוכנה, יש ליצור קשר" & vbNewLine
        SyumRent += "לביצוע תשלום ולחידוש המנוי מיידיית" & vbNewLine
        SyumRent += vbNewLine
        SyumRent += vbNewLine
        SyumRent += "050-0000000 / 052-0000000" & vbNewLine
        SyumRent += "ישראל ישראלי" & vbNewLine
        SyumRent += vbNewLine
        SyumRent += "או באי-מייל" & vbNewLine
        SyumRent += "support@vendor.example" & vbNewLine
        SyumRent += vbNewLine
        SyumRent += vbNewLine
        SyumRent += "בהצלחה" & vbNewLine
        SyumRent += "נ.ו.ב. - ניהול ועד בית" & vbNewLine
        SyumRent += "http://vendor.example/"
    End Sub

    ''' <summary>
    ''' Runs the integrity checks in order: known licence type, licence length, system clock, then
    ''' the disk serial for licences with a non-network setting. Each failed check shows a critical
    ''' right-to-left message box and closes the form.
    ''' </summary>
    Private Sub CheckPritza()
        Dim Message As String = ""

        Message += "שלום" & vbNewLine
        Message += vbNewLine
        Message += "מסיבה לא ברורה, נראה שמסד הנתונים נפרץ" & vbNewLine
        Message += "עקב כך, התוכנה תיסגר כעת" & vbNewLine
        Message += "ולא ניתן להמשיך לעבוד איתה" & vbNewLine
        Message += vbNewLine
        Message += "נא צור קשר בדחיפות" & vbNewLine
        Message += "כדי לפתור בעיה זו" & vbNewLine
        Message += vbNewLine
        Message += "050-0000000 / 052-0000000" & vbNewLine
        Message += "ישראל ישראלי" & vbNewLine
        Message += vbNewLine
        Message += "לשליחת אי-מייל" & vbNewLine
        Message += "support@vendor.example" & vbNewLine
        Message += vbNewLine
        Message += "בהצלחה"

        ' Any value other than the three known licence types counts as tampering with the
        ' database.
        If NihulModoulType <> "Demo" And NihulModoulType <> "Rent" And NihulModoulType <> "Ownr" Then
            MsgBox(Message, vbCritical + vbMsgBoxRight, "נסיון פריצת מסד נתונים")
            Me.Close()
        End If

        Dim From As Date = NihulRegStartDate
        Dim To1 As Date = NihulRegEndDate
        Dim k As Long
        ' Licence length in days. A Demo licence whose start and end are 40 days apart gives k =
        ' 40 > 35 and is rejected; the 30-day licence TzorUserFirstTime creates passes.
        k = DateDiff("d", From, To1)

        If (NihulModoulType = "Demo" And k > 35) Or (NihulModoulType = "Rent" And k > 380) Then
            MsgBox(Message, vbCritical + vbMsgBoxRight, "נסיון פריצת מסד נתונים")
            Me.Close()
        End If

        con.Open()
        ds.Clear()
        sql = "SELECT EnterDate FROM tblEntries"
        da = New OleDbDataAdapter(sql, con)
        da.Fill(ds, "ReduceDate")
        MaxRows = ds.Tables("ReduceDate").Rows.Count
        ' The row Fill returned last is taken as the reference date. tblEntries must hold at least
        ' one row, or incDec is -1 and the lookup throws.
        incDec = MaxRows - 1

        Dim DateCheck As Date = ds.Tables("ReduceDate").Rows(incDec)("EnterDate")

        ' A system date earlier than the stored entry date is treated as a clock that was set
        ' back.
        If Today.Date < DateCheck Then
            Message = ""
            Message += "שלום" & vbNewLine
            Message += vbNewLine
            Message += "התאריך במערכת ההפעלה שלך שגוי" & vbNewLine
            Message += "נא בצע בדיקה ותקן את התאריך להיום: " & Today.Date & vbNewLine
            Message += vbNewLine
            Message += "התוכנה תיסגר עד לטיפול בעיה זו" & vbNewLine
            Message += vbNewLine
            Message += "050-0000000 / 052-0000000" & vbNewLine
            Message += "ישראל ישראלי" & vbNewLine
            Message += vbNewLine
            Message += "לשליחת אי-מייל" & vbNewLine
            Message += "support@vendor.example" & vbNewLine
            Message += vbNewLine
            Message += "בהצלחה"
            MsgBox(Message, vbCritical + vbMsgBoxRight, "שגיאת תאריך מערכת")
            Me.Close()
        End If

        ' The disk check runs only when Reshet holds the same value TzorUserFirstTime writes for a
        ' new licence.
        If NihulReshet = "לא" Then
            ds.Clear()
            sql = "SELECT * FROM tblUser"
            da = New OleDbDataAdapter(sql, con)
            da.Fill(ds, "HardDiscCheck")

            ' The serial stored in the licence row is compared with the current C: volume serial,
            ' so the licence is tied to that machine's system drive.
            If NihulHdSn <> GetHDSerialNo("C") Then
                Message = ""
                Message += "שלום" & vbNewLine
                Message += vbNewLine
                Message += "תאריך: " & Today.Date & vbNewLine
                Message += vbNewLine
                Message += "התוכנה אינה פועלת על המחשב המקורי" & vbNewLine
                Message += "יש לבצע רכישת רשיון נוסף כדי לאפשר פעולה זו" & vbNewLine
                Message += vbNewLine
                Message += "התוכנה תיסגר עד לטיפול בעיה זו" & vbNewLine
                Message += vbNewLine
                Message += "050-0000000 / 052-0000000" & vbNewLine
                Message += "ישראל ישראלי" & vbNewLine
                Message += vbNewLine
                Message += "לשליחת אי-מייל" & vbNewLine
                Message += "support@vendor.example" & vbNewLine
                Message += vbNewLine
                Message += "בהצלחה"
                MsgBox(Message, vbCritical + vbMsgBoxRight, "רשיון תוכנה שגוי")

                ' After the warning, a remote flag decides whether a changed disk is accepted.
                BdokHafaalaShelHardDiskChadash()

                ' The connection is closed before the modal frmNov dialog because Exit Sub skips
                ' the final Close.
                If HardDiskChadash Then
                    con.Close()
                    frmNov.ShowDialog()
                    Exit Sub
                Else
                    Me.Close()
                End If
            End If
        End If
        con.Close()
    End Sub

    ''' <summary>
    ''' Downloads a text file and sets HardDiskChadash to True only when its first line exactly
    ''' matches the confirmation text; any other first line sets it to False. A network failure
    ''' throws from OpenRead.
    ''' </summary>
    Private Sub BdokHafaalaShelHardDiskChadash()
        Dim InetFile As String
        Dim Url As String = "http://vendor.example/wp-content/uploads/Hafaala.txt"
        Dim wClient As New System.Net.WebClient
        Dim sReader As New System.IO.StreamReader(wClient.OpenRead(Url))

        InetFile = sReader.ReadLine
        sReader.Close() ' Mono keeps the connection until the response is closed: a third read would wait for it

        If InetFile = "Confirm New Hard Drive" Then
            HardDiskChadash = True
        Else
            HardDiskChadash = False
        End If
    End Sub

    ''' <summary>
    ''' Inserts the first-run licence row: Demo, 30 days from today, default password, current C:
    ''' serial, a non-network setting, and NechesMax 2. It then mirrors the same values into the
    ''' shared Nihul* variables. Load has already closed con, so Fill and Update open and close it
    ''' themselves.
    ''' </summary>
    Private Sub TzorUserFirstTime()
        dsSV.Clear()
        sqlSV = "SELECT UserId,RegNum,ModoulType,RegStartDate,RegEndDate,PasValid,HdSn,Reshet,NechesMax FROM tblUser"
        daSV = New OleDbDataAdapter(sqlSV, con)
        daSV.Fill(dsSV, "UserChadash")

        ' The command builder generates the INSERT that daSV.Update needs for the added row;
        ' without it Update fails on Added rows.
        Dim command As New OleDbCommandBuilder(daSV)
        Dim rowData As DataRow = dsSV.Tables("UserChadash").NewRow()
        rowData("RegNum") = "2.02"
        rowData("ModoulType") = "Demo"
        rowData("RegStartDate") = Format(Today.Date, "dd/MM/yyyy")
        ' Today plus 30 days, so YamimLeft later works out to 30.
        rowData("RegEndDate") = DateAdd(DateInterval.Day, 30, Today.Date)
        rowData("PasValid") = "1234"

        HDDriveNew = GetHDSerialNo("C")
        rowData("HdSn") = HDDriveNew

        rowData("Reshet") = "לא"
        rowData("NechesMax") = 2
        dsSV.Tables("UserChadash").Rows.Add(rowData)
        daSV.Update(dsSV, "UserChadash")

        NihulModoulType = "Demo"
        NihulRegStartDate = Format(Today.Date, "dd/MM/yyyy")
        NihulRegEndDate = DateAdd(DateInterval.Day, 30, Today.Date)
        NihulPasValid = "1234"
        NihulHdSn = HDDriveNew
        NihulReshet = "לא"
        NihulNechesMax = 2
        YamimLeft = DateDiff("d", Today.Date, NihulRegEndDate)
    End Sub

    ''' <summary>
    ''' Reads the volume serial of a logical drive through WMI. An empty or Nothing argument falls
    ''' back to C; for example, "C" builds the object path Win32_LogicalDisk.DeviceID="C:".
    ''' </summary>
    Public Function GetHDSerialNo(ByVal strDrive As String) As String
        If strDrive = "" OrElse strDrive Is Nothing Then
            strDrive = "C"
        End If
        Dim objHDD As New ManagementObject("Win32_LogicalDisk.DeviceID=""" & strDrive & ":""")
        ' Get loads the instance's properties; a missing drive letter makes this call throw.
        objHDD.Get()
        Return objHDD("VolumeSerialNumber").ToString()
    End Function

    ''' <summary>
    ''' The manager password from the application settings is checked first; it sets AmiNihul and
    ''' opens the main form without querying the database. Otherwise any tblUser row whose PasValid
    ''' equals the typed text grants access.
    ''' </summary>
    Private Sub btnSaveNewSisma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveNewSisma.Click
        If txtNewSisma.Text = My.Settings.SismatMenahel Then
            AmiNihul = "2268"
            lblSismaKoteret.Text = "... טוען נתונים ..."
            picLoading.Visible = True
            Application.DoEvents()
            frmMain.Show()
            Me.Close()
            Exit Sub
        Else
            AmiNihul = "0"
        End If

        con.Open()
        ds.Clear()
        ' The typed text is passed as an OleDb positional parameter rather than joined into the
        ' SQL string.
        sql = "SELECT * FROM tblUser WHERE PasValid = ?"
        da = New OleDbDataAdapter(sql, con)
        da.SelectCommand.Parameters.AddWithValue("PasValid", txtNewSisma.Text)
        da.Fill(ds, "Sisma")
        MaxRows = ds.Tables("Sisma").Rows.Count

        If MaxRows < 1 Then
            MsgBox("סיסמא שגויה. נסה שוב", vbCritical, "שגיאה")
            txtNewSisma.Text = ""
            txtNewSisma.Focus()
            con.Close()
        Else
            lblSismaKoteret.Text = "... טוען נתונים ..."
            picLoading.Visible = True
            ' DoEvents lets the loading label and picture paint before frmMain starts loading.
            Application.DoEvents()
            frmMain.Show()
            con.Close()
            Me.Close()
        End If
    End Sub

    Private Sub txtNewSisma_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNewSisma.KeyPress
        ' Chr(13) is the Enter key, so pressing Enter in the box runs the same path as clicking
        ' the save button.
        If e.KeyChar = Chr(13) Then
            btnSaveNewSisma_Click(sender, e)
        End If
    End Sub

    Private Sub txtNewSisma_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewSisma.TextChanged
    End Sub
End Class
