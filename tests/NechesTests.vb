''' <summary>Properties: choose the active one, add one, delete one with all that hangs on it.</summary>
Public Class NechesTests

    <Fact>
    Public Sub BchiratNechesMaavirEtHaChalonLaNechesHaNivchar()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Bialik = HosefNeches("ביאליק 5", "תל אביב")
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                LechatzTa(f.dtgNechasim, 1, ShuraShel(f.dtgNechasim, "Address", "ביאליק 5"))
                                                f.btnHafel.PerformClick()
                                            End Sub)
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesKayam.PerformClick()
                  Assert.Equal("ביאליק 5", Rashi.lblAddress.Text)
                  Assert.Equal("תל אביב", Rashi.lblCity.Text)
                  Assert.Equal(Bialik, NechesIdChoose)
                  Assert.Empty(Hodaot)
              End Sub)
    End Sub

    <Fact>
    Public Sub BchiratNechesKsheYeshRakEchad()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesKayam.PerformClick()
                  Assert.Equal({"ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת בחירת נכס"}, Hodaot)
                  Assert.Equal("הרצל 10", Rashi.lblAddress.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub HosafatNechesShomeretOtoImShurotBrirotHaMechdal()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                f.txtAddress.Text = "ביאליק 5"
                                                f.txtCity.Text = "תל אביב"
                                                f.txtZip.Text = "61000"
                                                f.btnSave.PerformClick()
                                            End Sub)
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesAdd.PerformClick()
                  Assert.Equal({"הוספת הנכס החדש בוצעה בהצלחה"}, Hodaot)
                  Dim Neches = Shailta("SELECT NechesId FROM tblNeches WHERE Address = 'ביאליק 5' AND City = 'תל אביב' AND Zip = '61000'")
                  Assert.Equal(1, Neches.Rows.Count)
                  Dim Id = Neches.Rows(0)(0)
                  Dim Dayar = Shailta("SELECT DiraNum, Lname FROM tblDayarim WHERE NechesId = ?", Id)
                  Assert.Equal(1, Dayar.Rows.Count)
                  Assert.Equal(1L, Dayar.Rows(0)("DiraNum"))
                  Assert.Equal("פלוני", Dayar.Rows(0)("Lname"))
                  Assert.Equal("הנהלה", Shailta("SELECT VMemberName FROM tblVaadMembers WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Single()(0))
                  Assert.Equal("ועד בית", Shailta("SELECT SugTakbul FROM tblSugTakbul WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Single()(0))
                  Assert.Equal("שונות", Shailta("SELECT SugHotzaa FROM tblSugHotzaa WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Single()(0))
                  Dim Cheshbon = Shailta("SELECT ItratPticha, PtichaDate FROM tblVcheshbon WHERE NechesId = ?", Id).Rows.Cast(Of DataRow).Single()
                  Assert.Equal(0.0, Cheshbon("ItratPticha"))
                  Assert.Equal(Today, CDate(Cheshbon("PtichaDate")))
                  ' The active property stays the one it was.
                  Assert.Equal("הרצל 10", Rashi.lblAddress.Text)
              End Sub)
    End Sub

    <Fact>
    Public Sub HosafatNechesNidcheitBliKtovetIrMikudOBeMichsa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                f.txtCity.Text = "תל אביב"
                                                f.btnSave.PerformClick()
                                                f.txtAddress.Text = "ביאליק 5"
                                                f.txtCity.Text = ""
                                                f.btnSave.PerformClick()
                                                f.txtCity.Text = "תל אביב"
                                                f.txtZip.Text = "6100"
                                                f.btnSave.PerformClick()
                                                f.btnBitul.PerformClick()
                                            End Sub)
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesAdd.PerformClick()
                  Assert.Equal({"שם רחוב ושם עיר הם שדות חובה", "שם רחוב ושם עיר הם שדות חובה",
                                "אורך שדה מיקוד חייב להיות 5 ספרות. במידה ולא ידוע המיקוד יש להקליד 5 אפסים",
                                "לא בוצעה אף פעולה"}, Hodaot)
                  Assert.Equal(1, Shailta("SELECT * FROM tblNeches").Rows.Count)

                  ' At the licence's property count (2 for the Demo) the form does not open.
                  HosefNeches("ביאליק 5", "תל אביב")
                  Hodaot.Clear()
                  Dim Nifta As Boolean
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                Nifta = True
                                                f.Close()
                                            End Sub)
                  Rashi.btnNechesAdd.PerformClick()
                  Assert.False(Nifta)
                  Assert.Single(Hodaot)
                  Assert.Contains("ניתן כרגע לנהל עד: 2 נכסים בלבד", Hodaot(0))
                  Assert.Equal(2, Shailta("SELECT * FROM tblNeches").Rows.Count)
              End Sub)
    End Sub

    Private Shared ReadOnly TavlaotShelNeches As String() = {"tblAsefa", "tblAsefaMishtatfim", "tblDayarim", "tblLetter",
        "tblGviya", "tblVaadMembers", "tblTakbulim", "tblSugTakbul", "tblHotzaot", "tblSugHotzaa", "tblVcheshbon", "tblNeches"}

    ''' <summary>A row in each table that hangs on the property, beside the ones adding it made.</summary>
    Private Shared Sub MaleNeches(id As Long)
        Pkuda("INSERT INTO tblAsefa (NechesId, ADate, Subject) VALUES (?, '2026-03-01 00:00:00', 'גינה')", id)
        Pkuda("INSERT INTO tblAsefaMishtatfim (NechesId, AsefaId, MishtatefName) VALUES (?, 1, 'כהן')", id)
        Pkuda("INSERT INTO tblLetter (NechesId, DayarId, Ldate, ToLetter, TochenLetter) VALUES (?, 1, '2026-03-01 00:00:00', 'כהן', 'שלום')", id)
        Pkuda("INSERT INTO tblGviya (NechesId, DiraNum, Shana, SchumShnati) VALUES (?, 1, 2026, 1200)", id)
        Pkuda("INSERT INTO tblTakbulim (NechesId, DayarId, Pdate, SugTakbul, OfenTashlum, Schum) VALUES (?, 1, '2026-03-01 00:00:00', 'ועד בית', 'מזומן', 100)", id)
        Pkuda("INSERT INTO tblHotzaot (NechesId, Pdate, SugHotzaa, OfenTashlum, Schum) VALUES (?, '2026-03-01 00:00:00', 'שונות', 'מזומן', 50)", id)
        Pkuda("INSERT INTO tblVaadMembers (NechesId, VMemberName) VALUES (?, 'כהן')", id)
        Pkuda("INSERT INTO tblSugTakbul (NechesId, SugTakbul) VALUES (?, 'חניה')", id)
        Pkuda("INSERT INTO tblSugHotzaa (NechesId, SugHotzaa) VALUES (?, 'ניקיון')", id)
    End Sub

    <Fact>
    Public Sub MechikatNechesMochekEtKolAsherLoVeMaaviraLaNechesHaRishonShenotar()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Dim Herzl = NechesRishon()
                  MaleNeches(Herzl)
                  Dim Bialik = HosefNeches("ביאליק 5", "תל אביב")
                  Pkuda("INSERT INTO tblDayarim (NechesId, DiraNum, Lname) VALUES (?, 1, 'לוי')", Bialik)
                  Pkuda("INSERT INTO tblVcheshbon (NechesId, ItratPticha, PtichaDate) VALUES (?, 0, '2026-01-01 00:00:00')", Bialik)
                  MaleNeches(Bialik)
                  HosefTshuva(MsgBoxResult.Yes)
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                LechatzTa(f.dtgNechasim, 1, ShuraShel(f.dtgNechasim, "Address", "הרצל 10"))
                                                f.btnDelete.PerformClick()
                                            End Sub)
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesDelete.PerformClick()
                  Assert.Contains("הרצל 10 חיפה, 31000", Hodaot(0))
                  Assert.Contains("המחיקה בוצעה בהצלחה", Hodaot)
                  For Each Tavla In TavlaotShelNeches
                      Assert.True(0 = Shailta("SELECT * FROM " & Tavla & " WHERE NechesId = ?", Herzl).Rows.Count, Tavla)
                      Assert.True(0 < Shailta("SELECT * FROM " & Tavla & " WHERE NechesId = ?", Bialik).Rows.Count, Tavla)
                  Next
                  Assert.Equal("ביאליק 5", Rashi.lblAddress.Text)
                  Assert.Equal("תל אביב", Rashi.lblCity.Text)
                  Assert.Equal(Bialik, NechesIdChoose)
                  ' The one that is left is not reported as undeletable until it is asked for.
                  Assert.DoesNotContain("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת מחיקת נכס", Hodaot)
                  Rashi.btnNechesDelete.PerformClick()
                  Assert.Equal("ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת מחיקת נכס", Hodaot.Last())
              End Sub)
    End Sub

    <Fact>
    Public Sub MechikatNechesNidcheitKsheHuYachidOBeTshuvatLo()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  Rashi.btnNeches.PerformClick()
                  Rashi.btnNechesDelete.PerformClick()
                  Assert.Equal({"ישנו רק נכס אחד במסד הנתונים. הוסף נכס חדש כדי לבצע פעולת מחיקת נכס"}, Hodaot)
                  Assert.Equal(1, Shailta("SELECT * FROM tblNeches").Rows.Count)

                  Dim Bialik = HosefNeches("ביאליק 5", "תל אביב")
                  Hodaot.Clear()
                  HosefTshuva(MsgBoxResult.No)
                  KsheYiftach(Of frmNeches)(Sub(f)
                                                LechatzTa(f.dtgNechasim, 1, ShuraShel(f.dtgNechasim, "Address", "ביאליק 5"))
                                                f.btnDelete.PerformClick()
                                                f.Close()
                                            End Sub)
                  Rashi.btnNechesDelete.PerformClick()
                  Assert.Equal(2, Hodaot.Count)
                  Assert.Equal("פעולת מחיקת השעות בוטלה", Hodaot(1))
                  Assert.Equal(2, Shailta("SELECT * FROM tblNeches").Rows.Count)
                  Assert.Equal("הרצל 10", Rashi.lblAddress.Text)
              End Sub)
    End Sub

End Class
