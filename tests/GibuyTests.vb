Imports System.IO
Imports System.Reflection

''' <summary>The backup: a folder is chosen and the data file is copied into a dated folder in it.</summary>
Public Class GibuyTests

    ''' <summary>
    ''' When the folder dialog opens (under Mono a form of its own, CommonDialog's DialogForm),
    ''' picks the folder in it and presses its OK.
    ''' </summary>
    Private Shared Sub KsheTivchar(tikiya As String)
        Const Pnimi As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim Tofes As Type = GetType(CommonDialog).GetNestedType("DialogForm", BindingFlags.NonPublic)
        Dim Bchira As Action(Of Form) = Sub(f)
                                            CType(Tofes.GetField("owner", Pnimi).GetValue(f), FolderBrowserDialog).SelectedPath = tikiya
                                            CType(f.AcceptButton, Button).PerformClick()
                                        End Sub
        GetType(Ozer).GetMethod("KsheYiftach").MakeGenericMethod(Tofes).Invoke(Nothing, {Bchira})
    End Sub

    <Fact>
    Public Sub GibuyMaatikEtNovDbLeTikiyaMetuarechetBaTikiyaShenivchara()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Yaad As String = Path.Combine(Path.GetTempPath(), "gibuy-" & Guid.NewGuid().ToString("N"))
                  Directory.CreateDirectory(Yaad)
                  Try
                      KsheYiftach(Of frmGibuy)(Sub(f)
                                                   Assert.False(f.btnGibuy.Enabled)
                                                   KsheTivchar(Yaad)
                                                   f.btnDirectoryChoose.PerformClick()
                                                   Assert.Equal(Yaad, f.txtDirectoryDestination.Text)
                                                   Assert.True(f.btnGibuy.Enabled)
                                                   f.btnGibuy.PerformClick()
                                               End Sub)
                      Rashi.btnShonot.PerformClick()
                      Rashi.btnGibuy.PerformClick()
                      Assert.Equal({"הגיבוי בוצע בהצלחה"}, Hodaot)
                      Dim Tikiya As String = Directory.GetDirectories(Yaad).Single()
                      Assert.Matches("^GibuyNov-" & Today.Day & "-" & Today.Month & "-" & Today.Year & "-\d\d-\d\d-\d\d$", Path.GetFileName(Tikiya))
                      Assert.Equal(File.ReadAllBytes(NovDb), File.ReadAllBytes(Path.Combine(Tikiya, "NovDb.mdb")))
                      Assert.Single(Directory.GetFileSystemEntries(Path.GetTempPath(), Path.GetFileName(Yaad) & "*"))
                  Finally
                      Directory.Delete(Yaad, True)
                  End Try
              End Sub)
    End Sub

End Class
