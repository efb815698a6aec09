''' <summary>Reminders: add one, list the open, done and all, search, tick one done.</summary>
Public Class TizkorotTests

    Private Shared Function Reshima(f As frmTizkorot) As String()
        Return f.dtgTizkoret.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("Tizkoret").Value)).ToArray()
    End Function

    <Fact>
    Public Sub HosafatTizkoretReshimotChipusVeSimunBitzua()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  ' Another property's reminder is in none of the lists.
                  Pkuda("INSERT INTO tblTizkoret (NechesId, Tdate, Ttime, Tizkoret) VALUES (?, '2026-05-01 00:00:00', '2026-05-01 08:00:00', 'של נכס אחר')", NechesIdChoose + 1)
                  KsheYiftach(Of frmTizkorot)(
                      Sub(f)
                          Assert.True(f.optLoButza.Checked)
                          f.txtTDate.Value = New Date(2026, 5, 1)
                          f.txtTTime.Text = "09:30"
                          f.txtTizkoret.Text = "לתקן את המשאבה"
                          f.btnSaveTizkoret.PerformClick()
                          Assert.Equal("", f.txtTizkoret.Text)
                          f.txtTDate.Value = New Date(2026, 6, 1)
                          f.txtTizkoret.Text = "לשלם לגנן"
                          f.btnSaveTizkoret.PerformClick()
                          Assert.Equal({"לשלם לגנן", "לתקן את המשאבה"}, Reshima(f))

                          LechatzTa(f.dtgTizkoret, 4, ShuraShel(f.dtgTizkoret, "Tizkoret", "לתקן את המשאבה"))
                          f.optButza.Checked = True
                          Assert.Equal({"לתקן את המשאבה"}, Reshima(f))
                          f.optLoButza.Checked = True
                          Assert.Equal({"לשלם לגנן"}, Reshima(f))
                          f.optHakol.Checked = True
                          Assert.Equal({"לשלם לגנן", "לתקן את המשאבה"}, Reshima(f))
                          f.txtSearch.Text = "גנן"
                          Assert.Equal({"לשלם לגנן"}, Reshima(f))
                          f.Close()
                      End Sub)
                  Rashi.btnMesimot.PerformClick()

                  Dim Tizkorot = Shailta("SELECT NechesId, Tdate, Ttime, Butza FROM tblTizkoret WHERE Tizkoret = 'לתקן את המשאבה'").Rows.Cast(Of DataRow).Single()
                  Assert.Equal(NechesIdChoose, CLng(Tizkorot("NechesId")))
                  Assert.Equal(New Date(2026, 5, 1), CDate(Tizkorot("Tdate")))
                  Assert.Equal("09:30", CDate(Tizkorot("Ttime")).ToString("HH:mm"))
                  Assert.True(CBool(Tizkorot("Butza")))
                  Assert.False(CBool(Shailta("SELECT Butza FROM tblTizkoret WHERE Tizkoret = 'לשלם לגנן'").Rows(0)(0)))
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    <Fact>
    Public Sub ChipusLefiTaarichVeLefiShaa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Pkuda("INSERT INTO tblTizkoret (NechesId, Tdate, Ttime, Tizkoret) VALUES (?, '2026-12-18 00:00:00', '2026-05-01 09:30:00', 'לתקן את המשאבה')", NechesIdChoose)
                  Pkuda("INSERT INTO tblTizkoret (NechesId, Tdate, Ttime, Tizkoret) VALUES (?, '2026-11-03 00:00:00', '2026-05-01 17:45:00', 'לשלם לגנן')", NechesIdChoose)
                  KsheYiftach(Of frmTizkorot)(
                      Sub(f)
                          f.txtSearch.Text = "18/12"
                          Assert.Equal({"לתקן את המשאבה"}, Reshima(f))
                          f.txtSearch.Text = "17:45"
                          Assert.Equal({"לשלם לגנן"}, Reshima(f))
                          f.Close()
                      End Sub)
                  Rashi.btnMesimot.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub TizkoretRekaNidcheitVeSofNisayonMastirShmira()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  KsheYiftach(Of frmTizkorot)(Sub(f)
                                                  Assert.True(f.btnSaveTizkoret.Visible)
                                                  f.txtTizkoret.Text = ""
                                                  f.btnSaveTizkoret.PerformClick()
                                                  f.Close()
                                              End Sub)
                  Rashi.btnMesimot.PerformClick()
                  Assert.Equal({"נא הקלד משימה חדשה"}, Hodaot)
                  Assert.Equal(0, Shailta("SELECT * FROM tblTizkoret").Rows.Count)

                  ' A Demo whose 30 days ended ten days ago.
                  Try
                      For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                          f.Dispose()
                      Next
                      Pkuda("UPDATE tblUser SET RegStartDate = ?, RegEndDate = ?",
                            Today.AddDays(-40).ToString("yyyy-MM-dd HH:mm:ss"), Today.AddDays(-10).ToString("yyyy-MM-dd HH:mm:ss"))
                      Knisa("1234")
                      Dim Shamur As Boolean = True
                      KsheYiftach(Of frmTizkorot)(Sub(f)
                                                      Shamur = f.btnSaveTizkoret.Visible
                                                      f.Close()
                                                  End Sub)
                      VaadBait.My.MyProject.Forms.frmMain.btnMesimot.PerformClick()
                      Assert.False(Shamur)
                  Finally
                      Matzav = 0
                  End Try
              End Sub)
    End Sub

End Class
