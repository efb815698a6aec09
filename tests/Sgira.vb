Imports System.IO

''' <summary>
''' The close of the program ends its process (End), so the close is run in a process of its own:
''' this test assembly started as a program, which opens the program and closes its main window.
''' </summary>
Public Module Sgira

    Sub Main(args() As String)
        Console.OutputEncoding = Text.Encoding.UTF8
        Harez(Sub()
                  Dim Rashi = If(args(0) = "rishona", KnisaRishona(), PtachTochna())
                  Pkuda("UPDATE tblEntries SET ExitTime = '--:--'")
                  Rashi.Close()
              End Sub)
    End Sub

End Module

Public Class SgiraTests

    Private Shared Function SgorEtHaTochna(matzav As String) As String
        Dim Gibuy As String = Path.Combine(Tikia, "GibuyKavua")
        If Directory.Exists(Gibuy) Then Directory.Delete(Gibuy, True)
        Dim Hafala As New ProcessStartInfo("mono", """" & GetType(Sgira).Assembly.Location & """ " & matzav) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using Tahalich = Process.Start(Hafala)
            Dim Plet As String = Tahalich.StandardOutput.ReadToEnd()
            Assert.True(Tahalich.WaitForExit(120000))
            Assert.Single(Directory.GetFiles(Gibuy, "NovDb.mdb", SearchOption.AllDirectories))
            Dim Knisot = Shailta("SELECT ExitTime FROM tblEntries")
            Assert.Matches("^\d\d:\d\d$", CStr(Knisot.Rows(Knisot.Rows.Count - 1)("ExitTime")))
            Return Plet
        End Using
    End Function

    <Fact>
    Public Sub SgiraKotevetZmanGoveretVeOmeretToda()
        Assert.Contains("תודה שהשתמשתם בתוכנה נ.ו.ב - ניהול ועד בית", SgorEtHaTochna("meucheret"))
    End Sub

    <Fact>
    Public Sub SgiraRishonaAvraEtShlavYetziratHaKesher()
        Assert.Contains("תודה שהשתמשתם בתוכנה נ.ו.ב - ניהול ועד בית", SgorEtHaTochna("rishona"))
        Assert.Equal(1, Shailta("SELECT * FROM tblEntries").Rows.Count)
    End Sub

End Class
