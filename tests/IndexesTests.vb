''' <summary>The indexes of the active property: committee members, receipt types, expense types.</summary>
Public Class IndexesTests

    ''' <summary>One of the form's three lists: its grid, box, buttons, and the table it keeps.</summary>
    Private Class Reshima
        Public Tavla, Amuda, Mugan As String
        Public Reshet As DataGridView
        Public Tiba As TextBox
        Public Hosef, Adken, Mchak As Button
    End Class

    Private Shared Function Reshimot(f As frmIndexes) As Reshima()
        Return {
            New Reshima With {.Tavla = "tblVaadMembers", .Amuda = "VMemberName", .Mugan = "הנהלה", .Reshet = f.dtgVMembers,
                .Tiba = f.txtShemChaverVaad, .Hosef = f.btnVMAddNew, .Adken = f.btnVMUpdate, .Mchak = f.btnVMDelete},
            New Reshima With {.Tavla = "tblSugTakbul", .Amuda = "SugTakbul", .Mugan = "ועד בית", .Reshet = f.dtgSugTakbul,
                .Tiba = f.txtSugTakbul, .Hosef = f.btnSugTakbulAddNew, .Adken = f.btnSugTakbulUpdate, .Mchak = f.btnSugTakbulDelete},
            New Reshima With {.Tavla = "tblSugHotzaa", .Amuda = "SugHotzaa", .Mugan = "שונות", .Reshet = f.dtgSugHotzaa,
                .Tiba = f.txtSugHotzaa, .Hosef = f.btnSugHotzaaAddNew, .Adken = f.btnSugHotzaaUpdate, .Mchak = f.btnSugHotzaaDelete}}
    End Function

    Private Shared Function Shemot(tavla As String, amuda As String) As String()
        Return Shailta("SELECT " & amuda & " FROM " & tavla & " WHERE NechesId = ? ORDER BY " & amuda, NechesIdChoose).
            Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Private Shared Sub PtachIndexes(Rashi As frmMain, peula As Action(Of frmIndexes))
        KsheYiftach(Of frmIndexes)(Sub(f)
                                       peula(f)
                                       f.Close()
                                   End Sub)
        Rashi.btnShonot.PerformClick()
        Rashi.btnIndexes.PerformClick()
    End Sub

    <Fact>
    Public Sub HosafaShinuyShemVeMechikaBeCholReshima()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Hodaot.Clear()
                  For i = 1 To 3
                      HosefTshuva(MsgBoxResult.Yes)
                  Next
                  PtachIndexes(Rashi, Sub(f)
                                          For Each r In Reshimot(f)
                                              r.Tiba.Text = "כהן"
                                              r.Hosef.PerformClick()
                                              LechatzTa(r.Reshet, 2, ShuraShel(r.Reshet, r.Amuda, "כהן"))
                                              r.Tiba.Text = "לוי"
                                              r.Adken.PerformClick()
                                              r.Tiba.Text = "מזרחי"
                                              r.Hosef.PerformClick()
                                              LechatzTa(r.Reshet, 2, ShuraShel(r.Reshet, r.Amuda, "מזרחי"))
                                              r.Mchak.PerformClick()
                                              Assert.Equal({"לוי", r.Mugan}.OrderBy(Function(s) s), r.Reshet.Rows.Cast(Of DataGridViewRow).Select(Function(w) CStr(w.Cells(r.Amuda).Value)).OrderBy(Function(s) s))
                                          Next
                                      End Sub)
                  Assert.Equal({"הנהלה", "לוי"}, Shemot("tblVaadMembers", "VMemberName"))
                  Assert.Equal({"ועד בית", "לוי"}, Shemot("tblSugTakbul", "SugTakbul"))
                  Assert.Equal({"לוי", "שונות"}, Shemot("tblSugHotzaa", "SugHotzaa"))
                  Assert.Equal({"הוספת חבר ועד חדש בוצעה בהצלחה", "פרטי שם חבר הועד עודכנו בהצלחה", "הוספת חבר ועד חדש בוצעה בהצלחה"}, Hodaot.Take(3))
                  Assert.Contains("חבר הועד: מזרחי", Hodaot(3))
                  Assert.Equal({"המחיקה בוצעה בהצלחה",
                                "הוספת סוג תקבול חדש בוצעה בהצלחה", "פרטי סוג תקבול עודכנו בהצלחה", "הוספת סוג תקבול חדש בוצעה בהצלחה"}, Hodaot.Skip(4).Take(4))
                  Assert.Contains("סוג תקבול: מזרחי", Hodaot(8))
                  Assert.Equal({"המחיקה בוצעה בהצלחה",
                                "הוספת סוג הוצאה חדש בוצעה בהצלחה", "פרטי סוג הוצאה עודכנו בהצלחה", "הוספת סוג הוצאה חדש בוצעה בהצלחה"}, Hodaot.Skip(9).Take(4))
                  Assert.Contains("סוג הוצאה: מזרחי", Hodaot(13))
                  Assert.Equal("המחיקה בוצעה בהצלחה", Hodaot(14))
              End Sub)
    End Sub

    <Fact>
    Public Sub ShemRekKafulOMuganNidche()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Pkuda("INSERT INTO tblVaadMembers (NechesId, VMemberName) VALUES (?, 'כהן')", NechesIdChoose)
                  Pkuda("INSERT INTO tblSugTakbul (NechesId, SugTakbul) VALUES (?, 'כהן')", NechesIdChoose)
                  Pkuda("INSERT INTO tblSugHotzaa (NechesId, SugHotzaa) VALUES (?, 'כהן')", NechesIdChoose)
                  Hodaot.Clear()
                  PtachIndexes(Rashi, Sub(f)
                                          For Each r In Reshimot(f)
                                              r.Tiba.Text = ""
                                              r.Hosef.PerformClick()
                                              r.Adken.PerformClick()
                                              r.Mchak.PerformClick()
                                              r.Tiba.Text = r.Mugan
                                              r.Hosef.PerformClick()
                                              r.Adken.PerformClick()
                                              r.Mchak.PerformClick()
                                              r.Tiba.Text = "כהן"
                                              r.Hosef.PerformClick()
                                          Next
                                          For Each r In Reshimot(f)
                                              ' The protected row chosen in the grid keeps its name, whatever the box holds.
                                              LechatzTa(r.Reshet, 2, ShuraShel(r.Reshet, r.Amuda, r.Mugan))
                                              r.Tiba.Text = "אחר"
                                              r.Adken.PerformClick()
                                              r.Mchak.PerformClick()
                                              ' A new name must not be one already there, its own included.
                                              LechatzTa(r.Reshet, 2, ShuraShel(r.Reshet, r.Amuda, "כהן"))
                                              r.Adken.PerformClick()
                                          Next
                                      End Sub)
                  Assert.Equal({"יש להקליד שם חבר ועד", "יש להקליד שם חבר ועד", "יש לבחור חבר ועד למחיקה מהטבלה",
                                "לא ניתן לשנות להוסיף או למחוק את הנהלה", "לא ניתן לשנות להוסיף או למחוק את הנהלה", "לא ניתן לשנות להוסיף או למחוק את הנהלה",
                                "שם חבר ועד זה כבר קיים, נסה שם אחר",
                                "יש להקליד סוג תקבול", "יש להקליד סוג תקבול", "יש להקליד סוג תקבול",
                                "לא ניתן לשנות להוסיף או למחוק את ועד בית", "לא ניתן לשנות להוסיף או למחוק את ועד בית", "לא ניתן לשנות להוסיף או למחוק את ועד בית",
                                "סוג תקבול זה כבר קיים, נסה שם אחר",
                                "יש להקליד סוג הוצאה", "יש להקליד סוג הוצאה", "יש להקליד סוג הוצאה",
                                "לא ניתן לשנות להוסיף או למחוק את שונות", "לא ניתן לשנות להוסיף או למחוק את שונות", "לא ניתן לשנות להוסיף או למחוק את שונות",
                                "סוג הוצאה זה כבר קיים, נסה שם אחר",
                                "לא ניתן לשנות להוסיף או למחוק את הנהלה", "לא ניתן לשנות להוסיף או למחוק את הנהלה", "שם חבר ועד זה כבר קיים, נסה שם אחר",
                                "לא ניתן לשנות להוסיף או למחוק את ועד בית", "לא ניתן לשנות להוסיף או למחוק את ועד בית", "סוג תקבול זה כבר קיים, נסה שם אחר",
                                "לא ניתן לשנות להוסיף או למחוק את שונות", "לא ניתן לשנות להוסיף או למחוק את שונות", "סוג הוצאה זה כבר קיים, נסה שם אחר"}, Hodaot)
                  Assert.Equal({"הנהלה", "כהן"}, Shemot("tblVaadMembers", "VMemberName"))
                  Assert.Equal({"ועד בית", "כהן"}, Shemot("tblSugTakbul", "SugTakbul"))
                  Assert.Equal({"כהן", "שונות"}, Shemot("tblSugHotzaa", "SugHotzaa"))
              End Sub)
    End Sub

End Class
