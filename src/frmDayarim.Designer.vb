Partial Class frmDayarim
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

    Dim con As New OleDb.OleDbConnection
    Dim ds As New DataSet
    Dim da As New OleDb.OleDbDataAdapter

    Dim dsNW As New DataSet
    Dim daNW As New OleDb.OleDbDataAdapter

    Dim dsUC As New DataSet
    Dim daUC As New OleDb.OleDbDataAdapter

    Dim dsDE As New DataSet
    Dim daDE As New OleDb.OleDbDataAdapter

    Dim dsSH As New DataSet
    Dim daSH As New OleDb.OleDbDataAdapter
End Class
