''' <summary>The balance section's bank reconciliation and deposits reports, for March 2025.</summary>
Public Class BankTests

    ''' <summary>
    ''' The account (opening balance 1,000), tenant כהן in flat 3, five receipts and four expenses
    ''' around March 2025, in each payment method the reports sort by.
    ''' </summary>
    Private Sub HachenTnuot()
        Dim NechesId = Shailta("SELECT NechesId FROM tblNeches").Rows(0)(0)
        Pkuda("UPDATE tblVcheshbon SET BankNum = '12', SnifNum = '345', CheshbonNum = '678901', ItratPticha = 1000, PtichaDate = '2025-01-01 00:00:00' WHERE NechesId = ?", NechesId)
        Pkuda("INSERT INTO tblDayarim (NechesId, DiraNum, Lname) VALUES (?, 3, 'כהן')", NechesId)
        Dim DayarId = Shailta("SELECT DayarId FROM tblDayarim WHERE Lname = 'כהן'").Rows(0)(0)
        Dim Takbul = Sub(ofen As String, tdate As String, pdate As String, check As String, schum As Double)
                         Pkuda("INSERT INTO tblTakbulim (NechesId, DayarId, Tdate, SugTakbul, OfenTashlum, Perut, CheckNum, BankNum, SnifNum, CheshbonNum, Pdate, Schum) " &
                               "VALUES (?, ?, ?, 'דמי ועד', ?, 'מרץ', ?, '10', '20', '30', ?, ?)", NechesId, DayarId, tdate & " 00:00:00", ofen, check, pdate & " 00:00:00", schum)
                     End Sub
        Takbul("המחאה", "2025-02-20", "2025-03-01", "1001", 500)
        Takbul("מזומן", "2025-03-10", "2025-03-10", "", 200)
        Takbul("ה.בנקאית", "2025-03-31", "2025-03-31", "", 300)
        Takbul("המחאה", "2025-03-15", "2025-04-05", "1003", 400)
        Takbul("המחאה", "2025-03-20", "2025-03-20", "1002", 250)
        Dim Hotzaa = Sub(ofen As String, pdate As String, sapak As String, schum As Double)
                         Pkuda("INSERT INTO tblHotzaot (NechesId, Hdate, SugHotzaa, Perut, OfenTashlum, Pdate, Sapak, Schum) VALUES (?, ?, 'שונות', 'מרץ', ?, ?, ?, ?)",
                               NechesId, pdate & " 00:00:00", ofen, pdate & " 00:00:00", sapak, schum)
                     End Sub
        Hotzaa("המחאה", "2025-02-28", "גנן", 90)
        Hotzaa("הוראת קבע", "2025-03-05", "חברת ניקיון", 150)
        Hotzaa("מזומן", "2025-03-06", "שרברב", 80)
        Hotzaa("תשלום מחשבון", "2025-03-25", "חברת חשמל", 120)
    End Sub

    ''' <summary>The grid's rows as the screen shows them, the named cells of each joined by " | ".</summary>
    Private Function ShurotBaMasach(dtg As DataGridView, ParamArray amudot() As String) As List(Of String)
        Return dtg.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" | ", amudot.Select(Function(a) CStr(r.Cells(a).FormattedValue)))).ToList()
    End Function

    Private Sub BechrTkufa(from As DateTimePicker, [to] As DateTimePicker, kaftor As Button, shana As Integer)
        from.Value = New Date(shana, 3, 1)
        [to].Value = New Date(shana, 3, 31)
        kaftor.PerformClick()
    End Sub

    <Fact>
    Public Sub HatamatBankMeatzevetItraVeNishletLeHadpasa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HachenTnuot()
                  Dim Shurot As List(Of String) = Nothing, Sachim As String() = Nothing, Heshbon As String = Nothing
                  Dim Parametrim As List(Of String) = Nothing, ShurotHadpasa As List(Of String) = Nothing, BankNireh As Boolean
                  KsheYiftach(Of frmReview)(Sub(f)
                                                BankNireh = f.rpvBank.Visible
                                                Parametrim = f.rpvBank.lstParameters.Items.Cast(Of String).ToList()
                                                ShurotHadpasa = ShurotBaMasach(f.rpvBank.dtgNetunim, "Pdate", "Shem", "SchumIn", "SchumOut")
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmBank)(Sub(f)
                                              BechrTkufa(f.txtFrom, f.txtTo, f.btnShow, 2025)
                                              Shurot = ShurotBaMasach(f.dtgBank, "Pdate", "Shem", "OfenTashlum", "SchumIn", "SchumOut")
                                              Heshbon = String.Join(" ", f.lblBankNum.Text, f.lblSnifNum.Text, f.lblCheshbonNum.Text, f.lblItratPticha.Text, f.lblPtichaDate.Text)
                                              Sachim = {f.lblSachSchumIn.Text, f.lblSachSchumOut.Text, f.lblItraSofit.Text}
                                              f.btnPrint.PerformClick()
                                              f.Close()
                                          End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnDochBank.PerformClick()

                  Assert.Equal("12 345 678901 910.00 01/01/2025", Heshbon)
                  Assert.Equal({"01/03/2025 | כהן | המחאה | 500.00 | ",
                                "05/03/2025 | חברת ניקיון | הוראת קבע |  | 150.00",
                                "20/03/2025 | כהן | המחאה | 250.00 | ",
                                "25/03/2025 | חברת חשמל | תשלום מחשבון |  | 120.00",
                                "31/03/2025 | כהן | ה.בנקאית | 300.00 | "}, Shurot)
                  Assert.Equal({"1,050.00", "270.00", "1,690.00"}, Sachim)
                  Assert.True(BankNireh)
                  Assert.Equal({"01/03/2025 | כהן | 500.00 | ", "05/03/2025 | חברת ניקיון |  | 150.00", "20/03/2025 | כהן | 250.00 | ",
                                "25/03/2025 | חברת חשמל |  | 120.00", "31/03/2025 | כהן | 300.00 | "}, ShurotHadpasa)
                  Assert.Superset(New HashSet(Of String) From {"FromDate: 01/03/2025", "ToDate: 31/03/2025", "BankNum: 12", "ItratPticha: 910.00",
                                                             "SachSchumIn: 1,050.00", "SachSchumOut: 270.00", "ItraSofit: 1,690.00"}, Parametrim.ToHashSet())
              End Sub)
    End Sub

    <Fact>
    Public Sub HafkadotSofrotMezumanVeHamchaotVeNishlachotLeHadpasa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HachenTnuot()
                  Dim Shurot As List(Of String) = Nothing, Sachim As String() = Nothing
                  Dim Parametrim As List(Of String) = Nothing, ShurotHadpasa As List(Of String) = Nothing, HafkadotNireh As Boolean
                  KsheYiftach(Of frmReview)(Sub(f)
                                                HafkadotNireh = f.rpvHafkadot.Visible
                                                Parametrim = f.rpvHafkadot.lstParameters.Items.Cast(Of String).ToList()
                                                ShurotHadpasa = ShurotBaMasach(f.rpvHafkadot.dtgNetunim, "Pdate", "DiraNum", "Shem", "CheckNum", "SchumIn")
                                                f.Close()
                                            End Sub)
                  KsheYiftach(Of frmHafkadot)(Sub(f)
                                                  BechrTkufa(f.txtFrom, f.txtTo, f.btnShow, 2025)
                                                  Shurot = ShurotBaMasach(f.dtgHafkadot, "Pdate", "DiraNum", "Lname", "OfenTashlum", "CheckNum", "BankNum", "SnifNum", "CheshbonNum", "Schum")
                                                  Sachim = {f.lblSachMezuman.Text, f.lblKamutChecks.Text, f.lblSachChecks.Text, f.lblSachSchum.Text}
                                                  f.btnPrint.PerformClick()
                                                  f.Close()
                                              End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnHafkadot.PerformClick()

                  Assert.Equal({"01/03/2025 | 3 | כהן | המחאה | 1001 | 10 | 20 | 30 | 500.00",
                                "20/03/2025 | 3 | כהן | המחאה | 1002 | 10 | 20 | 30 | 250.00",
                                "10/03/2025 | 3 | כהן | מזומן |  | 10 | 20 | 30 | 200.00"}, Shurot)
                  Assert.Equal({"200.00", "2", "750.00", "950.00"}, Sachim)
                  Assert.True(HafkadotNireh)
                  Assert.Equal({"01/03/2025 | 3 | כהן | 1001 | 500.00", "20/03/2025 | 3 | כהן | 1002 | 250.00", "10/03/2025 | 3 | כהן |  | 200.00"}, ShurotHadpasa)
                  Assert.Superset(New HashSet(Of String) From {"FromDate: 01/03/2025", "ToDate: 31/03/2025", "CheshbonNum: 678901", "SachMezuman: 200.00",
                                                             "KamutChecks: 2", "SachChecks: 750.00", "SachSchum: 950.00"}, Parametrim.ToHashSet())
              End Sub)
    End Sub

    <Fact>
    Public Sub TkufaReikaMatzigaReshimaReikaVeEfes()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HachenTnuot()
                  Dim Bank As String() = Nothing, Hafkadot As String() = Nothing
                  KsheYiftach(Of frmBank)(Sub(f)
                                              BechrTkufa(f.txtFrom, f.txtTo, f.btnShow, 2024)
                                              Bank = {CStr(f.dtgBank.Rows.Count), f.lblSachSchumIn.Text, f.lblSachSchumOut.Text, f.lblItraSofit.Text}
                                              f.Close()
                                          End Sub)
                  KsheYiftach(Of frmHafkadot)(Sub(f)
                                                  BechrTkufa(f.txtFrom, f.txtTo, f.btnShow, 2024)
                                                  Hafkadot = {CStr(f.dtgHafkadot.Rows.Count), f.lblSachMezuman.Text, f.lblKamutChecks.Text, f.lblSachChecks.Text, f.lblSachSchum.Text}
                                                  f.Close()
                                              End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnDochBank.PerformClick()
                  Rashi.btnHafkadot.PerformClick()

                  Assert.Equal({"0", "0.00", "0.00", "0.00"}, Bank)
                  Assert.Equal({"0", "0.00", "0", "0.00", "0.00"}, Hafkadot)
              End Sub)
    End Sub

    <Fact>
    Public Sub TkufaAchreyHaPtichaKolletBaItraTnuotShelifneha()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HachenTnuot()
                  Dim Itrot As String() = Nothing
                  KsheYiftach(Of frmBank)(Sub(f)
                                              f.txtFrom.Value = New Date(2025, 4, 1)
                                              f.txtTo.Value = New Date(2025, 12, 31)
                                              f.btnShow.PerformClick()
                                              Itrot = {f.lblItratPticha.Text, f.lblItraSofit.Text}
                                              f.Close()
                                          End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnDochBank.PerformClick()

                  Assert.Equal({"1,690.00", "2,090.00"}, Itrot)
              End Sub)
    End Sub

End Class
