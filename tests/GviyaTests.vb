''' <summary>The annual collection: each flat's dues for a year, its paid months and its balance.</summary>
Public Class GviyaTests

    Private Shared Function Shurot(dtg As DataGridView) As List(Of DataGridViewRow)
        Return dtg.Rows.Cast(Of DataGridViewRow).ToList()
    End Function

    <Fact>
    Public Sub GviyaShnatitMatzigaChovotSinunChayavimSimunChodeshVeHadpasa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Shana As Integer = Today.Year
                  Dim Herzl = NechesIdChoose
                  Pkuda("INSERT INTO tblDayarim (NechesId, DiraNum, Lname) VALUES (?, 2, 'לוי')", Herzl)
                  Dim Dayar1 = Shailta("SELECT DayarId FROM tblDayarim WHERE NechesId = ? AND DiraNum = 1", Herzl).Rows(0)(0)
                  Dim Dayar2 = Shailta("SELECT DayarId FROM tblDayarim WHERE NechesId = ? AND DiraNum = 2", Herzl).Rows(0)(0)
                  Pkuda("INSERT INTO tblGviya (NechesId, DiraNum, Shana, SchumShnati, Jan01, Feb02, Mar03) VALUES (?, 1, ?, 1200, 1, 1, 1)", Herzl, Shana)
                  Pkuda("INSERT INTO tblGviya (NechesId, DiraNum, Shana, SchumShnati, Jan01, Feb02, Mar03, Apr04, May05, Jun06, Jul07, Aug08, Sep09, Oct10, Nov11, Dec12) " &
                        "VALUES (?, 2, ?, 600, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1, 1)", Herzl, Shana)
                  Pkuda("INSERT INTO tblGviya (NechesId, DiraNum, Shana, SchumShnati) VALUES (?, 1, ?, 1200)", Herzl, Shana - 1)
                  For Each Takbul As Object() In {New Object() {Dayar1, Shana & "-02-01", 300}, New Object() {Dayar1, Shana & "-03-01", 200.5},
                                                 New Object() {Dayar1, (Shana - 1) & "-05-01", 1000}, New Object() {Dayar2, Shana & "-01-10", 600}}
                      Pkuda("INSERT INTO tblTakbulim (NechesId, DayarId, Pdate, SugTakbul, OfenTashlum, Schum) VALUES (?, ?, ?, 'ועד בית', 'מזומן', ?)",
                            Herzl, Takbul(0), Takbul(1) & " 00:00:00", Takbul(2))
                  Next

                  Dim Doch As Tuple(Of List(Of String), DataTable) = Nothing
                  KsheYiftach(Of frmGviya)(
                      Sub(f)
                          Dim r = Shurot(f.dtgGviya)
                          Assert.Equal(CLng(Shana), f.cmbShana.SelectedItem)
                          Assert.Equal({1, 2}, r.Select(Function(w) w.Cells("DiraNum").Value))
                          Assert.Equal({"פלוני", "לוי"}, r.Select(Function(w) w.Cells("Lname").Value))
                          Assert.Equal({1200.0, 600.0}, r.Select(Function(w) w.Cells("SchumShnati").Value))
                          ' 1200 less the 500.50 paid this year; last year's 1000 is not counted.
                          Assert.Equal({699.5, 0.0}, r.Select(Function(w) w.Cells("ChyuvItra").Value))
                          Assert.Equal({True, True, True, False}, {"Jan01", "Feb02", "Mar03", "Apr04"}.Select(Function(c) r(0).Cells(c).Value))

                          f.chkChayavim.Checked = True
                          Assert.Equal({1}, Shurot(f.dtgGviya).Select(Function(w) w.Cells("DiraNum").Value))
                          f.chkChayavim.Checked = False

                          LechatzTa(f.dtgGviya, f.dtgGviya.Columns("Apr04").Index, 0)
                          Assert.True(CBool(Shailta("SELECT Apr04 FROM tblGviya WHERE NechesId = ? AND DiraNum = 1 AND Shana = ?", Herzl, Shana).Rows(0)(0)))

                          f.cmbShana.SelectedItem = CLng(Shana - 1)
                          r = Shurot(f.dtgGviya)
                          Assert.Equal({1}, r.Select(Function(w) w.Cells("DiraNum").Value))
                          Assert.Equal(200.0, r(0).Cells("ChyuvItra").Value)

                          f.cmbShana.SelectedItem = CLng(Shana)
                          KsheYiftach(Of frmReview)(Sub(t)
                                                        Doch = MaShenitan(t)
                                                        t.Close()
                                                    End Sub)
                          f.btnPrint.PerformClick()
                          f.Close()
                      End Sub)
                  Rashi.btnMaazan.PerformClick()
                  Rashi.btnDochGviyaShnati.PerformClick()

                  Assert.Equal(1, Shailta("SELECT * FROM tblGviya WHERE Apr04 = 1 AND DiraNum = 1").Rows.Count)
                  Assert.Equal(699.5, Shailta("SELECT ChyuvItra FROM tblGviya WHERE DiraNum = 1 AND Shana = ?", Shana).Rows(0)(0))
                  Assert.Contains("Address: הרצל 10", Doch.Item1)
                  Assert.Contains("City: חיפה", Doch.Item1)
                  Assert.Contains("ShanaDoch: " & Shana, Doch.Item1)
                  Assert.Equal({"1", "2"}, Doch.Item2.Rows.Cast(Of DataRow).Select(Function(w) w("DiraNum")))
                  Assert.Equal({"699.50", "0.00"}, Doch.Item2.Rows.Cast(Of DataRow).Select(Function(w) w("ChyuvItra")))
                  Assert.Equal({"True", "True"}, Doch.Item2.Rows.Cast(Of DataRow).Select(Function(w) w("Apr04")))
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

End Class
