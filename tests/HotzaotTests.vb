Imports System.Globalization

''' <summary>
''' The expenses, each job opened from the main window's expenses panel: add, update, delete and
''' the list with its print, then the income/expense report counting what was added.
''' </summary>
Public Class HotzaotTests

    ''' <summary>An expense of the active property, written straight into the database.</summary>
    Private Shared Sub HotzaaKayemet(sug As String, sapak As String, perut As String, ofen As String, pdate As Date, schum As Double, Optional nechesId As Long = -1)
        Dim Taarich As String = pdate.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Pkuda("INSERT INTO tblHotzaot (NechesId,Hdate,SugHotzaa,Perut,OfenTashlum,CheckNum,BankNum,SnifNum,CheshbonNum,Pdate,Sapak,Kabala,Schum) " &
              "VALUES (?,?,?,?,?,'','','','',?,?,'',?)",
              If(nechesId = -1, NechesIdChoose, nechesId), Taarich, sug, perut, ofen, Taarich, sapak, schum)
    End Sub

    ''' <summary>Opens the expenses panel and presses one of its buttons.</summary>
    Private Shared Sub PtachHotzaot(Rashi As frmMain, kaftor As Button)
        Hodaot.Clear()
        Rashi.btnHotzaot.PerformClick()
        kaftor.PerformClick()
    End Sub

    <Fact>
    Public Sub HosafatHotzaaShomeretMenakaVeMatzigaBaReshima()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Pkuda("INSERT INTO tblSugHotzaa (NechesId, SugHotzaa) VALUES (?, ?)", NechesIdChoose, "חשמל")
                  Dim Sugim As String() = Nothing, Shurot As Integer, Sach As String = Nothing, Sapak As String = Nothing, Ofen As String = Nothing
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 Sugim = f.cmbSugHotzaa.Items.Cast(Of String).ToArray()
                                                 f.cmbSugHotzaa.Text = "חשמל"
                                                 f.txtSapak.Text = "חברת החשמל"
                                                 f.txtPerut.Text = "תאורת חדר המדרגות"
                                                 f.cmbOfenTashlum.Text = "המחאה"
                                                 f.txtCheckNum.Text = "1001"
                                                 f.txtKabala.Text = "4711"
                                                 f.txtPdate.Value = New Date(Today.Year, 3, 15)
                                                 f.txtSchum.Text = "350.5"
                                                 f.btnSave.PerformClick()
                                                 Shurot = f.dtgHotzaot.Rows.Count
                                                 Sach = f.lblSachSchum.Text
                                                 Sapak = f.txtSapak.Text & f.txtSchum.Text
                                                 Ofen = f.cmbOfenTashlum.Text
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaAdd)

                  Assert.Equal({"חשמל", "שונות"}, Sugim)
                  Assert.Equal({"הוספת ההוצאה החדשה בוצעה בהצלחה"}, Hodaot)
                  Dim h = Shailta("SELECT * FROM tblHotzaot")
                  Assert.Equal(1, h.Rows.Count)
                  Assert.Equal(NechesIdChoose, CLng(h.Rows(0)("NechesId")))
                  Assert.Equal(Today, CDate(h.Rows(0)("Hdate")))
                  Assert.Equal(New Date(Today.Year, 3, 15), CDate(h.Rows(0)("Pdate")))
                  Assert.Equal({"חשמל", "חברת החשמל", "תאורת חדר המדרגות", "המחאה", "1001", "0", "0", "0", "4711"},
                               {"SugHotzaa", "Sapak", "Perut", "OfenTashlum", "CheckNum", "BankNum", "SnifNum", "CheshbonNum", "Kabala"}.Select(Function(c) h.Rows(0)(c).ToString()))
                  Assert.Equal(350.5, CDbl(h.Rows(0)("Schum")))
                  Assert.Equal(1, Shurot)
                  Assert.Equal("350.50", Sach)
                  Assert.Equal("", Sapak)
                  Assert.Equal("מזומן", Ofen)
              End Sub)
    End Sub

    <Fact>
    Public Sub SchumRekOEfesNidcheBeHodaa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 f.txtPerut.Text = "ניקיון"
                                                 f.btnSave.PerformClick()
                                                 f.txtSchum.Text = "0.00"
                                                 f.btnSave.PerformClick()
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaAdd)

                  Assert.Equal({"לא הוגדר סכום לפעולה זו", "לא הוגדר סכום לפעולה זו"}, Hodaot)
                  Assert.Equal(0, Shailta("SELECT * FROM tblHotzaot").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub AchareiSofTkufatHaNisayonEinKaftorShmira()
        Harez(Sub()
                  HachanDb()
                  Pkuda("UPDATE tblUser SET RegStartDate = ?, RegEndDate = ?",
                        Today.AddDays(-31).ToString("yyyy-MM-dd HH:mm:ss"), Today.AddDays(-1).ToString("yyyy-MM-dd HH:mm:ss"))
                  Knisa("1234")
                  Dim Rashi = VaadBait.My.MyProject.Forms.frmMain
                  Dim Nir As Boolean = True
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 Nir = f.btnSave.Visible
                                                 f.Close()
                                             End Sub)
                  Try
                      PtachHotzaot(Rashi, Rashi.btnHotzaaAdd)
                      Assert.Equal(EnumMatzav.MuskamLoEfshar, CType(Matzav, EnumMatzav))
                      Assert.False(Nir)
                  Finally
                      Matzav = 0
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub IdkunHotzaaShomerEtHaShinuyBaShuraShenivchera()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year, 2, 1), 200)
                  HotzaaKayemet("שונות", "מעליות בע""מ", "תיקון מעלית", "המחאה", New Date(Today.Year, 4, 1), 900)
                  Dim Nitan As String = Nothing
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 f.dtgHotzaot.CurrentCell = f.dtgHotzaot.Rows(1).Cells(2)
                                                 Nitan = f.txtSapak.Text & "|" & f.txtPerut.Text & "|" & f.cmbOfenTashlum.Text & "|" & f.txtSchum.Text
                                                 f.txtSchum.Text = "950"
                                                 f.cmbOfenTashlum.Text = "הוראת קבע"
                                                 f.btnUpdate.PerformClick()
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaUpdate)

                  Assert.Equal("מעליות בע""מ|תיקון מעלית|המחאה|900", Nitan)
                  Assert.Equal({"פרטי ההוצאה עודכנו בהצלחה"}, Hodaot)
                  Dim h = Shailta("SELECT Sapak, OfenTashlum, Schum FROM tblHotzaot ORDER BY Pdate")
                  Assert.Equal({"גנן", "מזומן", "200"}, h.Rows(0).ItemArray.Select(Function(x) x.ToString()))
                  Assert.Equal({"מעליות בע""מ", "הוראת קבע", "950"}, h.Rows(1).ItemArray.Select(Function(x) x.ToString()))
              End Sub)
    End Sub

    <Fact>
    Public Sub MechikatHotzaaAchareiIshur()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year, 2, 1), 200)
                  HotzaaKayemet("שונות", "מעליות בע""מ", "תיקון מעלית", "המחאה", New Date(Today.Year, 4, 1), 900)
                  Dim Shurot As Integer
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 f.dtgHotzaot.CurrentCell = f.dtgHotzaot.Rows(1).Cells(2)
                                                 HosefTshuva(MsgBoxResult.Yes)
                                                 f.btnDelete.PerformClick()
                                                 Shurot = f.dtgHotzaot.Rows.Count
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaDelete)

                  Assert.Contains("עבור: תיקון מעלית", Hodaot(0))
                  Assert.Contains("בסכום של: 900.00", Hodaot(0))
                  Assert.Equal("המחיקה בוצעה בהצלחה", Hodaot(1))
                  Assert.Equal({"גנן"}, Shailta("SELECT Sapak FROM tblHotzaot").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
                  Assert.Equal(1, Shurot)
              End Sub)
    End Sub

    <Fact>
    Public Sub MechikatHotzaaBeTshuvatLoMashiraOta()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year, 2, 1), 200)
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 HosefTshuva(MsgBoxResult.No)
                                                 f.btnDelete.PerformClick()
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaDelete)

                  Assert.Equal("פעולת מחיקת ההוצאה בוטלה", Hodaot(1))
                  Assert.Equal(1, Shailta("SELECT * FROM tblHotzaot").Rows.Count)
              End Sub)
    End Sub

    <Fact>
    Public Sub BliHotzaotEinKaftorMechika()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Nir As Boolean = True
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 Nir = f.btnDelete.Visible
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaDelete)

                  Assert.False(Nir)
              End Sub)
    End Sub

    <Fact>
    Public Sub ReshimatHotzaotShelHaTkufaMetzumtzemetBaChipusVeNidpeset()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year, 2, 1), 200)
                  HotzaaKayemet("שונות", "מעליות בע""מ", "תיקון מעלית", "המחאה", New Date(Today.Year, 4, 1), 900)
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year - 1, 12, 31), 70)
                  HotzaaKayemet("שונות", "גנן", "גינון", "מזומן", New Date(Today.Year, 3, 1), 55, NechesIdChoose + 1)
                  Dim Kol, Chipus As String(), Koteret As String = Nothing, Nir As Boolean, Hadpasa As DataTable = Nothing, Parametrim As String() = Nothing
                  KsheYiftach(Of frmReview)(Sub(f)
                                                Nir = f.rpvHotzaot.Visible
                                                Hadpasa = CType(f.rpvHotzaot.LocalReport.DataSources(0).Value, DataTable)
                                                Parametrim = f.rpvHotzaot.lstParameters.Items.Cast(Of String).ToArray()
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 Koteret = f.lblPeula.Text
                                                 Kol = {f.lblCount.Text, f.lblSachSchum.Text}
                                                 f.txtSearch.Text = "מעלית"
                                                 Chipus = {f.lblCount.Text, f.lblSachSchum.Text}
                                                 f.btnPrintHotzaotList.PerformClick()
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaotList)

                  Assert.Equal({"2", "1,100.00"}, Kol)
                  Assert.Equal({"1", "900.00"}, Chipus)
                  Assert.Equal("רשימת הוצאות מתאריך: 01/01/" & Today.Year & " עד 31/12/" & Today.Year & " ממויין לפי תאריכי פרעון", Koteret)
                  Assert.True(Nir)
                  Assert.Equal(4, ReviewIndicator)
                  Assert.Equal(1, Hadpasa.Rows.Count)
                  Assert.Equal({"01/04/" & Today.Year, "מעליות בע""מ", "תיקון מעלית", "900.00"},
                               {"Pdate", "Sapak", "Perut", "Schum"}.Select(Function(c) Hadpasa.Rows(0)(c).ToString()))
                  Assert.Contains("Title: " & Koteret, Parametrim)
                  Assert.Contains("SachSchum: 900.00", Parametrim)
                  Assert.Contains("SachPeulot: 1", Parametrim)
                  Assert.Contains("Address: הרצל 10", Parametrim)
              End Sub)
    End Sub

    <Fact>
    Public Sub DochHachnasotVeHotzaotSoferEtHaHotzaotLefiSugVeOfenTashlum()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Pkuda("INSERT INTO tblSugHotzaa (NechesId, SugHotzaa) VALUES (?, ?)", NechesIdChoose, "חשמל")
                  KsheYiftach(Of frmHotzaot)(Sub(f)
                                                 For Each h In {({"חשמל", "המחאה", "350"}), ({"חשמל", "תשלום מחשבון", "100"}), ({"שונות", "מזומן", "50"})}
                                                     f.cmbSugHotzaa.Text = h(0)
                                                     f.cmbOfenTashlum.Text = h(1)
                                                     f.txtSchum.Text = h(2)
                                                     f.btnSave.PerformClick()
                                                 Next
                                                 f.Close()
                                             End Sub)
                  PtachHotzaot(Rashi, Rashi.btnHotzaaAdd)
                  Dim LefiSug As String() = Nothing, LefiOfen As String() = Nothing
                  KsheYiftach(Of frmDochIncomeExpense)(Sub(f)
                                                           LefiSug = f.dtgHotzaot.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(0).Value.ToString() & "=" & r.Cells(1).Value.ToString()).OrderBy(Function(s) s).ToArray()
                                                           LefiOfen = {f.lblSachSchumHotzaa.Text, f.lblOutSachMezuman.Text, f.lblOutKamutChecks.Text, f.lblOutSachChecks.Text,
                                                                       f.lblOutKamutTcheshbon.Text, f.lblOutSachTcheshbon.Text, f.lblOutKamutKeva.Text}
                                                           f.Close()
                                                       End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnDochIncomeExpense.PerformClick()

                  Assert.Equal({"חשמל=450", "שונות=50"}, LefiSug)
                  Assert.Equal({"500.00", "50.00", "1", "350.00", "1", "100.00", "0"}, LefiOfen)
              End Sub)
    End Sub

End Class
