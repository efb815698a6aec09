''' <summary>The change of the login password.</summary>
Public Class SismaTests

    Private Shared Sub PtachSisma(Rashi As frmMain, peula As Action(Of frmSismaUpdate))
        KsheYiftach(Of frmSismaUpdate)(peula)
        Rashi.btnShonot.PerformClick()
        Rashi.btnSisma.PerformClick()
    End Sub

    <Fact>
    Public Sub SismaChadashaNishmeretVehaKnisaHabaaMekabeletOta()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Nochechit As String = Nothing
                  PtachSisma(Rashi, Sub(f)
                                        Nochechit = f.lblSismaCurrent.Text
                                        f.txtNewSisma.Text = "5678"
                                        f.btnSaveNewSisma.PerformClick()
                                    End Sub)
                  Assert.Equal("1234", Nochechit)
                  Assert.Equal({"שמירת הסיסמא החדשה בוצעה בהצלחה"}, Hodaot)
                  Assert.Equal("5678", Shailta("SELECT PasValid FROM tblUser").Rows(0)(0))

                  For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                      f.Dispose()
                  Next
                  Hodaot.Clear()
                  Dim Tofes = Knisa("1234")
                  Assert.Equal({"סיסמא שגויה. נסה שוב"}, Hodaot)
                  Assert.NotEqual("הסיסמא שלך היא: 1234", Tofes.lblSismaKoteret.Text)
                  Assert.False(VaadBait.My.MyProject.Forms.frmMain.Visible)
                  Tofes.txtNewSisma.Text = "5678"
                  Tofes.btnSaveNewSisma.PerformClick()
                  Assert.True(VaadBait.My.MyProject.Forms.frmMain.Visible)
              End Sub)
    End Sub

    <Fact>
    Public Sub SismaRekaO1234Nidcheit()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  PtachSisma(Rashi, Sub(f)
                                        f.txtNewSisma.Text = ""
                                        f.btnSaveNewSisma.PerformClick()
                                        f.txtNewSisma.Text = "1234"
                                        f.btnSaveNewSisma.PerformClick()
                                        Assert.Equal("", f.txtNewSisma.Text)
                                        f.Close()
                                    End Sub)
                  Assert.Equal({"לא הוקלדה סיסמא", "לא ניתן להגדיר סיסמא זו. נא הקלד סיסמא שונה"}, Hodaot)
                  Assert.Equal("1234", Shailta("SELECT PasValid FROM tblUser").Rows(0)(0))
              End Sub)
    End Sub

End Class
