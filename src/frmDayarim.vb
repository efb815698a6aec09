Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDayarim
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declared WithEvents, so a handler bound with a Handles clause follows this field: assigning
    ''' another TextBox here detaches the handler from the old control and attaches it to the new
    ''' one.
    ''' </summary>
    Friend WithEvents txtMishtatfim As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Labels are also declared WithEvents, so their events can be bound with Handles clauses.
    ''' Friend makes them reachable from any code in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents lblHuskamChoose As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblSachMishtatfimChoose As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblNidcha As System.Windows.Forms.Label
    Friend WithEvents lblNeged As System.Windows.Forms.Label
    Friend WithEvents lblBead As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblVaadMemberChoose As System.Windows.Forms.Label
    ''' <summary>
    ''' Each button raises Click through its WithEvents field. A handler declared with Handles on
    ''' that field runs only for the button the field currently refers to.
    ''' </summary>
    Friend WithEvents btnAsefaEmail As System.Windows.Forms.Button
    Friend WithEvents btnLetterEmail As System.Windows.Forms.Button
    Friend WithEvents btnLetterPrint As System.Windows.Forms.Button
    Friend WithEvents btnLetterNew As System.Windows.Forms.Button
    Friend WithEvents btnLetterSave As System.Windows.Forms.Button
    Friend WithEvents btnLetterDelete As System.Windows.Forms.Button
    Friend WithEvents txtToLetterNew As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtTochenLetterNew As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its prefix, this is a DateTimePicker, so its Value is a DateTime and always holds a
    ''' date rather than text that would need parsing.
    ''' </summary>
    Friend WithEvents txtLdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtLdateHistory As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtTochenHistory As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblLettersNote As System.Windows.Forms.Label
    Friend WithEvents txtToHistory As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A DataGridView's CurrentRow is Nothing when the grid has no rows, and indexing Rows(0) on an
    ''' empty grid throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents dtgLettersHistory As System.Windows.Forms.DataGridView
    Friend WithEvents dtgDayarimLetter As System.Windows.Forms.DataGridView
    Friend WithEvents dtgLetterNew As System.Windows.Forms.DataGridView
    Friend WithEvents dtgAsefotDayarimList As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    ''' <summary>
    ''' A TableLayoutPanel places each child in a row and column cell. Moving a control to another
    ''' panel or cell changes where it appears but leaves its WithEvents binding unchanged.
    ''' </summary>
    Friend WithEvents tlpPirteyDayar As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpAsefatDayarimNew As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpAsefotDayarim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarNewLetter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpDayarimLetters As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel

    ''' <summary>
    ''' A class-level Dim is Private, so sql and the fields below are visible only inside
    ''' frmDayarim, across all its partial files. sql starts as Nothing.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' These counters are Int32 and start at 0 for each new form instance.
    ''' </summary>
    Dim incDec As Int32
    Dim MaxRows As Int32
    ''' <summary>
    ''' The NW, UC, DE and SH sets each repeat the sql, incDec and MaxRows trio under their own
    ''' suffix. Each set has its own string and pair of counters, and no set shares values with
    ''' another.
    ''' </summary>
    Dim sqlNW As String
    Dim incDecNW As Int32
    Dim MaxRowsNW As Int32
    Dim sqlUC As String
    Dim incDecUC As Int32
    Dim MaxRowsUC As Int32
    Dim sqlDE As String
    Dim incDecDE As Int32
    Dim MaxRowsDE As Int32
    Dim sqlSH As String
    Dim incDecSH As Int32
    Dim MaxRowsSH As Int32
    ''' <summary>
    ''' This string starts as Nothing until it is assigned. Calling a String method on it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Dim LnameMishtatef As String
    ''' <summary>
    ''' These Int64 fields start at 0. A stored value of 0 cannot be told apart from one that was
    ''' never assigned.
    ''' </summary>
    Dim DiraNumMishtatef As Int64
    Dim MisparDiraAcharon As Int64
    Dim AsefaIdChadasha As Int64
    ''' <summary>
    ''' Byte holds only 0 to 255. With VB's default integer overflow checking, assigning a value
    ''' outside that range throws OverflowException at run time.
    ''' </summary>
    Dim AsefaIndicator As Byte
    ''' <summary>
    ''' Like the other Int64 fields, these keep the last value assigned for the life of the form
    ''' instance. A value from an earlier selection stays until it is overwritten.
    ''' </summary>
    Dim AsefaIdChoose As Int64
    Dim LetterIdChoose As Int64
    ''' <summary>
    ''' DayarIdLetter and NechesIdLetter are Int64 like the IDs above, so an Int32 value widens into
    ''' them implicitly, while assigning a Decimal or Double converts with rounding.
    ''' </summary>
    Dim DayarIdLetter As Int64
    Dim NechesIdLetter As Int64

End Class
