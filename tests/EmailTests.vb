Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The mail jobs of frmEmail, sent through the stand-in for smtp.gmail.com (stubs/SmtpDoar.sh must
''' be running); each test reads the .eml files that the stand-in wrote.
''' </summary>
Public Class EmailTests

    Private Const Doar As String = "/tmp/VaadBaitSmtp/doar"
    Private Const Pnimi As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>A received message: its headers (encoded words decoded), its text and its attachments.</summary>
    Private Class Michtav
        Public Kotarot As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Guf As String = ""
        Public Tzrufot As New Dictionary(Of String, Byte())
    End Class

    <Fact>
    Public Sub PniyaChofshit_MagiaLaNimaanimImHaTzrufa()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Tzrufa = Path.Combine(Path.GetTempPath(), "הזמנה לאסיפה.txt")
                  File.WriteAllText(Tzrufa, "אסיפה ביום שלישי")
                  Dim Lifnei = Kayamim()
                  Dim Nose As String = Nothing, Guf As String = Nothing
                  KsheYiftach(Of frmEmail)(Sub(f)
                                               f.btnHamlatza.PerformClick()
                                               f.txtTo.Text = "dana@example.com,yossi@example.com"
                                               f.txtSenderEmail.Text = "vaad.herzl10"
                                               f.txtSismaEmail.Text = "sod123"
                                               BacherKovetz(Tzrufa)
                                               f.btnFileLoad.PerformClick()
                                               Assert.Equal(Tzrufa, f.txtAttach.Text)
                                               Nose = f.txtSubject.Text : Guf = f.txtMessage.Text
                                               Shlach(f)
                                           End Sub)
                  Dim n = Hodaot.Count
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnContact.PerformClick()

                  Assert.Equal({"ההודעה נשלחה בהצלחה"}, Hodaot.Skip(n))
                  Dim m = Nitkablu(Lifnei).Single()
                  Assert.Equal("רציתי להמליץ לך על תוכנה מצויינת לניהול ועד בית", Nose)
                  Assert.Contains("הרצל 10, חיפה", Guf)
                  Assert.Equal("""ועד הבית"" <vaad.herzl10@gmail.com>", m.Kotarot("From"))
                  Assert.Equal("dana@example.com, yossi@example.com", m.Kotarot("To"))
                  Assert.Equal(Nose, m.Kotarot("Subject"))
                  Assert.Equal(Guf, m.Guf)
                  Assert.Equal("אסיפה ביום שלישי", Encoding.UTF8.GetString(m.Tzrufot("הזמנה לאסיפה.txt")))
              End Sub)
    End Sub

    <Fact>
    Public Sub ZchorOti_ShomerAtHaKnisaVeMemaleOtaBaPtichaHaba()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim LogIn = Path.Combine(Tikia, "LogIn.txt")
                  Dim Lifnei = Kayamim()
                  Dim Shem As String = Nothing, Sisma As String = Nothing, Nimaan As String = Nothing
                  Try
                      KsheYiftach(Of frmEmail)(Sub(f)
                                                   f.btnNovContact.PerformClick()
                                                   f.txtSenderEmail.Text = "vaad.herzl10"
                                                   f.txtSismaEmail.Text = "sod123"
                                                   f.chkRememberMe.Checked = True
                                                   Shlach(f)
                                               End Sub)
                      Rashi.btnShonot.PerformClick()
                      Rashi.btnContact.PerformClick()
                      KsheYiftach(Of frmEmail)(Sub(f)
                                                   Shem = f.txtSenderEmail.Text
                                                   Sisma = f.txtSismaEmail.Text
                                                   Nimaan = f.txtTo.Text
                                                   f.btnBitul.PerformClick()
                                               End Sub)
                      Rashi.btnContact.PerformClick()

                      Dim m = Nitkablu(Lifnei).Single()
                      Assert.Equal("support@nov-software.example", m.Kotarot("To"))
                      Assert.Equal("פנייה של ועד הבית הרצל 10, חיפה", m.Kotarot("Subject"))
                      Dim Shurot = File.ReadAllLines(LogIn)
                      Assert.Equal("vaad.herzl10", Shurot(0))
                      Assert.NotEqual("sod123", Shurot(1))
                      Assert.Equal("sod123", Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(Shurot(1)), Nothing, DataProtectionScope.CurrentUser)))
                      Assert.Equal("", Nimaan) ' the form was opened anew, not left as it was
                      Assert.Equal("vaad.herzl10", Shem)
                      Assert.Equal("sod123", Sisma)
                  Finally
                      File.Delete(LogIn)
                  End Try
              End Sub)
    End Sub

    <Fact>
    Public Sub ShlichatKovetzHaNetunim_MetzarefetEtNovDb()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Lifnei = Kayamim()
                  KsheYiftach(Of frmEmail)(Sub(f)
                                               f.btnGibuyNov.PerformClick()
                                               f.txtSenderEmail.Text = "vaad.herzl10"
                                               f.txtSismaEmail.Text = "sod123"
                                               Shlach(f)
                                           End Sub)
                  Try
                      Rashi.btnShonot.PerformClick()
                      Rashi.btnContact.PerformClick()
                  Finally
                      ' The sent message's attachment still holds NovDb.mdb open (Mono refuses to
                      ' copy over it): let it go, for the next test's fresh database.
                      GC.Collect() : GC.WaitForPendingFinalizers()
                  End Try

                  Dim m = Nitkablu(Lifnei).Single()
                  Assert.Equal("support@nov-software.example", m.Kotarot("To"))
                  Assert.Equal("שליחת קובץ נתונים של ועד הבית הרצל 10, חיפה", m.Kotarot("Subject"))
                  Assert.Equal(File.ReadAllBytes(NovDb), m.Tzrufot("NovDb.mdb"))
              End Sub)
    End Sub

    <Fact>
    Public Sub KovetzHaNetunimSheButal_LoNishlachImHaDoarHaba()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Lifnei = Kayamim()
                  KsheYiftach(Of frmEmail)(Sub(f)
                                               f.btnGibuyNov.PerformClick()
                                               f.btnBitul.PerformClick()
                                           End Sub)
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnContact.PerformClick()
                  KsheYiftach(Of frmEmail)(Sub(f)
                                               f.btnHamlatza.PerformClick()
                                               f.txtTo.Text = "chaver@example.org"
                                               f.txtSenderEmail.Text = "vaad.herzl10"
                                               f.txtSismaEmail.Text = "sod123"
                                               Shlach(f)
                                           End Sub)
                  Rashi.btnContact.PerformClick()
                  Assert.Empty(Nitkablu(Lifnei).Single().Tzrufot)
              End Sub)
    End Sub

    <Fact>
    Public Sub SikumAsefa_NishlachLaDayarimShenivcharu()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HosefDayarimVeAsefa()
                  Dim Lifnei = Kayamim()
                  Dim Nose As String = Nothing, Guf As String = Nothing
                  KsheYiftach(Of frmDayarim)(Sub(d)
                                                 d.dtgAsefotDayarimList.CurrentCell = d.dtgAsefotDayarimList.Rows(0).Cells(3)
                                                 KsheYiftach(Of frmEmail)(Sub(f)
                                                                              HosefNimaan(f, 0)
                                                                              HosefNimaan(f, 1)
                                                                              f.txtSenderEmail.Text = "vaad.herzl10"
                                                                              f.txtSismaEmail.Text = "sod123"
                                                                              Nose = f.txtSubject.Text : Guf = f.txtMessage.Text
                                                                              Shlach(f)
                                                                          End Sub)
                                                 d.btnAsefaEmail.PerformClick()
                                                 d.Close()
                                             End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnAsefa.PerformClick()

                  Dim m = Nitkablu(Lifnei).Single()
                  Assert.Equal("dana@example.com, yossi@example.com", m.Kotarot("To"))
                  Assert.Equal("סיכום אסיפת דיירים מתאריך 03/11/2026", Nose)
                  Assert.Equal(Nose, m.Kotarot("Subject"))
                  Assert.Equal(Guf, m.Guf)
                  Assert.Contains("באסיפת הדיירים שנערכה בתאריך 03/11/2026" & vbCrLf & "נושא האסיפה: צביעת חדר המדרגות", Guf)
                  Assert.Contains("הוחלט לצבוע את חדר המדרגות בחודש הבא", Guf)
                  Assert.Contains("שמות המשתתפים באסיפה:" & vbCrLf & "דנה כהן" & vbCrLf & "יוסי לוי", Guf)
              End Sub)
    End Sub

    <Fact>
    Public Sub MichtavLeDayar_NishlachLo()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  HosefDayarimVeAsefa()
                  Dim Lifnei = Kayamim()
                  KsheYiftach(Of frmDayarim)(Sub(d)
                                                 d.dtgDayarimLetter.CurrentCell = d.dtgDayarimLetter.Rows(1).Cells(3)
                                                 KsheYiftach(Of frmEmail)(Sub(f)
                                                                              HosefNimaan(f, 0)
                                                                              f.txtSenderEmail.Text = "vaad.herzl10"
                                                                              f.txtSismaEmail.Text = "sod123"
                                                                              Shlach(f)
                                                                          End Sub)
                                                 d.btnLetterEmail.PerformClick()
                                                 d.Close()
                                             End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnDayarLetter.PerformClick()

                  Dim m = Nitkablu(Lifnei).Single()
                  Assert.Equal("dana@example.com", m.Kotarot("To"))
                  Assert.Equal("משפחת כהן  מכתב מתאריך: 10/11/2026", m.Kotarot("Subject"))
                  Assert.Equal("נא לפנות את האופניים מחדר המדרגות", m.Guf)
              End Sub)
    End Sub

    <Fact>
    Public Sub EinKtovotLaDayarim_HodaaVeHaTofesNisgar()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Neches = Shailta("SELECT NechesId FROM tblNeches").Rows(0)(0)
                  Pkuda("INSERT INTO tblAsefa (NechesId, ADate, Subject, Message, SachMishtatfim, Bead, Neged, Nidcha, Huskam, YoshevRoshVaad) VALUES (?, '2026-11-03 00:00:00', 'גינה', 'שתילת פרחים', 0, 0, 0, 0, 'כן', 'הנהלה')", Neches)
                  Dim Lifnei = Kayamim()
                  Dim n As Integer
                  KsheYiftach(Of frmDayarim)(Sub(d)
                                                 n = Hodaot.Count
                                                 d.btnAsefaEmail.PerformClick()
                                                 d.Close()
                                             End Sub)
                  Rashi.btnDayarim.PerformClick()
                  Rashi.btnAsefa.PerformClick()

                  Assert.Equal({"פעולה זו לא ניתנת לביצוע, מאחר ועדיין לא צויינו כתובות דואר אלקטרוני של אף דייר"}, Hodaot.Skip(n))
                  Assert.False(VaadBait.My.MyProject.Forms.frmEmail.Visible)
                  Assert.Empty(Nitkablu(Lifnei))
              End Sub)
    End Sub

    <Fact>
    Public Sub NimaanRek_NidcheBeHodaaVeDavarLoNishlach()
        Harez(Sub()
                  Dim Rashi = PtachTochna()
                  Dim Lifnei = Kayamim()
                  Dim PatuachAchrei As Boolean
                  KsheYiftach(Of frmEmail)(Sub(f)
                                               f.btnHamlatza.PerformClick()
                                               f.txtSenderEmail.Text = "vaad.herzl10"
                                               f.txtSismaEmail.Text = "sod123"
                                               f.btnSend.PerformClick()
                                               PatuachAchrei = f.Visible AndAlso f.DialogResult = DialogResult.None
                                               f.Close()
                                           End Sub)
                  Dim n = Hodaot.Count
                  Rashi.btnShonot.PerformClick()
                  Rashi.btnContact.PerformClick()

                  Assert.Equal({"יש להוסיף נמענים לקבלת דואר אלקטרוני"}, Hodaot.Skip(n))
                  Assert.True(PatuachAchrei)
                  Assert.Empty(Nitkablu(Lifnei))
              End Sub)
    End Sub

    ''' <summary>
    ''' Tenants with addresses (apartments 2 and 3) and one without, a meeting that both attended
    ''' and a letter to apartment 2, written straight into the property's tables.
    ''' </summary>
    Private Sub HosefDayarimVeAsefa()
        Dim Neches = Shailta("SELECT NechesId FROM tblNeches").Rows(0)(0)
        Dim Dayar = "INSERT INTO tblDayarim (NechesId, DiraNum, Dayar1, Dayar2, Lname, Status, Paeil, Tel, Pel, Avoda, Email, Remark) VALUES (?, ?, ?, '', ?, 'בעלים', 'כן', '', '', '', ?, '')"
        Pkuda(Dayar, Neches, 2, "דנה", "כהן", "dana@example.com")
        Pkuda(Dayar, Neches, 3, "יוסי", "לוי", "yossi@example.com")
        Pkuda(Dayar, Neches, 4, "רות", "מזרחי", "")
        Pkuda("INSERT INTO tblAsefa (NechesId, ADate, Subject, Message, SachMishtatfim, Bead, Neged, Nidcha, Huskam, YoshevRoshVaad) VALUES (?, '2026-11-03 00:00:00', 'צביעת חדר המדרגות', 'הוחלט לצבוע את חדר המדרגות בחודש הבא', 2, 2, 0, 0, 'כן', 'הנהלה')", Neches)
        For Each Shem In {"דנה כהן", "יוסי לוי"}
            Pkuda("INSERT INTO tblAsefaMishtatfim (NechesId, AsefaId, MishtatefName) VALUES (?, (SELECT max(AsefaId) FROM tblAsefa), ?)", Neches, Shem)
        Next
        Pkuda("INSERT INTO tblLetter (DayarId, NechesId, Ldate, ToLetter, TochenLetter) VALUES ((SELECT DayarId FROM tblDayarim WHERE Lname = 'כהן'), ?, '2026-11-10 00:00:00', 'משפחת כהן', 'נא לפנות את האופניים מחדר המדרגות')", Neches)
    End Sub

    ''' <summary>Clicks the tenant's row of the address list (by its address cell), then "add recipient".</summary>
    Private Sub HosefNimaan(f As frmEmail, shura As Integer)
        f.dtgEmailDayarim.CurrentCell = f.dtgEmailDayarim.Rows(shura).Cells(3)
        f.btnNimaanAdd.PerformClick()
    End Sub

    ''' <summary>Clicks Send; the form must close by itself (after a failed send it stays open, and is closed here).</summary>
    Private Sub Shlach(f As frmEmail)
        f.btnSend.PerformClick()
        If f.Visible AndAlso f.DialogResult = DialogResult.None Then
            f.Close()
            Throw New Exception("frmEmail stayed open after Send")
        End If
    End Sub

    ''' <summary>
    ''' Answers the file dialog that btnFileLoad opens: under Mono it is a Form of its own
    ''' (CommonDialog+DialogForm). The path is typed into its file-name box and Open is clicked.
    ''' </summary>
    Private Sub BacherKovetz(kovetz As String)
        ' Mono's dialog opens in the folder it last used, else in the desktop folder, as a user's
        ' machine has; it refuses to open in one that is missing.
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop))
        Dim Shaon As New Timer With {.Interval = 50}
        AddHandler Shaon.Tick,
            Sub()
                Dim Du = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().Name = "DialogForm")
                If Du Is Nothing Then Return
                Shaon.Dispose()
                Dim Baal = Du.GetType().GetField("owner", Pnimi).GetValue(Du)
                CType(GetType(FileDialog).GetField("fileNameComboBox", Pnimi).GetValue(Baal), ComboBox).Text = kovetz
                CType(GetType(FileDialog).GetField("openSaveButton", Pnimi).GetValue(Baal), Button).PerformClick()
            End Sub
        Shaon.Start()
    End Sub

    Private Function Kayamim() As String()
        Assert.True(Directory.Exists(Doar), "the SMTP stand-in is not running: bash stubs/SmtpDoar.sh")
        Return Directory.GetFiles(Doar, "*.eml")
    End Function

    ''' <summary>The messages the stand-in received since <paramref name="lifnei"/> was taken, oldest first.</summary>
    Private Function Nitkablu(lifnei As String()) As List(Of Michtav)
        Return Directory.GetFiles(Doar, "*.eml").Except(lifnei).OrderBy(Function(x) x) _
            .Select(Function(x)
                        Dim m As New Michtav
                        Pareek(File.ReadAllText(x, Encoding.UTF8), m)
                        Return m
                    End Function).ToList()
    End Function

    ''' <summary>Reads one MIME entity into m: its headers, its text part and its attachments.</summary>
    Private Sub Pareek(yeshut As String, m As Michtav)
        yeshut = yeshut.Replace(vbCrLf, vbLf)
        Dim Sof = yeshut.IndexOf(vbLf & vbLf)
        Dim Rosh = Regex.Replace(yeshut.Substring(0, Sof), "\n[ \t]+", " ")
        Dim Kotarot As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each Shura In Rosh.Split(ChrW(10))
            Dim n = Shura.IndexOf(":"c)
            If n > 0 Then Kotarot(Shura.Substring(0, n).Trim()) = Paaneach(Shura.Substring(n + 1).Trim())
        Next
        Dim Guf = yeshut.Substring(Sof + 2)
        Dim Sug = If(Kotarot.ContainsKey("Content-Type"), Kotarot("Content-Type"), "text/plain")
        If m.Kotarot.Count = 0 Then m.Kotarot = Kotarot
        If Sug.StartsWith("multipart/", StringComparison.OrdinalIgnoreCase) Then
            Dim Gvul = "--" & Regex.Match(Sug, "boundary=""?([^"";]+)").Groups(1).Value
            Dim Chalakim = Guf.Split({Gvul}, StringSplitOptions.None)
            For i = 1 To Chalakim.Length - 2
                Pareek(Chalakim(i).TrimStart(ChrW(10)), m)
            Next
            Return
        End If
        Dim Bytim As Byte()
        Select Case If(Kotarot.ContainsKey("Content-Transfer-Encoding"), Kotarot("Content-Transfer-Encoding").ToLowerInvariant(), "")
            Case "base64" : Bytim = Convert.FromBase64String(Guf)
            Case "quoted-printable" : Bytim = PaaneachQP(Regex.Replace(Guf, "=\n", ""), False)
            Case Else : Bytim = Encoding.UTF8.GetBytes(Guf)
        End Select
        Dim Tzrufa = Regex.Match(If(Kotarot.ContainsKey("Content-Disposition"), Kotarot("Content-Disposition"), ""), "filename=""?([^"";]+)")
        If Tzrufa.Success Then
            m.Tzrufot(Tzrufa.Groups(1).Value) = Bytim
        Else
            m.Guf = Encoding.UTF8.GetString(Bytim).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        End If
    End Sub

    ''' <summary>Decodes the encoded words (=?charset?B|Q?…?=) of a header.</summary>
    Private Function Paaneach(kotaret As String) As String
        kotaret = Regex.Replace(kotaret, "\?=\s+=\?", "?==?")
        Return Regex.Replace(kotaret, "=\?([^?]+)\?([BbQq])\?([^?]*)\?=",
            Function(x) Encoding.GetEncoding(x.Groups(1).Value).GetString(
                If(x.Groups(2).Value.ToUpperInvariant() = "B", Convert.FromBase64String(x.Groups(3).Value), PaaneachQP(x.Groups(3).Value, True))))
    End Function

    Private Function PaaneachQP(tochen As String, kotaret As Boolean) As Byte()
        Dim Bytim As New List(Of Byte)
        Dim i = 0
        While i < tochen.Length
            If tochen(i) = "="c AndAlso i + 2 < tochen.Length AndAlso Uri.IsHexDigit(tochen(i + 1)) AndAlso Uri.IsHexDigit(tochen(i + 2)) Then
                Bytim.Add(Convert.ToByte(tochen.Substring(i + 1, 2), 16)) : i += 3
            Else
                Bytim.Add(CByte(If(kotaret AndAlso tochen(i) = "_"c, 32, AscW(tochen(i))))) : i += 1
            End If
        End While
        Return Bytim.ToArray()
    End Function

End Class
