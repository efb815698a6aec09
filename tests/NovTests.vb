Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite
Imports VaadBait.My

''' <summary>
''' frmNov's licence and upgrade jobs, remote support and the web links. The vendor's licence
''' server is the stand-in stubs/rishayon.sh, which confirms nothing. No test makes an activation
''' code; where a check must refuse, the stored licence is spoiled, never made valid.
''' </summary>
Public Class NovTests

    Private Const EinIshur As String = "No confirmation"

    ''' <summary>
    ''' The main window after a later start's login. The messages of the start (the report logo
    ''' question on every start) are left out of Hodaot.
    ''' </summary>
    Private Shared Function PtachRashi() As frmMain
        Dim Rashi = PtachTochna()
        Assert.True(Rashi.Visible)
        Hodaot.Clear()
        Return Rashi
    End Function

    ''' <summary>Misc panel → btnNov: frmNov opens and the user's steps run on it.</summary>
    Private Shared Sub PtachNov(rashi As frmMain, peula As Action(Of frmNov))
        rashi.btnShonot.PerformClick()
        KsheYiftach(Of frmNov)(peula)
        rashi.btnNov.PerformClick()
    End Sub

    ''' <summary>A key pressed in a box.</summary>
    Private Shared Sub Hakesh(tibat As Control, mekash As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tibat, {New KeyEventArgs(mekash)})
    End Sub

    Private Shared Function Rishayon() As DataRow
        Return Shailta("SELECT * FROM tblUser").Rows(0)
    End Function

    ' 1. A phone code that is not today's is refused and nothing is stored.
    <Fact>
    Public Sub HafaalaBeKodShaguiNidchetVeLoNishmar()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Dim Lifnei = Rishayon().ItemArray
                  Dim Kaftor12 As Boolean, Kaftor13 As Boolean, KodAchrei As String = Nothing
                  PtachNov(Rashi, Sub(f)
                                      f.btnHafaala.PerformClick()
                                      f.rdb999.Checked = True
                                      f.txtHafaala.Text = "000000000000"
                                      Kaftor12 = f.btnIshurHafaalaNew.Visible
                                      ' Day "00": no day's code.
                                      f.txtHafaala.Text = "0000000000000"
                                      Kaftor13 = f.btnIshurHafaalaNew.Visible
                                      f.btnIshurHafaalaNew.PerformClick()
                                      KodAchrei = f.txtHafaala.Text
                                      f.Close()
                                  End Sub)
                  Assert.False(Kaftor12)
                  Assert.True(Kaftor13)
                  Assert.Equal({"קוד ההפעלה שגוי"}, Hodaot)
                  Assert.Equal("", KodAchrei)
                  Assert.Equal(Lifnei, Rishayon().ItemArray)
              End Sub)
    End Sub

    ' 2. The network licence is turned on, then off again.
    <Fact>
    Public Sub RishayonReshetMufalVeMusar()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Dim MesumanBaPticha As New List(Of Boolean)
                  For Each Reshet In {True, False}
                      PtachNov(Rashi, Sub(f)
                                          f.btnReshset.PerformClick()
                                          MesumanBaPticha.Add(f.chkReshset.Checked)
                                          f.chkReshset.Checked = Reshet
                                          f.btnReshetUpdate.PerformClick()
                                      End Sub)
                      Assert.Equal(If(Reshet, "כן", "לא"), Rishayon()("Reshet"))
                      Assert.False(MyProject.Forms.frmNov.Visible)
                  Next
                  Assert.Equal({False, True}, MesumanBaPticha)
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    ' 3. The licence was stored on another disk: both serials show, the vendor confirms neither,
    ' so the button that moves the licence stays off.
    <Fact>
    Public Sub HaavaratRishayonLeDiskChadashLoMeusheret()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Dim Sidri As String = Rishayon()("HdSn")
                  Pkuda("UPDATE tblUser SET HdSn = 'DISKYASHAN'")
                  Dim Yashan As String = Nothing, Chadash As String = Nothing, Ami As String = Nothing, Pail As Boolean = True
                  PtachNov(Rashi, Sub(f)
                                      f.btnHdSnNew.PerformClick()
                                      Yashan = f.lblHdSnOld.Text
                                      Chadash = f.lblHdSnNew.Text
                                      Ami = f.lblHdSnAmi.Text
                                      Pail = f.btnHdSnHafel.Enabled
                                      f.btnBitul.PerformClick()
                                  End Sub)
                  Assert.Equal("DISKYASHAN", Yashan)
                  Assert.Equal(Sidri, Chadash)
                  Assert.Equal(EinIshur, Ami)
                  Assert.False(Pail)
                  Assert.Equal({"לא בוצעה אף פעולה"}, Hodaot)
                  Assert.Equal("DISKYASHAN", Rishayon()("HdSn"))
              End Sub)
    End Sub

    ' 4. A larger property count than paid for: the vendor does not confirm it.
    <Fact>
    Public Sub HosafatNechasimLoMeusheretAlYedeiHaSapak()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Dim Nochechi As String = Nothing, Ami As String = Nothing, Bakasha As String = Nothing, Pail As Boolean = True
                  PtachNov(Rashi, Sub(f)
                                      f.btnHosafatNechesNumbers.PerformClick()
                                      Nochechi = f.lblKamutNechasimNow.Text
                                      f.txtKamutNechasimReqest.Text = "5"
                                      Hakesh(f.txtKamutNechasimReqest, Keys.Enter)
                                      Ami = f.lblKamutNechasimAmi.Text
                                      Bakasha = f.txtKamutNechasimReqest.Text
                                      Pail = f.btnKamutNechasimHafel.Enabled
                                      f.Close()
                                  End Sub)
                  Assert.Equal("2", Nochechi)
                  Assert.Equal(EinIshur, Ami)
                  Assert.Equal({"כמות הנכסים שציינת אינה מתאימה לכמות הנכסים עבורם שילמת. נא בדוק שוב ובצע תיקון"}, Hodaot)
                  Assert.Equal("3", Bakasha)
                  Assert.False(Pail)
                  Assert.Equal(2L, Rishayon()("NechesMax"))
              End Sub)
    End Sub

    ' 5. The update download, the forum and a form's guide video reach the desktop's browser
    ' through xdg-open, which runs $BROWSER: here a script that writes down each address.
    <Fact>
    Public Sub KishurimMagiimLaDafdefan()
        Dim Tikiat As String = Path.Combine(Path.GetTempPath(), "nov-dafdefan-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Tikiat)
        Dim Reshuma As String = Path.Combine(Tikiat, "ktovot.txt")
        File.WriteAllText(Path.Combine(Tikiat, "dafdefan.sh"), "echo ""$1"" >> '" & Reshuma & "'" & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "/bin/sh " & Path.Combine(Tikiat, "dafdefan.sh") & " %s")
        Try
            Harez(Sub()
                      Dim Rashi = PtachRashi()
                      ' No update server answers here: no new version is announced. Once one is
                      ' found, frmNov's update button opens the download.
                      Assert.Null(IdkunNewAvailable)
                      IdkunNewAvailable = "קיימת גרסה חדשה לתוכנה"
                      PtachNov(Rashi, Sub(f)
                                          Assert.True(f.btnSoftwareUpdate.Enabled)
                                          f.btnSoftwareUpdate.PerformClick()
                                          f.Close()
                                      End Sub)
                      Rashi.btnForum.PerformClick()
                      KsheYiftach(Of frmGibuy)(Sub(f)
                                                   f.btnVideo.PerformClick()
                                                   f.Close()
                                               End Sub)
                      Rashi.btnGibuy.PerformClick()
                      Assert.Empty(Hodaot)
                  End Sub)
            Dim Ktovot As String() = {}
            Dim Sof As Date = Now.AddSeconds(30)
            Do While Ktovot.Length < 3 AndAlso Now < Sof
                Thread.Sleep(100)
                If File.Exists(Reshuma) Then Ktovot = File.ReadAllLines(Reshuma)
            Loop
            Assert.Equal({"http://guides.example/webfiles/novprogrun/videosguide/misc/gibuynetunim.htm",
                          "https://vaadbait.example/webfiles/novprogrun/misc/vaad-fb-comments.htm",
                          "https://vendor.example/webfiles/exedownload/VaadBait.exe"}, Ktovot.OrderBy(Function(k) k, StringComparer.Ordinal))
        Finally
            Environment.SetEnvironmentVariable("BROWSER", Nothing)
            Directory.Delete(Tikiat, True)
        End Try
    End Sub

    ''' <summary>
    ''' The old program's VaadDb.mdb in the program's folder: a property with its bank balance,
    ''' two tenants, a meeting, a committee member, receipt types and receipts, annual dues
    ''' (apartment 1 paid in full, apartment 2 not) and an expense. Its licence is a Demo that ends
    ''' sooner than the one stored.
    ''' </summary>
    Private Shared Sub TzorVaadDbYashan()
        Dim Kovetz As String = Path.Combine(Tikia, "VaadDb.mdb")
        File.Delete(Kovetz)
        Dim t As Func(Of Integer, String) = Function(yamim) Today.AddDays(yamim).ToString("yyyy-MM-dd HH:mm:ss")
        Using con As New SqliteConnection("Data Source=" & Kovetz)
            con.Open()
            Using cmd As New SqliteCommand(
                "CREATE TABLE tblUser (RegNum DOUBLE, ModoulType TEXT, RegStartDate DATETIME, RegEndDate DATETIME, PasValid TEXT);" &
                "INSERT INTO tblUser VALUES (1.5, 'Demo', '" & t(-10) & "', '" & t(20) & "', '4321');" &
                "CREATE TABLE tblAmuta (Address TEXT, City TEXT, Zip TEXT, ItratPticha DOUBLE, PtichaDate DATETIME);" &
                "INSERT INTO tblAmuta VALUES ('ביאליק 5', 'רמת גן', '52000', 1500.5, '2012-01-01 00:00:00');" &
                "CREATE TABLE tblCust (CustId INTEGER PRIMARY KEY, DiraNum INT, Dayar1 TEXT, Dayar2 TEXT, Lname TEXT, Status TEXT, Paeil TEXT, Tel1 TEXT, Tel2 TEXT, Fax TEXT, Email TEXT, Remark TEXT);" &
                "INSERT INTO tblCust VALUES (7, 1, 'משה', 'רחל', 'כהן', 'בעל בית', 'כן', '03-1111111', '050-1111111', '03-1111112', 'cohen@example.com', 'ותיק');" &
                "INSERT INTO tblCust VALUES (9, 2, 'דן', 'נועה', 'לוי', 'שוכר', 'לא', '03-2222222', '050-2222222', '', '', '');" &
                "CREATE TABLE tblAsefa (AsefaId INTEGER PRIMARY KEY, Adate DATETIME, Subject TEXT, [Desc] TEXT, Bead INT, Neged INT, Huskam TEXT);" &
                "INSERT INTO tblAsefa VALUES (1, '2012-02-10 00:00:00', 'צביעת חדר מדרגות', 'הוחלט לצבוע', 5, 1, 'כן');" &
                "CREATE TABLE tblShadarim (Shname TEXT);" &
                "INSERT INTO tblShadarim VALUES ('אבי');" &
                "CREATE TABLE tblSugTruma (SugTruma TEXT);" &
                "INSERT INTO tblSugTruma VALUES ('ועד בית'); INSERT INTO tblSugTruma VALUES ('תיקונים');" &
                "CREATE TABLE tblTruma (TrumaId INTEGER PRIMARY KEY, CustId INT, Tdate DATETIME, SugTruma TEXT, OfenTashlum TEXT, Perut TEXT, CheckNum TEXT, BankNum TEXT, SnifNum TEXT, CheshbonNum TEXT, PeraonDate DATETIME, CartisOwner TEXT, CartisNum TEXT, ZehutCartisOwner TEXT, AshrayOfenTashlum TEXT, TashlumimNum INT, PagTokef TEXT, Shname TEXT, KabalaNum INT, Schum DOUBLE);" &
                "INSERT INTO tblTruma VALUES (1, 7, '2012-01-05 00:00:00', 'ועד בית', 'מזומן', 'ינואר', '0', '0', '0', '0', '2012-01-05 00:00:00', '', '', '', '', 0, '', 'אבי', 101, 100);" &
                "INSERT INTO tblTruma VALUES (2, 7, '2012-02-05 00:00:00', 'ועד בית', 'המחאה', 'פברואר', '123', '12', '600', '4455', '2012-03-01 00:00:00', '', '', '', '', 0, '', 'אבי', 102, 200);" &
                "INSERT INTO tblTruma VALUES (3, 9, '2012-01-07 00:00:00', 'תיקונים', 'מזומן', 'דוד שמש', '0', '0', '0', '0', '2012-01-07 00:00:00', '', '', '', '', 0, '', 'אבי', 103, 50);" &
                "CREATE TABLE tblTaktzivShnaty (DiraNum INT, Shana INT, Taktziv DOUBLE);" &
                "INSERT INTO tblTaktzivShnaty VALUES (1, 2012, 300); INSERT INTO tblTaktzivShnaty VALUES (2, 2012, 600);" &
                "CREATE TABLE tblHotzaa (Hdate DATETIME, SugHotzaa TEXT, [Desc] TEXT, OfenTashlum TEXT, CheckNum TEXT, BankNum TEXT, SnifNum TEXT, CheshbonNum TEXT, PeraonDate DATETIME, Sapak TEXT, Kabala TEXT, Schum DOUBLE);" &
                "INSERT INTO tblHotzaa VALUES ('2012-01-20 00:00:00', 'ניקיון', 'ניקיון ינואר', 'מזומן', '0', '0', '0', '0', '2012-01-20 00:00:00', 'שמש בע""מ', '555', 250);" &
                "INSERT INTO tblHotzaa VALUES ('2012-02-20 00:00:00', 'ניקיון', 'ניקיון פברואר', 'מזומן', '0', '0', '0', '0', '2012-02-20 00:00:00', 'שמש בע""מ', '556', 250);", con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The database as a first run left it when the program was ended at its add-property window
    ''' (which has no way out): the licence and the first entry stored, only the placeholder
    ''' property. It is copied when that window opens, then put back after the first run.
    ''' </summary>
    Private Shared Sub KnisaRishonaShenifseka()
        Dim Atzira As String = Path.Combine(Tikia, "NovDbNifsak.mdb")
        NovDbChadash()
        KsheYiftach(Of frmNeches)(Sub(f)
                                      SqliteConnection.ClearAllPools()
                                      File.Copy(NovDb, Atzira, True)
                                      f.txtAddress.Text = "הרצל 10"
                                      f.txtCity.Text = "חיפה"
                                      f.btnSave.PerformClick()
                                  End Sub)
        MyProject.Forms.frmSismatKnisa.Show()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        SqliteConnection.ClearAllPools()
        File.Copy(Atzira, NovDb, True)
        File.Delete(Atzira)
        Hodaot.Clear()
    End Sub

    ' 6. The administrator upgrades from the old program's database.
    <Fact>
    Public Sub ShidrugMeHaMasadHaYashan()
        Try
            Harez(Sub()
                      KnisaRishonaShenifseka()
                      TzorVaadDbYashan()
                      Knisa("2268")
                      Dim Rashi = MyProject.Forms.frmMain
                      Hodaot.Clear()
                      Assert.Equal("רחוב הנכס 0", Rashi.lblAddress.Text)
                      Dim Shurot As String() = {}
                      PtachNov(Rashi, Sub(f)
                                          f.btnShidrug.PerformClick()
                                          Shurot = f.lstShidrug.Items.Cast(Of Object).Select(Function(x) CStr(x)).ToArray()
                                      End Sub)
                      Assert.Empty(Hodaot)
                      Assert.Contains("כהן", Shurot)

                      Dim User = Rishayon()
                      Assert.Equal({1.5, "Demo", Today.AddDays(-10), Today.AddDays(20), "4321"},
                                   {User("RegNum"), User("ModoulType"), User("RegStartDate"), User("RegEndDate"), User("PasValid")})

                      Dim Nechasim = Shailta("SELECT NechesId, Address, City, Zip FROM tblNeches")
                      Assert.Equal(1, Nechasim.Rows.Count)
                      Assert.Equal({"ביאליק 5", "רמת גן", "52000"}, Nechasim.Rows(0).ItemArray.Skip(1))
                      Dim Id As Long = Nechasim.Rows(0)("NechesId")
                      Assert.Equal(Id, NechesIdChoose)
                      Assert.Equal("ביאליק 5", Rashi.lblAddress.Text)
                      Assert.Equal("רמת גן", Rashi.lblCity.Text)

                      Assert.Equal({1500.5, New Date(2012, 1, 1), "0"}, Shailta("SELECT ItratPticha, PtichaDate, BankNum FROM tblVcheshbon WHERE NechesId = ?", Id).Rows(0).ItemArray)
                      Dim Dayarim = Shailta("SELECT DayarId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark FROM tblDayarim WHERE NechesId = ? ORDER BY DiraNum", Id)
                      Assert.Equal(2, Dayarim.Rows.Count)
                      Assert.Equal({1, "משה", "רחל", "כהן", "בעל בית", "כן", "03-1111111", "050-1111111", "03-1111112", "cohen@example.com", "ותיק"}, Dayarim.Rows(0).ItemArray.Skip(1))
                      Assert.Equal({New Date(2012, 2, 10), "צביעת חדר מדרגות", "הוחלט לצבוע", 0, 5, 1, 0, "כן", "הנהלה"},
                                   Shailta("SELECT ADate, Subject, Message, SachMishtatfim, Bead, Neged, Nidcha, Huskam, YoshevRoshVaad FROM tblAsefa WHERE NechesId = ?", Id).Rows(0).ItemArray)
                      Assert.Equal({"אבי"}, Shailta("SELECT VMemberName FROM tblVaadMembers WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
                      Assert.Equal({"ועד בית", "תיקונים"}, Shailta("SELECT SugTakbul FROM tblSugTakbul WHERE NechesId = ? ORDER BY SugTakbulId", Id).Rows.Cast(Of DataRow).Select(Function(r) r(0)))

                      Dim Takbulim = Shailta("SELECT DayarId, Tdate, SugTakbul, OfenTashlum, Perut, CheckNum, BankNum, SnifNum, CheshbonNum, Pdate, VaadMember, KabalaNum, Schum FROM tblTakbulim WHERE NechesId = ? ORDER BY KabalaNum", Id)
                      Assert.Equal(3, Takbulim.Rows.Count)
                      Assert.Equal({CInt(Dayarim.Rows(0)("DayarId")), New Date(2012, 2, 5), "ועד בית", "המחאה", "פברואר", "123", "12", "600", "4455", New Date(2012, 3, 1), "אבי", 102, 200.0}, Takbulim.Rows(1).ItemArray)
                      Assert.Equal(CLng(Dayarim.Rows(1)("DayarId")), CLng(Takbulim.Rows(2)("DayarId")))

                      Dim Gviya = Shailta("SELECT DiraNum, Shana, SchumShnati, Jan01 + Feb02 + Mar03 + Apr04 + May05 + Jun06 + Jul07 + Aug08 + Sep09 + Oct10 + Nov11 + Dec12 FROM tblGviya WHERE NechesId = ? ORDER BY DiraNum", Id)
                      Assert.Equal({1, 2012, 300.0, 12L}, Gviya.Rows(0).ItemArray)
                      Assert.Equal({2, 2012, 600.0, 0L}, Gviya.Rows(1).ItemArray)

                      Assert.Equal({"ניקיון"}, Shailta("SELECT SugHotzaa FROM tblSugHotzaa WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Select(Function(r) r(0)))
                      Dim Hotzaot = Shailta("SELECT Hdate, SugHotzaa, Perut, OfenTashlum, CheckNum, BankNum, SnifNum, CheshbonNum, Pdate, Sapak, Kabala, Schum FROM tblHotzaot WHERE NechesId = ? ORDER BY Hdate", Id)
                      Assert.Equal(2, Hotzaot.Rows.Count)
                      Assert.Equal({New Date(2012, 1, 20), "ניקיון", "ניקיון ינואר", "מזומן", "0", "0", "0", "0", New Date(2012, 1, 20), "שמש בע""מ", "555", 250.0}, Hotzaot.Rows(0).ItemArray)
                  End Sub)
        Finally
            SqliteConnection.ClearAllPools()
            File.Delete(Path.Combine(Tikia, "VaadDb.mdb"))
        End Try
    End Sub

    ' 7. Remote support starts showmypc.exe beside the program: no question to download it.
    <Fact>
    Public Sub SiyuaMerachokMafilEtHaTochnaShelaYad()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnRemote.PerformClick()
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    ' 8. The stored serial is not this disk's and the licence is not a network one: the login
    ' refuses, the vendor does not confirm a new disk, and the program closes.
    <Fact>
    Public Sub KnisaBeMachshevAcherNidchet()
        Harez(Sub()
                  HachanDb()
                  Pkuda("UPDATE tblUser SET HdSn = 'DISKACHER'")
                  Assert.True(Knisa("1234").IsDisposed)
                  Assert.Single(Hodaot)
                  Assert.Contains("התוכנה אינה פועלת על המחשב המקורי", Hodaot(0))
                  Assert.Empty(Application.OpenForms.Cast(Of Form).Where(Function(f) f.Visible))
                  Assert.Equal({"DISKACHER", "לא"}, {Rishayon()("HdSn"), Rishayon()("Reshet")})
              End Sub)
    End Sub

    ' Refusals: the licence is on this very disk.
    <Fact>
    Public Sub HaavaratRishayonLeAotoDiskNidchet()
        Harez(Sub()
                  Dim Rashi = PtachRashi()
                  Dim Lifnei = Rishayon().ItemArray
                  PtachNov(Rashi, Sub(f) f.btnHdSnNew.PerformClick())
                  Assert.Equal({"פעולה זו לא ניתנת לביצוע"}, Hodaot)
                  Assert.False(MyProject.Forms.frmNov.Visible)
                  Assert.Equal(Lifnei, Rishayon().ItemArray)
              End Sub)
    End Sub

    ' Refusals: a property count equal to the current one.
    <Fact>
    Public Sub KamutNechasimShavaLaNochechitNidchet()
        Harez(Sub() Assert.Equal({"הכמות שציינת הינה הכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול"}, BakeshKamutNechasim("2")))
    End Sub

    ' Refusals: a property count below the current one.
    <Fact>
    Public Sub KamutNechasimKtanaMeHaNochechitNidchet()
        Harez(Sub() Assert.Equal({"הכמות שציינת קטנה מהכמות הנוכחית כרגע. נא ציין כמות גדולה יותר לניהול"}, BakeshKamutNechasim("1")))
    End Sub

    ''' <summary>Asks for a property count; returns the messages, after checking nothing changed.</summary>
    Private Shared Function BakeshKamutNechasim(kamut As String) As List(Of String)
        Dim Rashi = PtachRashi()
        Dim Bakasha As String = Nothing, Pail As Boolean = True
        PtachNov(Rashi, Sub(f)
                            f.btnHosafatNechesNumbers.PerformClick()
                            f.txtKamutNechasimReqest.Text = kamut
                            Hakesh(f.txtKamutNechasimReqest, Keys.Enter)
                            Bakasha = f.txtKamutNechasimReqest.Text
                            Pail = f.btnKamutNechasimHafel.Enabled
                            f.Close()
                        End Sub)
        Assert.Equal("3", Bakasha)
        Assert.False(Pail)
        Assert.Equal(2L, Rishayon()("NechesMax"))
        Return Hodaot
    End Function

End Class
