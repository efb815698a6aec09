''' <summary>
''' Tenants, meetings and letters (frmDayarim), each job run from the main window's tenants panel
''' as a user would. The first run leaves one tenant: flat 1, אלמוני and אלמונית פלוני.
''' </summary>
Public Class DayarimTests

    ''' <summary>A date as the program stores it.</summary>
    Private Shared Function TaarichShamur(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Adds a tenant to the active property and returns its DayarId.</summary>
    Private Shared Function HosefDayar(dira As Integer, lname As String, Optional dayar1 As String = "",
                                       Optional email As String = "None") As Long
        Pkuda("INSERT INTO tblDayarim (NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark) " &
             "VALUES (?, ?, ?, '', ?, 'שוכר', 'כן', '04-1111111', '', '', ?, '')", NechesIdChoose, dira, dayar1, lname, email)
        Return CLng(Shailta("SELECT DayarId FROM tblDayarim WHERE NechesId = ? AND DiraNum = ?", NechesIdChoose, dira).Rows(0)(0))
    End Function

    ''' <summary>Adds a meeting of the active property with its participants and returns its AsefaId.</summary>
    Private Shared Function HosefAsefa(taarich As Date, nose As String, tochen As String, ParamArray mishtatfim() As String) As Long
        Pkuda("INSERT INTO tblAsefa (NechesId, ADate, Subject, Message, SachMishtatfim, Bead, Neged, Nidcha, Huskam, YoshevRoshVaad) " &
             "VALUES (?, ?, ?, ?, ?, 1, 1, 0, 'לא', 'הנהלה')", NechesIdChoose, TaarichShamur(taarich), nose, tochen, mishtatfim.Length)
        Dim AsefaId = CLng(Shailta("SELECT max(AsefaId) FROM tblAsefa").Rows(0)(0))
        For Each shem In mishtatfim
            Pkuda("INSERT INTO tblAsefaMishtatfim (NechesId, AsefaId, MishtatefName) VALUES (?, ?, ?)", NechesIdChoose, AsefaId, shem)
        Next
        Return AsefaId
    End Function

    Private Shared Sub HosefMichtav(dayarId As Long, taarich As Date, tochen As String)
        Pkuda("INSERT INTO tblLetter (DayarId, NechesId, Ldate, ToLetter, TochenLetter) VALUES (?, ?, ?, 'דירה 3 - כהן', ?)",
             dayarId, NechesIdChoose, TaarichShamur(taarich), tochen)
    End Sub

    Private Shared Function Parametrim(rpv As Microsoft.Reporting.WinForms.ReportViewer) As List(Of String)
        Return rpv.lstParameters.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToList()
    End Function

    Private Shared Sub Bchar(dtg As DataGridView, shura As Integer)
        dtg.CurrentCell = dtg.Rows(shura).Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ' ---- the jobs ----

    <Fact>
    Public Sub RashimatDayarimMutzegetUmudpeset()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  HosefDayar(3, "כהן", "דני")
                  Dim Shurot As New List(Of String)
                  Dim Duach As DataTable = Nothing, Mutzag As Boolean
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          For Each r As DataGridViewRow In f.dtgDayarim.Rows
                              Shurot.Add(r.Cells("DiraNum").Value & " " & r.Cells("Lname").Value)
                          Next
                          KsheYiftach(Of frmReview)(Sub(r)
                                                        Mutzag = r.rpvDayarim.Visible
                                                        Duach = CType(r.rpvDayarim.LocalReport.DataSources(0).Value, DataTable)
                                                        r.Close()
                                                    End Sub)
                          f.btnPrint.PerformClick()
                          f.btnBitul.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarimList.PerformClick()
                  Assert.Equal({"1 פלוני", "3 כהן"}, Shurot)
                  Assert.True(Mutzag)
                  Assert.Equal({"1 אלמוני פלוני", "3 דני כהן"},
                               Duach.Rows.Cast(Of DataRow).Select(Function(r) r("DiraNum") & " " & r("Dayar1") & " " & r("Lname")))
                  Assert.Equal({"לא בוצעה אף פעולה"}, Hodaot)
              End Sub)
    End Sub

    <Fact>
    Public Sub DayarChadashNishmarBaDiraHaba()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Muatza As String = Nothing, Haba As String = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Muatza = f.txtDiraNum.Text
                          f.txtDayar1.Text = "משה"
                          f.txtLname.Text = "לוי"
                          f.txtTel.Text = "04-8888888"
                          f.txtEmail.Text = "moshe@example.com"
                          f.btnSave.PerformClick()
                          Haba = f.txtDiraNum.Text
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarNew.PerformClick()
                  Assert.Equal("2", Muatza)
                  Assert.Equal("3", Haba)
                  Assert.Equal({"הוספת הדייר החדש בוצעה בהצלחה"}, Hodaot)
                  Dim t = Shailta("SELECT DiraNum, Dayar1, Lname, Status, Paeil, Tel, Email FROM tblDayarim WHERE NechesId = ? AND DiraNum = 2", NechesIdChoose)
                  Assert.Equal(1, t.Rows.Count)
                  Assert.Equal({"2", "משה", "לוי", "בעל בית", "כן", "04-8888888", "moshe@example.com"},
                               t.Rows(0).ItemArray.Select(Function(x) CStr(x)))
              End Sub)
    End Sub

    <Fact>
    Public Sub PirteyDayarMitadknim()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני")
                  Dim Nimtza As String = Nothing, DiraNaula As Boolean
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarim, 1)
                          Nimtza = f.txtDiraNum.Text & " " & f.txtDayar1.Text & " " & f.txtLname.Text
                          DiraNaula = Not f.txtDiraNum.Enabled
                          f.txtLname.Text = "כהן-לוי"
                          f.txtPel.Text = "050-1234567"
                          f.btnUpdate.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarUpdate.PerformClick()
                  Assert.Equal("3 דני כהן", Nimtza)
                  Assert.True(DiraNaula)
                  Assert.Equal({"פרטי הדייר עודכנו בהצלחה"}, Hodaot)
                  Dim t = Shailta("SELECT DiraNum, Lname, Pel, Tel FROM tblDayarim WHERE DayarId = ?", DayarId)
                  Assert.Equal({"3", "כהן-לוי", "050-1234567", "04-1111111"}, t.Rows(0).ItemArray.Select(Function(x) CStr(x)))
                  Assert.Equal("פלוני", CStr(Shailta("SELECT Lname FROM tblDayarim WHERE DiraNum = 1").Rows(0)(0)))
              End Sub)
    End Sub

    <Fact>
    Public Sub DayarNimchakImGviyatDirato()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  HosefDayar(3, "כהן", "דני")
                  For Each dira In {1, 3}
                      Pkuda("INSERT INTO tblGviya (NechesId, DiraNum, Shana, SchumShnati) VALUES (?, ?, 2025, 1200)", NechesIdChoose, dira)
                  Next
                  Dim Nisharu As Integer
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarim, 1)
                          HosefTshuva(MsgBoxResult.Yes)
                          f.btnDelete.PerformClick()
                          Nisharu = f.dtgDayarim.Rows.Count
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarDelete.PerformClick()
                  Assert.Equal(2, Hodaot.Count)
                  Assert.Contains("דירה: 3 / משפחת כהן", Hodaot(0))
                  Assert.Equal("המחיקה בוצעה בהצלחה", Hodaot(1))
                  Assert.Equal(1, Nisharu)
                  Assert.Equal({"1"}, Shailta("SELECT DiraNum FROM tblDayarim").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                  Assert.Equal({"1"}, Shailta("SELECT DiraNum FROM tblGviya").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
              End Sub)
    End Sub

    <Fact>
    Public Sub AsefaNishmeretImHaMishtatfim()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  HosefDayar(3, "כהן", "דני")
                  Pkuda("INSERT INTO tblVaadMembers (NechesId, VMemberName) VALUES (?, 'רות')", NechesIdChoose)
                  Dim Dayarim As List(Of String) = Nothing, Yoshvim As List(Of String) = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Dayarim = f.lstDayarim.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToList()
                          Yoshvim = f.cmbYoshevRoshVaad.Items.Cast(Of Object).Select(Function(x) x.ToString()).ToList()
                          f.lstDayarim.SelectedIndex = 0
                          f.btnDown.PerformClick()
                          f.lstDayarim.SelectedIndex = 1
                          f.btnDown.PerformClick()
                          f.txtAdate.Value = New Date(2025, 3, 12)
                          f.txtSubject.Text = "שיפוץ הלובי"
                          f.txtMessage.Text = "הוחלט לשפץ את הלובי"
                          f.txtBead.Text = "2"
                          f.txtNeged.Text = ""
                          f.cmbYoshevRoshVaad.SelectedItem = "רות"
                          f.btnAsefaSave.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnAsefa.PerformClick()
                  Assert.Equal({"דירה 1 - אלמוני פלוני", "דירה 1 - אלמונית פלוני", "דירה 3 - דני כהן"}, Dayarim)
                  Assert.Equal({"הנהלה", "רות"}, Yoshvim.OrderBy(Function(x) x))
                  Assert.Equal({"הוספת האסיפה החדשה בוצעה בהצלחה"}, Hodaot)
                  Dim a = Shailta("SELECT * FROM tblAsefa")
                  Assert.Equal(1, a.Rows.Count)
                  With a.Rows(0)
                      Assert.Equal(NechesIdChoose, CLng(.Item("NechesId")))
                      Assert.Equal(New Date(2025, 3, 12), CDate(.Item("ADate")))
                      Assert.Equal({"שיפוץ הלובי", "הוחלט לשפץ את הלובי", "2", "2", "0", "0", "כן", "רות"},
                                   {"Subject", "Message", "SachMishtatfim", "Bead", "Neged", "Nidcha", "Huskam", "YoshevRoshVaad"}.Select(Function(c) CStr(.Item(c))))
                  End With
                  Dim m = Shailta("SELECT NechesId, AsefaId, MishtatefName FROM tblAsefaMishtatfim ORDER BY MishtatefName")
                  Assert.Equal({"דירה 1 - אלמוני פלוני", "דירה 3 - דני כהן"}, m.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("MishtatefName"))))
                  Assert.All(m.Rows.Cast(Of DataRow), Sub(r)
                                                          Assert.Equal(CLng(a.Rows(0)("AsefaId")), CLng(r("AsefaId")))
                                                          Assert.Equal(NechesIdChoose, CLng(r("NechesId")))
                                                      End Sub)
              End Sub)
    End Sub

    <Fact>
    Public Sub AsefaKayemetMutzegetModpesetVeNimcheket()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Yeshana = HosefAsefa(New Date(2025, 1, 5), "גינה", "נטיעת עצים", "דירה 1 - אלמוני פלוני", "דירה 3 - דני כהן")
                  Dim Chadasha = HosefAsefa(New Date(2025, 5, 20), "מעלית", "תיקון המעלית", "דירה 1 - אלמונית פלוני")
                  Dim Reshima As New List(Of String), Pratim As String = Nothing
                  Dim Params As List(Of String) = Nothing, Duach As DataTable = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          For Each r As DataGridViewRow In f.dtgAsefotDayarimList.Rows
                              If Not r.IsNewRow Then Reshima.Add(CStr(r.Cells(3).Value))
                          Next
                          Bchar(f.dtgAsefotDayarimList, 1)
                          Pratim = String.Join("|", f.txtAdateChoose.Value.ToString("dd/MM/yyyy"), f.txtSubjectCoose.Text, f.txtMessageChoose.Text,
                                               f.lblSachMishtatfimChoose.Text, f.lblBead.Text, f.lblNeged.Text, f.lblNidcha.Text,
                                               f.lblHuskamChoose.Text, f.lblVaadMemberChoose.Text, f.txtMishtatfim.Text)
                          KsheYiftach(Of frmReview)(Sub(r)
                                                        Params = Parametrim(r.rpvAsefa)
                                                        Duach = CType(r.rpvAsefa.LocalReport.DataSources(0).Value, DataTable)
                                                        r.Close()
                                                    End Sub)
                          f.btnAsefaPrint.PerformClick()
                          HosefTshuva(MsgBoxResult.Yes)
                          f.btnAsefaDelete.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnAsefa.PerformClick()
                  Assert.Equal({"מעלית", "גינה"}, Reshima)
                  Assert.Equal("05/01/2025|גינה|נטיעת עצים|2|1|1|0|לא|הנהלה|דירה 1 - אלמוני פלוני" & vbNewLine & "דירה 3 - דני כהן" & vbNewLine, Pratim)
                  Assert.Contains("ADate: 05/01/2025", Params)
                  Assert.Contains("Subject: גינה", Params)
                  Assert.Contains("VaadMember: הנהלה", Params)
                  Assert.Equal({"נטיעת עצים", "דירה 1 - אלמוני פלוני" & vbNewLine & "דירה 3 - דני כהן" & vbNewLine}, Duach.Rows(0).ItemArray)
                  Assert.Equal(2, Hodaot.Count)
                  Assert.Contains("אסיפת דיירים מתאריך: 05/01/2025" & vbNewLine & "בנושא: גינה", Hodaot(0))
                  Assert.Equal("המחיקה בוצעה בהצלחה", Hodaot(1))
                  Assert.Equal({Chadasha}, Shailta("SELECT AsefaId FROM tblAsefa").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
                  Assert.Equal({Chadasha}, Shailta("SELECT AsefaId FROM tblAsefaMishtatfim").Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
              End Sub)
    End Sub

    <Fact>
    Public Sub MichtavChadashNishmarLaDayar()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני")
                  Dim Lechvod As String = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          f.btnLetterNew.PerformClick()
                          Bchar(f.dtgLetterNew, 1)
                          Lechvod = f.txtToLetterNew.Text
                          f.txtLdate.Value = New Date(2025, 6, 1)
                          f.txtTochenLetterNew.Text = "נא לשלם את דמי הוועד"
                          f.btnLetterSave.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal("דירה 3 - כהן", Lechvod)
                  Assert.Equal({"המכתב החדש נשמר  בהצלחה"}, Hodaot)
                  Dim t = Shailta("SELECT DayarId, NechesId, Ldate, ToLetter, TochenLetter FROM tblLetter")
                  Assert.Equal(1, t.Rows.Count)
                  With t.Rows(0)
                      Assert.Equal(DayarId, CLng(.Item("DayarId")))
                      Assert.Equal(NechesIdChoose, CLng(.Item("NechesId")))
                      Assert.Equal(New Date(2025, 6, 1), CDate(.Item("Ldate")))
                      Assert.Equal("דירה 3 - כהן", .Item("ToLetter"))
                      Assert.Equal("נא לשלם את דמי הוועד", .Item("TochenLetter"))
                  End With
              End Sub)
    End Sub

    <Fact>
    Public Sub MichtavKayamMutzagModpasVeNimchak()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני")
                  HosefMichtav(DayarId, New Date(2025, 2, 1), "מכתב ראשון")
                  HosefMichtav(DayarId, New Date(2025, 4, 10), "מכתב שני")
                  Dim Historia As New List(Of String), Pratim As String = Nothing
                  Dim Params As List(Of String) = Nothing, Duach As DataTable = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarimLetter, 1)
                          For Each r As DataGridViewRow In f.dtgLettersHistory.Rows
                              If Not r.IsNewRow Then Historia.Add(CStr(r.Cells(5).Value))
                          Next
                          Bchar(f.dtgLettersHistory, 1)
                          Pratim = String.Join("|", f.txtLdateHistory.Value.ToString("dd/MM/yyyy"), f.txtToHistory.Text, f.txtTochenHistory.Text)
                          KsheYiftach(Of frmReview)(Sub(r)
                                                        Params = Parametrim(r.rpvLetter)
                                                        Duach = CType(r.rpvLetter.LocalReport.DataSources(0).Value, DataTable)
                                                        r.Close()
                                                    End Sub)
                          f.btnLetterPrint.PerformClick()
                          HosefTshuva(MsgBoxResult.Yes)
                          f.btnLetterDelete.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal({"מכתב שני", "מכתב ראשון"}, Historia)
                  Assert.Equal("01/02/2025|דירה 3 - כהן|מכתב ראשון", Pratim)
                  Assert.Contains("LDate: 01/02/2025", Params)
                  Assert.Contains("ToDayar: דירה 3 - כהן", Params)
                  Assert.Equal({"01/02/2025", "דירה 3 - כהן", "מכתב ראשון"}, Duach.Rows(0).ItemArray)
                  Assert.Equal(2, Hodaot.Count)
                  Assert.Contains("מכתב לדייר מתאריך: 01/02/2025", Hodaot(0))
                  Assert.Equal("המחיקה בוצעה בהצלחה", Hodaot(1))
                  Assert.Equal({"מכתב שני"}, Shailta("SELECT TochenLetter FROM tblLetter").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
              End Sub)
    End Sub

    <Fact>
    Public Sub ShneyMichtavimLeShneyDayarimBeOtaRitza()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני")
                  HosefMichtav(DayarId, New Date(2025, 2, 1), "מכתב קיים")
                  Dim Historia As New List(Of String), Pratim As String = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarimLetter, 1)
                          f.btnLetterNew.PerformClick()
                          Bchar(f.dtgLetterNew, 0)
                          f.txtTochenLetterNew.Text = "מכתב לפלוני"
                          f.btnLetterSave.PerformClick()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarLetter.PerformClick()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarimLetter, 1)
                          For Each r As DataGridViewRow In f.dtgLettersHistory.Rows
                              Historia.Add(CStr(r.Cells(5).Value))
                          Next
                          Bchar(f.dtgLettersHistory, 0)
                          Pratim = f.txtLdateHistory.Text & "|" & f.txtTochenHistory.Text
                          f.btnLetterNew.PerformClick()
                          Bchar(f.dtgLetterNew, 1)
                          f.txtTochenLetterNew.Text = "מכתב לכהן"
                          f.btnLetterSave.PerformClick()
                      End Sub)
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal({"מכתב קיים"}, Historia)
                  Assert.Equal("01/02/2025|מכתב קיים", Pratim)
                  Assert.Equal({"המכתב החדש נשמר  בהצלחה", "המכתב החדש נשמר  בהצלחה"}, Hodaot)
                  Assert.Equal({"1 מכתב לפלוני", "3 מכתב לכהן", "3 מכתב קיים"},
                               Shailta("SELECT d.DiraNum, l.TochenLetter FROM tblLetter l JOIN tblDayarim d ON d.DayarId = l.DayarId ORDER BY 1, 2").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
              End Sub)
    End Sub

    <Fact>
    Public Sub DoarAsefaMaleMeHaAsefaShenivchara()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  HosefDayar(3, "כהן", "דני", "dani@example.com")
                  HosefAsefa(New Date(2025, 1, 5), "גינה", "נטיעת עצים", "דירה 1 - אלמוני פלוני", "דירה 3 - דני כהן")
                  Dim Nose As String = Nothing, Guf As String = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgAsefotDayarimList, 0)
                          KsheYiftach(Of frmEmail)(Sub(m)
                                                       Nose = m.txtSubject.Text
                                                       Guf = m.txtMessage.Text
                                                       m.Close()
                                                   End Sub)
                          f.btnAsefaEmail.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnAsefa.PerformClick()
                  Assert.Equal("סיכום אסיפת דיירים מתאריך 05/01/2025", Nose)
                  Assert.Equal(String.Join(vbCrLf,
                      "דייר יקר", "", "באסיפת הדיירים שנערכה בתאריך 05/01/2025", "נושא האסיפה: גינה", "",
                      "להלן, תוכן האסיפה:", "", "נטיעת עצים", "",
                      "סך הכל השתתפו 2 דיירים", "בעד הצביעו: 1 דיירים", "נגד הצביעו: 1 דיירים", "נמנעו: 0 דיירים", "",
                      "הוסכם: לא", "", "שמות המשתתפים באסיפה:",
                      "דירה 1 - אלמוני פלוני" & vbNewLine & "דירה 3 - דני כהן" & vbNewLine, "", "",
                      "בברכה", "הנהלה", "ועד הבית", "", ""), Guf)
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    <Fact>
    Public Sub DoarMichtavMaleMeHaMichtavShenivchar()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני", "dani@example.com")
                  HosefMichtav(DayarId, New Date(2025, 4, 10), "נא לשלם את דמי הוועד")
                  Dim Nose As String = Nothing, Guf As String = Nothing
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarimLetter, 1)
                          Bchar(f.dtgLettersHistory, 0)
                          KsheYiftach(Of frmEmail)(Sub(m)
                                                       Nose = m.txtSubject.Text
                                                       Guf = m.txtMessage.Text
                                                       m.Close()
                                                   End Sub)
                          f.btnLetterEmail.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal("דירה 3 - כהן  מכתב מתאריך: 10/04/2025", Nose)
                  Assert.Equal("נא לשלם את דמי הוועד", Guf)
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    ' ---- the rules the jobs rest on ----

    <Fact>
    Public Sub DiraVeShemMishpachaShguyimNidchim()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          f.txtLname.Text = "לוי"
                          For Each dira In {"", "0", "100000", "12a", "1"}
                              f.txtDiraNum.Text = dira
                              f.btnSave.PerformClick()
                          Next
                          f.txtDiraNum.Text = "5"
                          f.txtLname.Text = ""
                          f.btnSave.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarNew.PerformClick()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarim, 0)
                          f.txtLname.Text = ""
                          f.btnUpdate.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarUpdate.PerformClick()
                  Assert.Equal(7, Hodaot.Count)
                  Assert.Equal({"מספר דירה חסר", "מספר דירה שגוי", "מספר דירה שגוי", "מספר דירה שגוי"}, Hodaot.Take(4))
                  Assert.Contains("דירה זו כבר קיימת במאגר הנתונים", Hodaot(4))
                  Assert.Equal({"שם משפחה הוא שדה חובה", "שם משפחה הוא שדה חובה"}, Hodaot.Skip(5))
                  Assert.Equal({"1 פלוני"}, Shailta("SELECT DiraNum, Lname FROM tblDayarim").Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
              End Sub)
    End Sub

    <Fact>
    Public Sub DayarYachidLoNimchak()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          Bchar(f.dtgDayarim, 0)
                          f.btnDelete.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarDelete.PerformClick()
                  Assert.Equal({"לא ניתן לבצע מחיקה זו" & vbCrLf & "יש להוסיף דייר חדש, ולאחר מכן למחוק את הדייר הקיים"}, Hodaot)
                  Assert.Equal(1, Shailta("SELECT * FROM tblDayarim").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub MechikaSheBotlaLoMochekit()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim DayarId = HosefDayar(3, "כהן", "דני")
                  HosefAsefa(New Date(2025, 1, 5), "גינה", "נטיעת עצים", "דירה 3 - דני כהן")
                  HosefMichtav(DayarId, New Date(2025, 4, 10), "מכתב")
                  Rashi.btnDayarim.PerformClick()
                  KsheYiftach(Of frmDayarim)(Sub(f)
                                                 Bchar(f.dtgDayarim, 1)
                                                 HosefTshuva(MsgBoxResult.No)
                                                 f.btnDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
                  Rashi.btnDayarDelete.PerformClick()
                  KsheYiftach(Of frmDayarim)(Sub(f)
                                                 Bchar(f.dtgAsefotDayarimList, 0)
                                                 HosefTshuva(MsgBoxResult.No)
                                                 f.btnAsefaDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
                  Rashi.btnAsefa.PerformClick()
                  KsheYiftach(Of frmDayarim)(Sub(f)
                                                 Bchar(f.dtgDayarimLetter, 1)
                                                 Bchar(f.dtgLettersHistory, 0)
                                                 HosefTshuva(MsgBoxResult.No)
                                                 f.btnLetterDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal({"פעולת מחיקת הדייר בוטלה", "פעולת מחיקת האסיפה בוטלה", "פעולת מחיקת המכתב בוטלה"},
                               {Hodaot(1), Hodaot(3), Hodaot(5)})
                  Assert.Equal(2, Shailta("SELECT * FROM tblDayarim").Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblAsefa").Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblAsefaMishtatfim").Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblLetter").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub AsefaVeMichtavChaserimNidchim()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  ' With a past meeting, the entry screen is reached through btnAsefaNew.
                  HosefAsefa(New Date(2025, 1, 5), "גינה", "נטיעת עצים", "דירה 1 - אלמוני פלוני")
                  Rashi.btnDayarim.PerformClick()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          f.btnAsefaNew.PerformClick()
                          f.txtSubject.Text = "נושא"
                          f.txtMessage.Text = "תוכן"
                          f.btnAsefaSave.PerformClick()
                          f.btnDown.PerformClick()
                          f.txtSubject.Text = ""
                          f.btnAsefaSave.PerformClick()
                          f.txtSubject.Text = "נושא"
                          f.txtMessage.Text = ""
                          f.btnAsefaSave.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnAsefa.PerformClick()
                  KsheYiftach(Of frmDayarim)(
                      Sub(f)
                          f.btnLetterNew.PerformClick()
                          Bchar(f.dtgLetterNew, 0)
                          f.btnLetterSave.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnDayarLetter.PerformClick()
                  Assert.Equal({"עדיין לא נבחרו משתתפים באסיפה. נא להוסיף משתתפים חדשים", "יש לציין נושא אסיפה",
                                "תוכן האסיפה ריק, נא להוסיף", "תוכן המכתב ריק, נא להוסיף"}, Hodaot)
                  Assert.Equal(1, Shailta("SELECT * FROM tblAsefa").Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblAsefaMishtatfim").Rows.Count)
                  Assert.Equal(0, Shailta("SELECT * FROM tblLetter").Rows.Count)
              End Sub)
    End Sub

End Class
