Public Class HadrachaTests

    <Fact>
    Public Sub KaftorHadrachaPotechAtHaMadrichHaKlali()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Koteret As String = Nothing, Ktovet As Uri = Nothing
                  KsheYiftach(Of frmVideo)(Sub(f)
                                               Koteret = f.lblPeula.Text
                                               Ktovet = f.wbrInternet.Url
                                               f.Close()
                                           End Sub)
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnVideo.PerformClick()
                  Assert.Equal("הדרכה כללית לשימוש בתוכנה נ.ו.ב", Koteret)
                  Assert.Equal(New Uri("https://vaadbait.example/webfiles/novprogrun/videosguide/nov.htm"), Ktovet)
              End Sub)
    End Sub

End Class
