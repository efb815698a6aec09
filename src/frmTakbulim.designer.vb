Partial Class frmTakbulim
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' data

    Private con As New OleDb.OleDbConnection
    Private ds As New DataSet
    Private da As New OleDb.OleDbDataAdapter

    Private dsNW As New DataSet
    Private daNW As New OleDb.OleDbDataAdapter

    Private dsTU As New DataSet
    Private daTU As New OleDb.OleDbDataAdapter

    Private dsSV As New DataSet
    Private daSV As New OleDb.OleDbDataAdapter

    Private dsKN As New DataSet
    Private daKN As New OleDb.OleDbDataAdapter

    Private dsVM As New DataSet
    Private daVM As New OleDb.OleDbDataAdapter

    Private dsTK As New DataSet
    Private daTK As New OleDb.OleDbDataAdapter

    Private dsDE As New DataSet
    Private daDE As New OleDb.OleDbDataAdapter

    Private dsGV As New DataSet
    Private daGV As New OleDb.OleDbDataAdapter

    Private dsUC As New DataSet
    Private daUC As New OleDb.OleDbDataAdapter

End Class
