''' <summary>
''' The program's globals: the connection string, the licence read at login, the chosen property
''' and tenant, the indicators that tell each form which job it opens for, and the session log.
''' </summary>
Module Variables

    Public Enum EnumMatzav
        MuskamLoEfshar = 1   'תקופת הנסיון (Demo) הסתיימה
        LoNimtzaBeholark = 2 'תקופת השכירות (Rent) הסתיימה
    End Enum

    Public DbProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0;"
    Public DbSource As String = "Data Source=" & App_Path() & "NovDb.mdb;"

    Public NechesIdChoose As Long   'הנכס הפעיל
    Public DayarIdChoose As Long    'הדייר שנבחר ברשימה
    Public Peilut As String = ""    'יומן הפעולות של הכניסה הנוכחית
    Public VideoNativ As String     'כתובת ההדרכה של הכפתור האחרון שנלחץ

    'פרטי הרשיון כפי שנקראו בכניסה
    Public NihulModoulType As String
    Public NihulRegStartDate As Date
    Public NihulRegEndDate As Date
    Public NihulPasValid As String
    Public NihulHdSn As String
    Public NihulReshet As String
    Public NihulNechesMax As Integer
    Public YamimLeft As Long
    Public Matzav As Integer
    Public SyumDemo As String
    Public SyumRent As String
    Public IdkunNewAvailable As String
    Public KnisaRishona As Integer
    Public ShgiatZmanIndicator As Integer
    Public HardDiskChadash As Boolean
    Public AmiNihul As String

    'פרטי המשווק
    Public SochenFullName As String
    Public SochenPel As String
    Public SochenEmail As String
    Public SochenWebSite As String

    Public LogoImage As String
    Public NechesNimchak As Integer
    Public nonNumberEntered As Boolean

    Public DayarimPeulaIndicator As Integer
    Public TakbulimPeulaIndicator As Integer
    Public HotzaotPeulaIndicator As Integer
    Public NechesPeulaIndikator As Integer
    Public ReviewIndicator As Integer

    ''' <summary>The program's folder, with a trailing separator.</summary>
    Public Function App_Path() As String
        Return IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location) & "\"
    End Function

    Public Sub NavigateWebURL(URL As String, Optional browser As String = "default")
        If browser <> "default" Then
            Try
                ' If the named browser cannot start, the URL is opened with the shell's default
                ' handler.
                System.Diagnostics.Process.Start(browser, URL)
            Catch ex As Exception
                System.Diagnostics.Process.Start(URL)
            End Try

        Else
            ' Mono's Process.Start(URL) finds no handler for an address; xdg-open hands it to the
            ' desktop's browser.
            System.Diagnostics.Process.Start("xdg-open", URL)

        End If

    End Sub

End Module
