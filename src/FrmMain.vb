' On close, this handler calls AdkenZmanSgiratTochna and then GibuyOtomati, hides the main layout
' and shows a closing label. It calls VaadbaitContact on every fifth value of KamutKnisot, builds
' a farewell message with contact details, and ends the process once the message is dismissed.
Imports System.Security.Cryptography
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private EmailSql As String

    Private con As New OleDbConnection
    Private ds As New DataSet
    Private da As New OleDbDataAdapter

    Private sql As String      'משתנה ששומר את פקודת הSQL
    Private incDec As Integer  'מצביע על השורה הנוכחית ברשימה
    Private MaxRows As Integer 'מכיל את כמות השורות ברשימה

    Private dsDL As New DataSet
    Private daDL As New OleDbDataAdapter

    Private sqlDL As String     'משתנה ששומר את פקודת הSQL של הדיירים
    Private incDecDL As Integer 'מצביע לשורה הנוכחית ברשימה של הדיירים
    Private MaxRowsDL As Integer 'מכיל את כמות השורות בטבלה של הדיירים

    Private NechesIdRek As Long
    Private SachDayarim As Integer
    Private SachPeulot As Integer
    Private SachNechasim As Integer
    Private MechubarInternet As Byte

    Private KamutKnisot As Integer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The wait cursor stays on through all the closing work and is reset just before the
        ' message box appears.
        Me.Cursor = Cursors.WaitCursor
        AdkenZmanSgiratTochna()
        GibuyOtomati()
        tlpMain.Visible = False
        lblSgira.Visible = True
        ' Pumping messages here lets the hidden layout and the closing label repaint before the
        ' slower steps that follow.
        System.Windows.Forms.Application.DoEvents()

        Dim txt As String

        ' True only when KamutKnisot is a multiple of 5: 10/5 = 2 equals Int(2), so the call runs,
        ' but 7/5 = 1.4 differs from 1. Zero also passes.
        If KamutKnisot / 5 = Int(KamutKnisot / 5) Then
            VaadbaitContact()
        End If

        txt = ""
        txt = txt & "תודה שהשתמשתם בתוכנה נ.ו.ב - ניהול ועד בית" & vbCrLf
        txt = txt & "אנא ספרו גם לאחרים" & vbCrLf
        txt = txt & vbCrLf
        txt = txt & "בכל מכל כל" & vbCrLf

        ' The configured website and email are used unless the full name equals the built-in
        ' default, which switches to fixed contact lines. In both branches, Demo mode also adds a
        ' name and phone.
        If SochenFullName <> "ישראל ישראלי" Then
            txt = txt & SochenWebSite & vbCrLf
            txt = txt & SochenEmail & vbCrLf
            txt = txt & vbCrLf
            If NihulModoulType = "Demo" Then
                txt = txt & SochenFullName & vbCrLf
                txt = txt & SochenPel & vbCrLf
            End If
        Else
            txt = txt & "https://www.nov-software.example" & vbCrLf
            txt = txt & "support@nov-software.example" & vbCrLf
            txt = txt & vbCrLf
            If NihulModoulType = "Demo" Then
                txt = txt & "ישראל ישראלי" & vbCrLf
                txt = txt & "050-0000000 / 052-0000000" & vbCrLf
            End If
        End If

        Me.Cursor = Cursors.Default
        ' End stops the whole application right after the box closes, so nothing after this
        ' handler runs.
        MsgBox(txt, MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRtlReading + MsgBoxStyle.MsgBoxRight, "יציאה")
        End
    End Sub

End Class
