''' <summary>
''' The receipts window (frmTakbulim), opened from the main window's receipts buttons: new receipt,
''' update, delete, the list, the tenant's card and the year's dues panel.
''' </summary>
Public Class TakbulimTests

    Private Shared ReadOnly Shana As Integer = Today.Year

    Private Shared Function HosefDayar(diraNum As Integer, lname As String, Optional dayar1 As String = "", Optional dayar2 As String = "") As Long
        Pkuda("INSERT INTO tblDayarim (NechesId,DiraNum,Dayar1,Dayar2,Lname,Status,Paeil,Tel,Pel,Avoda,Email,Remark) VALUES (?,?,?,?,?,'בעל בית','כן','04-8123456','050-1234567','04-8000000','a@b.example','')",
              NechesIdChoose, diraNum, dayar1, dayar2, lname)
        Return CLng(Shailta("SELECT MAX(DayarId) FROM tblDayarim").Rows(0)(0))
    End Function

    Private Shared Function HosefTakbul(dayarId As Long, pdate As Date, schum As Double, kabalaNum As Integer,
                                        Optional sug As String = "ועד בית", Optional perut As String = "דמי ועד") As Long
        Dim t As String = pdate.ToString("yyyy-MM-dd 00:00:00")
        Pkuda("INSERT INTO tblTakbulim (NechesId,DayarId,Tdate,SugTakbul,OfenTashlum,Perut,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,VaadMember,KabalaNum,Schum) VALUES (?,?,?,?,'מזומן',?,'','','','',?,'הנהלה',?,?)",
              NechesIdChoose, dayarId, t, sug, perut, t, kabalaNum, schum)
        Return CLng(Shailta("SELECT MAX(TakbulId) FROM tblTakbulim").Rows(0)(0))
    End Function

    ''' <summary>A year's dues row for a flat, with the given months (1-12) paid.</summary>
    Private Shared Sub HosefGviya(diraNum As Integer, shanaGviya As Integer, schumShnati As Double, ParamArray chodashim() As Integer)
        Dim Amudot = {"Jan01", "Feb02", "Mar03", "Apr04", "May05", "Jun06", "Jul07", "Aug08", "Sep09", "Oct10", "Nov11", "Dec12"}
        Pkuda("INSERT INTO tblGviya (NechesId,DiraNum,Shana,SchumShnati," & String.Join(",", Amudot) & ") VALUES (?,?,?,?" &
              String.Concat(Enumerable.Range(1, 12).Select(Function(c) If(chodashim.Contains(c), ",1", ",0"))) & ")",
              NechesIdChoose, diraNum, shanaGviya, schumShnati)
    End Sub

    ''' <summary>The months (1-12) ticked in a flat's dues row for the year.</summary>
    Private Shared Function ChodsheyGviya(diraNum As Integer, shanaGviya As Integer) As Integer()
        Dim r = Shailta("SELECT Jan01,Feb02,Mar03,Apr04,May05,Jun06,Jul07,Aug08,Sep09,Oct10,Nov11,Dec12 FROM tblGviya WHERE NechesId = ? AND DiraNum = ? AND Shana = ?",
                        NechesIdChoose, diraNum, shanaGviya).Rows(0)
        Return Enumerable.Range(1, 12).Where(Function(c) CBool(r(c - 1))).ToArray()
    End Function

    ''' <summary>Clicks the row of a grid whose cell in the given column shows the value.</summary>
    Private Shared Sub Bechar(grid As DataGridView, amuda As Integer, erech As Object)
        Dim Shura = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Not r.IsNewRow AndAlso r.Cells(amuda).Value.ToString = erech.ToString)
        grid.CurrentCell = Shura.Cells(amuda)
    End Sub

    ''' <summary>The main window's receipts section, then one of its buttons.</summary>
    Private Shared Sub Lachatz(rashi As frmMain, kaftor As Func(Of frmMain, Button))
        rashi.btnTakbulim.PerformClick()
        kaftor(rashi).PerformClick()
    End Sub

    <Fact>
    Public Sub TakbulChadashNishmarLaDayarImChodsheyHaShana()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן")
                  HosefDayar(3, "לוי")
                  HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 7)
                  Dim MisparBaPticha As String = Nothing, Reshima As Integer, Nakui As String = Nothing, MisparHaba As String = Nothing
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          MisparBaPticha = f.txtKabalaNum.Text
                          Hakled(f.txtDiraChoose, "2" & vbCr)
                          Assert.Equal("דירה: 2  /  משפחת כהן", f.lblDiraNumLname.Text)
                          f.cmbOfenTashlum.Text = "המחאה"
                          Hakled(f.txtCheckNum, "5501")
                          Hakled(f.txtBankNum, "12")
                          Hakled(f.txtSnifNum, "613")
                          Hakled(f.txtCheshbonNum, "445566")
                          Hakled(f.txtSchum, "350.50")
                          f.txtPerut.Text = "דמי ועד פברואר"
                          f.txtPdate.Value = New Date(Shana, 2, 15)
                          f.txtGviyaShnati.Text = "1200"
                          f.chkJan.Checked = True
                          f.chkFeb.Checked = True
                          f.btnSave.PerformClick()
                          Reshima = f.dtgTakbulim.Rows.Count
                          Nakui = f.txtSchum.Text & "|" & f.txtCheckNum.Text & "|" & f.cmbOfenTashlum.Text
                          MisparHaba = f.txtKabalaNum.Text
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulNew)

                  Assert.Equal("00008", MisparBaPticha)
                  Dim t = Shailta("SELECT * FROM tblTakbulim WHERE KabalaNum = 8").Rows(0)
                  Assert.Equal(Cohen, CLng(t("DayarId")))
                  Assert.Equal(350.5, CDbl(t("Schum")))
                  Assert.Equal("המחאה|5501|12|613|445566|דמי ועד פברואר", String.Join("|", t("OfenTashlum"), t("CheckNum"), t("BankNum"), t("SnifNum"), t("CheshbonNum"), t("Perut")))
                  Assert.Equal(New Date(Shana, 2, 15), CDate(t("Pdate")))
                  Assert.Equal({1, 2}, ChodsheyGviya(2, Shana))
                  Assert.Equal(1200.0, CDbl(Shailta("SELECT SchumShnati FROM tblGviya WHERE DiraNum = 2 AND Shana = ?", Shana).Rows(0)(0)))
                  Assert.Equal(2, Reshima)
                  Assert.Equal("||מזומן", Nakui)
                  Assert.Equal("00009", MisparHaba)
              End Sub)
    End Sub

    <Fact>
    Public Sub TakbulMeudkanBaTofes()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן")
                  HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 3, perut:="ינואר")
                  Dim Feb = HosefTakbul(Cohen, New Date(Shana, 2, 10), 100, 4, perut:="פברואר")
                  HosefGviya(2, Shana, 1200, 1, 2)
                  Dim Hutzag As String = Nothing
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Hakled(f.txtDiraChoose, "2")
                          f.btnBecharDiraChoose.PerformClick()
                          Bechar(f.dtgTakbulim, 8, "פברואר")
                          Hutzag = f.txtKabalaNum.Text & "|" & f.txtSchum.Text & "|" & f.txtPdate.Text & "|" & f.chkFeb.Checked
                          f.cmbOfenTashlum.Text = "המחאה"
                          Hakled(f.txtCheckNum, "778")
                          f.txtSchum.Text = ""
                          Hakled(f.txtSchum, "150")
                          f.chkMar.Checked = True
                          f.btnUpdate.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulUpdate)

                  Assert.Equal("4|100|10/02/" & Shana & "|True", Hutzag)
                  Dim t = Shailta("SELECT Schum,OfenTashlum,CheckNum,Perut,KabalaNum FROM tblTakbulim WHERE TakbulId = ?", Feb).Rows(0)
                  Assert.Equal("150|המחאה|778|פברואר|4", String.Join("|", t.ItemArray))
                  Assert.Equal({1, 2, 3}, ChodsheyGviya(2, Shana))
                  Assert.Contains("פרטי התקבול עודכנו בהצלחה", Hodaot)
              End Sub)
    End Sub

    <Fact>
    Public Sub TakbulNimchakAchareyIshur()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן")
                  Dim Yashan = HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 3, perut:="ינואר")
                  HosefTakbul(Cohen, New Date(Shana, 2, 10), 120, 4, perut:="פברואר")
                  Dim Nishar As Integer
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgTakbulim, 8, "ינואר")
                          HosefTshuva(MsgBoxResult.Yes)
                          f.btnDelete.PerformClick()
                          Nishar = f.dtgTakbulim.Rows.Count
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulDelete)

                  Assert.Contains("תקבול מדירה: 2 / משפחת כהן" & vbCrLf & "עבור: ינואר" & vbCrLf & "בסכום של: 100.00", Hodaot.First(Function(h) h.StartsWith("אזהרה")))
                  Assert.Contains("המחיקה בוצעה בהצלחה", Hodaot)
                  Assert.Equal(0, Shailta("SELECT * FROM tblTakbulim WHERE TakbulId = ?", Yashan).Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblTakbulim").Rows.Count)
                  Assert.Equal(1, Nishar)
              End Sub)
    End Sub

    <Fact>
    Public Sub ReshimatTakbulimMechapesetUmudpeset()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן")
                  Dim Levi = HosefDayar(3, "לוי")
                  HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 1)
                  HosefTakbul(Levi, New Date(Shana, 1, 12), 250, 2, perut:="תיקון מעלית")
                  HosefTakbul(Levi, New Date(Shana, 3, 5), 80, 3)
                  HosefTakbul(Levi, New Date(Shana - 1, 12, 20), 999, 4)
                  Dim Kol As String = Nothing, Mesunan As String = Nothing, Hudpas As DataTable = Nothing, Doch As Integer
                  KsheYiftach(Of frmReview)(Sub(f)
                                                Doch = ReviewIndicator
                                                Hudpas = CType(f.rpvTakbulim.LocalReport.DataSources(0).Value, DataTable)
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Kol = f.lblCount.Text & "|" & f.lblSachSchum.Text
                          f.txtSearch.Text = "לוי"
                          Mesunan = f.lblCount.Text & "|" & f.lblSachSchum.Text
                          f.btnPrintTakbulimList.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulimList)

                  Assert.Equal("3|430.00", Kol)
                  Assert.Equal("2|330.00", Mesunan)
                  Assert.Equal(9, Doch)
                  Assert.Equal({"תיקון מעלית|250.00", "דמי ועד|80.00"}, Hudpas.Rows.Cast(Of DataRow).Select(Function(r) r("Perut") & "|" & r("Schum")))
              End Sub)
    End Sub

    ''' <summary>A report's parameter, as the print preview was given it.</summary>
    Private Shared Function Param(doch As Microsoft.Reporting.WinForms.ReportViewer, shem As String) As String
        Return doch.LocalReport.Parameters.First(Function(p) p.Name = shem).Values(0)
    End Function

    <Fact>
    Public Sub KartisDayarLefiSugVeHadpasotav()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן", "משה", "שרה")
                  Dim Levi = HosefDayar(3, "לוי")
                  Pkuda("INSERT INTO tblSugTakbul (NechesId,SugTakbul) VALUES (?,'תיקונים')", NechesIdChoose)
                  HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 1)
                  HosefTakbul(Cohen, New Date(Shana, 2, 10), 100, 2)
                  HosefTakbul(Cohen, New Date(Shana, 2, 20), 300, 3, sug:="תיקונים", perut:="צנרת")
                  HosefTakbul(Levi, New Date(Shana, 2, 11), 100, 4)
                  HosefGviya(2, Shana, 1200, 1, 2)
                  Dim Kartis As String = Nothing, Gviya As String = Nothing, Tikunim As String = Nothing
                  Dim Kabala As String = Nothing, KartisMudpas As String = Nothing
                  KsheYiftach(Of frmReview)(Sub(f)
                                                Kabala = ReviewIndicator & "|" & Param(f.rpvKabala, "Pratim") & "|" &
                                                    String.Join(",", CType(f.rpvKabala.LocalReport.DataSources(0).Value, DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("Perut")))
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmReview)(Sub(f)
                                                KartisMudpas = ReviewIndicator & "|" & Param(f.rpvKartisDayar, "Pratim") & "|" & Param(f.rpvKartisDayar, "ChyuvItra") & "|" &
                                                    Param(f.rpvKartisDayar, "Month2") & "|" & Param(f.rpvKartisDayar, "Month3")
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Hakled(f.txtDiraKartisChoose, "2")
                          f.btnBecharDiraKartisChoose.PerformClick()
                          Kartis = String.Join("|", f.lblDiraNumK.Text, f.lblLnameK.Text, f.lblDayar1K.Text, f.lblDayar2K.Text, f.lblTelK.Text, f.lblCount.Text, f.lblSachSchum.Text)
                          Gviya = String.Join("|", f.txtGviyaShnati.Text, f.chkJan.Checked, f.chkFeb.Checked, f.chkMar.Checked, f.lblChyuvChodshi.Text, f.lblChyuvShulam.Text, f.lblChyuvLoShulam.Text, f.lblChyuvItra.Text)
                          Bechar(f.dtgSugTakbul, 2, "תיקונים")
                          Tikunim = f.lblCount.Text & "|" & f.lblSachSchum.Text
                          HosefTshuva(MsgBoxResult.No)
                          f.btnPrintTakbulimList.PerformClick()
                          HosefTshuva(MsgBoxResult.Yes)
                          HosefTshuva(MsgBoxResult.Yes)
                          f.btnPrintTakbulimList.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnDayarTakbulim)

                  Assert.Equal("2|כהן|משה|שרה|04-8123456|2|200.00", Kartis)
                  Assert.Equal("1200|True|True|False|100.00|2|10|700.00", Gviya)
                  Assert.Equal("1|300.00", Tikunim)
                  Assert.Equal("11|כהן משה ושרה|צנרת", Kabala)
                  Assert.Equal("10|כהן משה ושרה|700.00|פברואר|", KartisMudpas)
              End Sub)
    End Sub

    <Fact>
    Public Sub GviyaShnatitMutzegetVeNishmeretLaShanaSheNivchera()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HosefDayar(2, "כהן")
                  HosefGviya(2, Shana, 1200, 1, 2)
                  HosefGviya(2, Shana - 1, 600, 6)
                  Dim Kodemet As String = Nothing
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgDayarListTakbulim, 2, 2)
                          f.cmbShana.SelectedItem = CLng(Shana - 1)
                          Kodemet = f.txtGviyaShnati.Text & "|" & f.chkJan.Checked & "|" & f.chkJun.Checked
                          f.chkJul.Checked = True
                          Hakled(f.txtSchum, "50")
                          f.btnSave.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulNew)

                  Assert.Equal("600|False|True", Kodemet)
                  Assert.Equal({6, 7}, ChodsheyGviya(2, Shana - 1))
                  Assert.Equal({1, 2}, ChodsheyGviya(2, Shana))
                  Assert.Equal(1200.0, CDbl(Shailta("SELECT SchumShnati FROM tblGviya WHERE DiraNum = 2 AND Shana = ?", Shana).Rows(0)(0)))
              End Sub)
    End Sub

    <Fact>
    Public Sub ShmiraNidchetBliSchum()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Cohen = HosefDayar(2, "כהן")
                  HosefTakbul(Cohen, New Date(Shana, 1, 10), 100, 1, perut:="ינואר")
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgDayarListTakbulim, 2, 2)
                          f.btnSave.PerformClick()
                          f.txtSchum.Text = ""
                          Hakled(f.txtSchum, "0.00")
                          f.btnSave.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulNew)
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgDayarListTakbulim, 2, 2)
                          Bechar(f.dtgTakbulim, 8, "ינואר")
                          f.txtSchum.Text = ""
                          Hakled(f.txtSchum, "0.00")
                          f.btnUpdate.PerformClick()
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulUpdate)

                  Assert.Equal(3, Hodaot.Where(Function(h) h = "לא הוגדר סכום לפעולה זו").Count)
                  Dim t = Shailta("SELECT TakbulId,Schum FROM tblTakbulim")
                  Assert.Equal(1, t.Rows.Count)
                  Assert.Equal(100.0, CDbl(t.Rows(0)("Schum")))
              End Sub)
    End Sub

    <Fact>
    Public Sub KaftorShmorNistarKsheHaDemoNigmar()
        Harez(Sub()
                  HachanDb()
                  Pkuda("UPDATE tblUser SET RegEndDate = ?", Today.AddDays(-1).ToString("yyyy-MM-dd 00:00:00"))
                  Knisa("1234")
                  Dim ShmorGalui As Boolean = True, Peula As String = Nothing
                  KsheYiftach(Of frmTakbulim)(Sub(f)
                                                  ShmorGalui = f.btnSave.Visible
                                                  Peula = f.lblPeula.Text
                                                  f.Close()
                                              End Sub)
                  Try
                      Lachatz(VaadBait.My.MyProject.Forms.frmMain, Function(r) r.btnTakbulNew)
                  Finally
                      ' The program's globals outlive its windows here; a real start begins anew.
                      Matzav = 0
                  End Try

                  Assert.Equal("בחר את הדייר מהטבלה והוסף תקבול חדש", Peula)
                  Assert.False(ShmorGalui)
              End Sub)
    End Sub

    <Fact>
    Public Sub TeveyHaKlitaMekablimRakSpharot()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HosefDayar(2, "כהן")
                  Dim Hamcha As New List(Of String), Mezuman As New List(Of String)
                  Dim Schum As String = Nothing, Dira As String = Nothing, PerutMuchzar As Boolean
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          f.cmbOfenTashlum.Text = "המחאה"
                          For Each t In {f.txtCheckNum, f.txtBankNum, f.txtSnifNum, f.txtCheshbonNum}
                              Hakled(t, "1a-2.3" & vbBack & "4")
                              Hamcha.Add(t.Text & "|" & t.Enabled)
                          Next
                          Hakled(f.txtSchum, "1a2.5" & vbBack & "7.0-")
                          Schum = f.txtSchum.Text
                          Hakled(f.txtDiraChoose, "a2")
                          Dira = f.txtDiraChoose.Text
                          Hakled(f.txtPerut, "ד""ר")
                          f.txtSchum.Focus()
                          PerutMuchzar = f.txtPerut.Focused
                          f.txtPerut.Text = "דר"
                          f.cmbOfenTashlum.Text = "מזומן"
                          For Each t In {f.txtCheckNum, f.txtBankNum, f.txtSnifNum, f.txtCheshbonNum}
                              Mezuman.Add(t.Text & "|" & t.Enabled)
                          Next
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulNew)

                  Assert.Equal({"124|True", "124|True", "124|True", "124|True"}, Hamcha)
                  Assert.Equal("12.70", Schum)
                  Assert.Equal("2", Dira)
                  Assert.Equal(1, Hodaot.Where(Function(h) h = "שים לב !" & vbCrLf & "לא ניתן להשתמש בקיצורים בכתיבת הטקסט").Count)
                  Assert.True(PerutMuchzar)
                  Assert.Equal({"|False", "|False", "|False", "|False"}, Mezuman)
              End Sub)
    End Sub

    <Fact>
    Public Sub DiraSheEinaBaReshimaMatzigaHodaa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HosefDayar(2, "כהן")
                  Dim Chadash As String = Nothing, Kartis As String = Nothing
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgDayarListTakbulim, 2, 2)
                          Hakled(f.txtDiraChoose, "9" & vbCr)
                          Chadash = f.txtDiraChoose.Text & "|" & f.lblDiraNumLname.Text & "|" & f.dtgDayarListTakbulim.CurrentRow.Cells(2).Value
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnTakbulNew)
                  KsheYiftach(Of frmTakbulim)(
                      Sub(f)
                          Bechar(f.dtgKartisDayarimList, 2, 2)
                          Hakled(f.txtDiraKartisChoose, "9" & vbCr)
                          Kartis = f.txtDiraKartisChoose.Text & "|" & f.lblDiraNumK.Text & "|" & f.dtgKartisDayarimList.CurrentRow.Cells(2).Value
                          f.Close()
                      End Sub)
                  Lachatz(Rashi, Function(r) r.btnDayarTakbulim)

                  Assert.Equal(2, Hodaot.Where(Function(h) h = "מספר הדירה המבוקש אינו קיים").Count)
                  Assert.Equal("|דירה: 1  /  משפחת פלוני|1", Chadash)
                  Assert.Equal("|1|1", Kartis)
              End Sub)
    End Sub

End Class
