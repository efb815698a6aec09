''' <summary>The income and expense report of a period, and the committee's bank details and opening balance.</summary>
Public Class DochTests

    Private Shared Sub PtachDoch(Rashi As frmMain, peula As Action(Of frmDochIncomeExpense))
        KsheYiftach(Of frmDochIncomeExpense)(Sub(f)
                                                 peula(f)
                                                 f.Close()
                                             End Sub)
        Rashi.btnMaazan.PerformClick()
        Rashi.btnDochIncomeExpense.PerformClick()
    End Sub

    Private Shared Function Reshet(dtg As DataGridView) As String()
        Return dtg.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Format("{0}={1}", r.Cells(0).Value, r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub DochHachnasotVeHotzaotLefiSugVeOfenTashlumImYitratPtichaVeHadpasa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Shana As Integer = Today.Year
                  Dim Herzl = NechesIdChoose
                  For Each Takbul In {"ועד בית|מזומן|300", "ועד בית|המחאה|200", "חניה|אשראי|150"}
                      Dim k = Takbul.Split("|"c)
                      Pkuda("INSERT INTO tblTakbulim (NechesId, DayarId, Pdate, SugTakbul, OfenTashlum, Schum) VALUES (?, 1, ?, ?, ?, ?)", Herzl, Shana & "-03-10 00:00:00", k(0), k(1), CDbl(k(2)))
                  Next
                  Pkuda("INSERT INTO tblTakbulim (NechesId, DayarId, Pdate, SugTakbul, OfenTashlum, Schum) VALUES (?, 1, ?, 'ועד בית', 'מזומן', 999)", Herzl, (Shana - 1) & "-12-31 00:00:00")
                  For Each Hotzaa In {"שונות|מזומן|100", "ניקיון|הוראת קבע|80", "ניקיון|תשלום מחשבון|20"}
                      Dim k = Hotzaa.Split("|"c)
                      Pkuda("INSERT INTO tblHotzaot (NechesId, Pdate, SugHotzaa, OfenTashlum, Schum) VALUES (?, ?, ?, ?, ?)", Herzl, Shana & "-03-20 00:00:00", k(0), k(1), CDbl(k(2)))
                  Next

                  Dim Doch As Tuple(Of List(Of String), DataTable) = Nothing
                  PtachDoch(Rashi, Sub(f)
                                       Assert.Equal("01/01/" & Shana, f.txtFrom.Text)
                                       Assert.Equal("31/12/" & Shana, f.txtTo.Text)
                                       Assert.Equal({"ועד בית=500", "חניה=150"}, Reshet(f.dtgTakbulim))
                                       Assert.Equal({"ניקיון=100", "שונות=100"}, Reshet(f.dtgHotzaot))
                                       Assert.Equal("650.00", f.lblSachSchumTakbulim.Text)
                                       Assert.Equal("200.00", f.lblSachSchumHotzaa.Text)
                                       Assert.Equal({"300.00", "1", "200.00", "1", "150.00"}, {f.lblIncomeSachMezuman.Text, f.lblIncomeKamutChecks.Text,
                                                     f.lblIncomeSachChecks.Text, f.lblIncomeKamutAshray.Text, f.lblIncomeSachAshray.Text})
                                       Assert.Equal({"100.00", "1", "80.00", "1", "20.00"}, {f.lblOutSachMezuman.Text, f.lblOutKamutKeva.Text,
                                                     f.lblOutSachKeva.Text, f.lblOutKamutTcheshbon.Text, f.lblOutSachTcheshbon.Text})
                                       ' The first run opened the account today, with 0: it is in this year's report.
                                       Assert.True(f.lblRemarkDoch.Visible)
                                       Assert.Equal("450.00", f.lblSikumKolel.Text)

                                       f.txtBankNum.Text = "12"
                                       f.txtSnifNum.Text = "345"
                                       f.txtCheshbonNum.Text = "678901"
                                       f.txtPtichaDate.Value = New Date(Shana, 1, 15)
                                       f.txtItratPticha.Text = ""
                                       Hakled(f.txtItratPticha, "1o00o")
                                       Assert.Equal("100", f.txtItratPticha.Text)
                                       f.btnCheshbonBankDetailsUpdate.PerformClick()
                                       Assert.True(f.lblRemarkDoch.Visible)
                                       Assert.Equal("550.00", f.lblSikumKolel.Text)
                                       Assert.Equal(Drawing.Color.Blue, f.lblSikumKolel.ForeColor)

                                       ' From February the opening balance of January 15 is left out.
                                       f.txtFrom.Value = New Date(Shana, 2, 1)
                                       f.btnShow.PerformClick()
                                       Assert.False(f.lblRemarkDoch.Visible)
                                       Assert.Equal("450.00", f.lblSikumKolel.Text)

                                       f.txtFrom.Value = New Date(Shana, 1, 1)
                                       f.btnShow.PerformClick()
                                       KsheYiftach(Of frmReview)(Sub(t)
                                                                     Doch = MaShenitan(t)
                                                                     t.Close()
                                                                 End Sub)
                                       f.btnPrint.PerformClick()
                                   End Sub)

                  Assert.Equal({"פרטי חשבון בנק הועד עודכנו בהצלחה"}, Hodaot)
                  Dim Cheshbon = Shailta("SELECT ItratPticha, PtichaDate, BankNum, SnifNum, CheshbonNum FROM tblVcheshbon WHERE NechesId = ?", Herzl).Rows.Cast(Of DataRow).Single()
                  Assert.Equal({100.0, New Date(Shana, 1, 15), "12", "345", "678901"},
                               {Cheshbon(0), CDate(Cheshbon(1)), Cheshbon(2), Cheshbon(3), Cheshbon(4)})
                  Assert.Contains("Address: הרצל 10", Doch.Item1)
                  Assert.Contains("FromDate: 01/01/" & Shana, Doch.Item1)
                  Assert.Contains("SachSchumIn: 650.00", Doch.Item1)
                  Assert.Contains("SachSchumOut: 200.00", Doch.Item1)
                  Assert.Contains("PtichaDate: הדוח כולל יתרת פתיחה מתאריך 15/01/" & Shana, Doch.Item1)
                  Assert.Contains("ItratPticha: בסך של 100", Doch.Item1)
                  Assert.Contains("SikumKolel: 550.00", Doch.Item1)
                  Assert.Equal({"ניקיון|100.00|ועד בית|500.00", "שונות|100.00|חניה|150.00"},
                               Doch.Item2.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
              End Sub)
    End Sub

    <Fact>
    Public Sub PirteyBankChaserimNidchim()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  PtachDoch(Rashi, Sub(f)
                                       f.txtBankNum.Text = "12"
                                       f.txtSnifNum.Text = ""
                                       f.txtCheshbonNum.Text = "678901"
                                       f.btnCheshbonBankDetailsUpdate.PerformClick()
                                       f.txtSnifNum.Text = "345"
                                       f.txtItratPticha.Text = ""
                                       f.btnCheshbonBankDetailsUpdate.PerformClick()
                                   End Sub)
                  Assert.Equal({"לא ניתן לבצע פעולה זו מאחר ואחד מפרטי הבנק ריק", "לא ניתן לבצע פעולה זו מאחר ולא צויין סכום יתרת פתיחה"}, Hodaot)
                  Assert.Equal("0", Shailta("SELECT BankNum FROM tblVcheshbon WHERE NechesId = ?", NechesIdChoose).Rows(0)(0))
              End Sub)
    End Sub

End Class
