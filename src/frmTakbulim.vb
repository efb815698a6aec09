' Declares form-level state for the frmTakbulim window: ten parallel groups of a query string, a
' step counter and a row limit, then fields holding one chosen record's ids, name, description and
' amounts.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTakbulim
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "משתנים גלובליים"
#Region "טעינוים"
    ''' <summary>
    ''' The unsuffixed triple and each suffixed triple after it are matching sets; Integer members
    ''' start at zero until assigned.
    ''' </summary>
    Dim sql As String
    Dim incDec As Integer
    Dim MaxRows As Integer
    Dim sqlNW As String
    Dim incDecNW As Integer
    Dim MaxRowsNW As Integer
    Dim sqlTU As String
    Dim incDecTU As Integer
    Dim MaxRowsTU As Integer
    Dim sqlSV As String
    Dim incDecSV As Integer
    Dim MaxRowsSV As Integer
    Dim sqlKN As String
    Dim incDecKN As Integer
    Dim MaxRowsKN As Integer
    Dim sqlVM As String
    Dim incDecVM As Integer
    Dim MaxRowsVM As Integer
    Dim sqlTK As String
    Dim incDecTK As Integer
    Dim MaxRowsTK As Integer
    Dim sqlDE As String
    Dim incDecDE As Integer
    Dim MaxRowsDE As Integer
    Dim sqlGV As String
    Dim incDecGV As Integer
    Dim MaxRowsGV As Integer
    Dim sqlUC As String
    Dim incDecUC As Integer
    Dim MaxRowsUC As Integer
    Dim VaadBaitRowIndex As Integer


#End Region

    ''' <summary>
    ''' Choose fields default to zero or Nothing, so code that reads them before any selection sees
    ''' those defaults.
    ''' </summary>
    Dim TakbulIdChoose As Long
    Dim DiraNumChoose As Long
    Dim DayarIdChoose As Long
    Dim LnameChoose As String
    Dim PerutChoose As String
    Dim SchumChoose As Double
    Dim ShemSugTakbul As String
    Dim SugTakbulKartisDayar As String
    ''' <summary>
    ''' As a Double, this total carries binary floating-point rounding rather than exact decimal
    ''' cents.
    ''' </summary>
    Dim SachSchumKolel As Double


#End Region

End Class
