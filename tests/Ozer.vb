Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers. Each test runs on a UI thread of its own, so the program's default form
''' instances are new for it. It starts the program on a fresh copy of the database, answers
''' the message boxes the program shows (keeping their text in Hodaot) and acts on each modal
''' form as it opens, as a user would.
''' </summary>
Friend Module Ozer

    ''' <summary>The text of every message box shown during the test, in order.</summary>
    Public Hodaot As New List(Of String)
    Private ReadOnly Tshuvot As New Queue(Of MsgBoxResult)
    Private ReadOnly Peulot As New List(Of Tuple(Of Type, Action(Of Form)))
    Private ReadOnly Shgiot As New List(Of Exception)
    Private ReadOnly Neenu As New HashSet(Of Form)
    Private SnapshotMuchan As Boolean

    ''' <summary>The program's folder.</summary>
    Public ReadOnly Tikia As String = Path.GetDirectoryName(GetType(frmMain).Assembly.Location)

    Public ReadOnly Property NovDb As String
        Get
            Return Path.Combine(Tikia, "NovDb.mdb")
        End Get
    End Property

    ''' <summary>Runs a test on its own UI thread and fails it with whatever went wrong there.</summary>
    Public Sub Harez(bdika As Action)
        Hodaot.Clear() : Tshuvot.Clear() : Peulot.Clear() : Shgiot.Clear() : Neenu.Clear()
        Dim t As New Thread(
            Sub()
                AddHandler Application.ThreadException, Sub(s, e) Shgiot.Add(e.Exception)
                Dim Shaon As New System.Windows.Forms.Timer With {.Interval = 50}
                AddHandler Shaon.Tick, AddressOf Tik
                Shaon.Start()
                Try
                    bdika()
                Catch ex As Exception
                    Shgiot.Add(ex)
                Finally
                    Shaon.Stop()
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Shgiot.Add(New TimeoutException("the test hung with these forms open: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name & If(f.Visible, "", " (hidden)")))))
        If Shgiot.Count > 0 Then Throw New Exception(Shgiot(0).Message & " (messages: " & String.Join(" | ", Hodaot) & ")", Shgiot(0))
    End Sub

    ''' <summary>When a form of type T opens, runs the user's steps on it.</summary>
    Public Sub KsheYiftach(Of T As Form)(peula As Action(Of T))
        Peulot.Add(Tuple.Create(Of Type, Action(Of Form))(GetType(T), Sub(f) peula(CType(f, T))))
    End Sub

    ''' <summary>The answer for the next Yes/No message box; without one, the first button is taken.</summary>
    Public Sub HosefTshuva(tshuva As MsgBoxResult)
        Tshuvot.Enqueue(tshuva)
    End Sub

    Private Sub Tik(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.IsDisposed OrElse Not f.Visible OrElse Neenu.Contains(f) Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Neenu.Add(f)
                AnehLeHodaa(f)
                Continue For
            End If
            Dim p = Peulot.FirstOrDefault(Function(x) x.Item1 Is f.GetType())
            If p Is Nothing Then Continue For
            Peulot.Remove(p)
            Neenu.Add(f)
            ' The program shows the same form again on its next opening: then it is new to us.
            RemoveHandler f.VisibleChanged, AddressOf NistarAoNiftach
            AddHandler f.VisibleChanged, AddressOf NistarAoNiftach
            ' Run outside the timer's tick, so that the timer goes on answering the message
            ' boxes that the user's steps raise.
            f.BeginInvoke(New MethodInvoker(
                Sub()
                    Try
                        p.Item2.Invoke(f)
                    Catch ex As Exception
                        Shgiot.Add(ex)
                        f.Close()
                    End Try
                End Sub))
        Next
    End Sub

    Private Sub NistarAoNiftach(sender As Object, e As EventArgs)
        If Not CType(sender, Form).Visible Then Neenu.Remove(CType(sender, Form))
    End Sub

    Private Sub AnehLeHodaa(f As Form)
        Const Pnimi As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Hodaot.Add(CStr(f.GetType().GetField("msgbox_text", Pnimi).GetValue(f)))
        Console.WriteLine(Hodaot.Last())
        Dim Kaftorim = CType(f.GetType().GetField("buttons", Pnimi).GetValue(f), Button()).Where(Function(b) b IsNot Nothing).ToList()
        Dim Kaftor As Button = Kaftorim(0)
        If Tshuvot.Count > 0 AndAlso Kaftorim.Count > 1 Then
            Dim tshuva = CType(Tshuvot.Dequeue(), DialogResult)
            ' Mono's Yes button has no DialogResult and its No button has Cancel: found by text.
            Kaftor = If(Kaftorim.FirstOrDefault(Function(b) b.Text = tshuva.ToString()), Kaftorim.First(Function(b) b.DialogResult = tshuva))
        End If
        Kaftor.PerformClick()
    End Sub

    ''' <summary>Makes NovDb.mdb anew from the shipped NovDb.sql.</summary>
    Public Sub NovDbChadash()
        SqliteConnection.ClearAllPools()
        File.Delete(NovDb)
        Using con As New SqliteConnection("Data Source=" & NovDb)
            con.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(Tikia, "NovDb.sql")), con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The first run on the shipped database: the Demo licence is stored and the main window
    ''' opens on the add-property form, which is filled and saved. Returns the main window.
    ''' </summary>
    Public Function KnisaRishona() As frmMain
        NovDbChadash()
        KsheYiftach(Of frmNeches)(
            Sub(f)
                f.txtAddress.Text = "הרצל 10"
                f.txtCity.Text = "חיפה"
                f.txtZip.Text = "31000"
                f.btnSave.PerformClick()
            End Sub)
        VaadBait.My.MyProject.Forms.frmSismatKnisa.Show()
        Return VaadBait.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Puts in place the database as the first run left it: the licence it stored, the property
    ''' it added. The first call makes it by running the first start once.
    ''' </summary>
    Public Sub HachanDb()
        Dim Snapshot As String = Path.Combine(Tikia, "NovDbRishon.mdb")
        If Not SnapshotMuchan Then
            KnisaRishona()
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                f.Dispose()
            Next
            SqliteConnection.ClearAllPools()
            File.Copy(NovDb, Snapshot, True)
            SnapshotMuchan = True
        End If
        SqliteConnection.ClearAllPools()
        File.Copy(Snapshot, NovDb, True)
        Peilut = ""
        Hodaot.Clear()
    End Sub

    ''' <summary>The login: shows it, types the password and presses its button.</summary>
    Public Function Knisa(sisma As String) As frmSismatKnisa
        Dim Tofes As frmSismatKnisa = VaadBait.My.MyProject.Forms.frmSismatKnisa
        Tofes.Show()
        ' A login that the licence check refused has closed itself: there is nothing to type in.
        If Tofes.IsDisposed Then Return Tofes
        Tofes.txtNewSisma.Text = sisma
        Tofes.btnSaveNewSisma.PerformClick()
        Return Tofes
    End Function

    ''' <summary>
    ''' A later start, behind the licence check that the first run stored: the login takes the
    ''' password and opens the main window, which is returned.
    ''' </summary>
    Public Function PtachTochna(Optional sisma As String = "1234") As frmMain
        HachanDb()
        Knisa(sisma)
        Return VaadBait.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>Writes to the database directly, to set up what a test needs.</summary>
    Public Sub Pkuda(sql As String, ParamArray erchim() As Object)
        Using con As New SqliteConnection("Data Source=" & NovDb)
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each erech In erchim
                    cmd.Parameters.AddWithValue(Nothing, erech)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Reads the database directly, for the asserts.</summary>
    Public Function Shailta(sql As String, ParamArray erchim() As Object) As DataTable
        Dim dt As New DataTable
        Using con As New SqliteConnection("Data Source=" & NovDb)
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                For Each erech In erchim
                    cmd.Parameters.AddWithValue(Nothing, erech)
                Next
                dt.Load(cmd.ExecuteReader())
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>A mouse click in the middle of a grid cell: it enters the cell, and on a check box it ticks it.</summary>
    Public Sub LechatzTa(dtg As DataGridView, amuda As Integer, shura As Integer)
        Const Pnimi As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim r As Drawing.Rectangle = dtg.GetCellDisplayRectangle(amuda, shura, False)
        Dim Achbar As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        dtg.Focus()
        For Each Peula In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(Peula, Pnimi, Nothing, {GetType(MouseEventArgs)}, Nothing).Invoke(dtg, {Achbar})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The row of a grid whose cell in the named column shows the text.</summary>
    Public Function ShuraShel(dtg As DataGridView, amuda As String, tochen As String) As Integer
        Return dtg.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(amuda).Value.ToString() = tochen).Index
    End Function

    ''' <summary>Types into a box key by key, as the keyboard sends it: a key-down, then its character.</summary>
    Public Sub Hakled(tibah As Control, tavim As String)
        Dim WndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        tibah.Focus()
        For Each tav As Char In tavim
            Dim Mafteach As Keys = Keys.A
            If Char.IsDigit(tav) Then Mafteach = Keys.D0 + AscW(tav) - AscW("0"c)
            If tav = "."c Then Mafteach = Keys.OemPeriod
            If tav = "-"c Then Mafteach = Keys.OemMinus
            If tav = vbCr Then Mafteach = Keys.Enter
            If tav = vbBack Then Mafteach = Keys.Back
            WndProc.Invoke(tibah, {Message.Create(tibah.Handle, &H100, New IntPtr(Mafteach), IntPtr.Zero)})
            WndProc.Invoke(tibah, {Message.Create(tibah.Handle, &H102, New IntPtr(AscW(tav)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Adds a property row as the program keeps it and returns its id.</summary>
    Public Function HosefNeches(ktovet As String, ir As String) As Long
        Pkuda("INSERT INTO tblNeches (Address, City, Zip, VaadEmail) VALUES (?, ?, '00000', 'vaademail')", ktovet, ir)
        Return CLng(Shailta("SELECT max(NechesId) FROM tblNeches").Rows(0)(0))
    End Function

    ''' <summary>The id of the property that the first run added (הרצל 10, חיפה).</summary>
    Public Function NechesRishon() As Long
        Return CLng(Shailta("SELECT NechesId FROM tblNeches WHERE Address = 'הרצל 10'").Rows(0)(0))
    End Function

    ''' <summary>What a print preview's report was given: its parameters ("name: value") and the rows of its data.</summary>
    Public Function MaShenitan(dochot As Form) As Tuple(Of List(Of String), DataTable)
        Dim Doch = dochot.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer)().Single(Function(c) c.Visible)
        Dim Parametrim = Doch.Controls.OfType(Of ListBox)().Single().Items.Cast(Of String)().ToList()
        Dim Netunim = CType(Doch.Controls.OfType(Of DataGridView)().Single().DataSource, DataTable)
        Return Tuple.Create(Parametrim, Netunim)
    End Function

End Module
