Imports VaadBait.My

''' <summary>The start: the first run, the login, the main window's sections and the licence check.</summary>
Public Class HafalaTests

    <Fact>
    Public Sub KnisaRishonaShomeretRishayonDemoVeNechesChadash()
        Harez(Sub()
                  Dim Rashi = KnisaRishona()
                  Dim User = Shailta("SELECT ModoulType, PasValid, RegStartDate, RegEndDate FROM tblUser")
                  Assert.Equal(1, User.Rows.Count)
                  Assert.Equal("Demo", User.Rows(0)("ModoulType"))
                  Assert.Equal("1234", User.Rows(0)("PasValid"))
                  Assert.Equal(Today.AddDays(30), CDate(User.Rows(0)("RegEndDate")))
                  Assert.Equal(0, Shailta("SELECT * FROM tblNeches WHERE NechesId = 1 OR Address = 'רחוב הנכס 0'").Rows.Count)
                  Assert.Equal(0, Shailta("SELECT * FROM tblDayarim WHERE NechesId = 1").Rows.Count)
                  Assert.Equal(1, Shailta("SELECT * FROM tblNeches WHERE Address = 'הרצל 10' AND City = 'חיפה'").Rows.Count)
                  Assert.True(Rashi.Visible)
                  Assert.Equal("הרצל 10", Rashi.lblAddress.Text)
                  Assert.Equal("חיפה", Rashi.lblCity.Text)
                  Assert.Equal(Format(Today, "dd/MM/yyyy"), Rashi.lblDate.Text)
                  Assert.StartsWith("יום ", Rashi.lblDay.Text)
                  Assert.Equal("חינם ל 30 יום נסיון", Rashi.lblStatusTochna.Text)
                  Assert.Equal("נותרו עוד: 30 יום לשימוש בתוכנה", Rashi.lblSochenOrStatus.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub KnisaMeucheretMekabeletRakEtHaSisma()
        Harez(Sub()
                  HachanDb()
                  Dim Tofes = Knisa("4321")
                  Assert.Equal("הסיסמא שלך היא: 1234", Tofes.lblSismaKoteret.Text)
                  ' The administrator's code is this installation's setting, not a fixed one.
                  MySettings.Default("SismatMenahel") = "5791"
                  Tofes.txtNewSisma.Text = "2268"
                  Tofes.btnSaveNewSisma.PerformClick()
                  MySettings.Default.Reload()
                  Assert.Equal({"סיסמא שגויה. נסה שוב", "סיסמא שגויה. נסה שוב"}, Hodaot)
                  Assert.True(Tofes.Visible)
                  Assert.False(MyProject.Forms.frmMain.Visible)
                  Tofes.txtNewSisma.Text = "1234"
                  Tofes.btnSaveNewSisma.PerformClick()
                  Assert.True(MyProject.Forms.frmMain.Visible)
                  Assert.True(Tofes.IsDisposed)
              End Sub)
    End Sub

    <Fact>
    Public Sub KolKaftorMatzigEtHaLuachShelo()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Luchot As New Dictionary(Of Button, Control) From {
                      {Rashi.btnDayarim, Rashi.tlpDayarim}, {Rashi.btnTakbulim, Rashi.tlpTakbulim},
                      {Rashi.btnHotzaot, Rashi.tlpHotzaot}, {Rashi.btnNeches, Rashi.tlpNeches},
                      {Rashi.btnMaazan, Rashi.tlpMaazan}, {Rashi.btnShonot, Rashi.tlpShonot}}
                  For Each Kaftor In Luchot.Keys
                      Kaftor.PerformClick()
                      For Each Luach In Luchot.Values
                          Assert.Equal(Luach Is Luchot(Kaftor), Luach.Visible)
                      Next
                  Next
              End Sub)
    End Sub

    <Fact>
    Public Sub LuachDayarimShalemGamAchareiShonot()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Rashi.btnDayarim.PerformClick()
                  Dim Gova = Rashi.btnDayarNew.Height
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnDayarim.PerformClick()
                  Assert.Equal(Gova, Rashi.btnDayarNew.Height)
                  Assert.True(Rashi.tlpDayarim.Height > Gova)
                  Dim Niftach As Boolean
                  KsheYiftach(Of frmDayarim)(Sub(f)
                                                 Niftach = f.Visible
                                                 f.Close()
                                             End Sub)
                  Rashi.btnDayarNew.PerformClick()
                  Assert.True(Niftach)
              End Sub)
    End Sub

    <Fact>
    Public Sub BdikatHaRishayonOmedet()
        Harez(Sub()
                  HachanDb()
                  Pkuda("UPDATE tblEntries SET EnterDate = ?", Today.AddDays(2).ToString("yyyy-MM-dd HH:mm:ss"))
                  Assert.True(Knisa("1234").IsDisposed)
                  Assert.Contains(Hodaot, Function(h) h.Contains("התאריך במערכת ההפעלה שלך שגוי"))
                  Assert.False(MyProject.Forms.frmMain.Visible)

                  HachanDb()
                  Hodaot.Clear()
                  Pkuda("UPDATE tblUser SET ModoulType = 'Free'")
                  Assert.True(Knisa("1234").IsDisposed)
                  Assert.Contains(Hodaot, Function(h) h.Contains("נראה שמסד הנתונים נפרץ"))
                  Assert.False(MyProject.Forms.frmMain.Visible)
              End Sub)
    End Sub

End Class
