' Stand-in for Microsoft's ReportViewer (Microsoft.Reporting.WinForms), which is not served for
' this platform; a report renderer is not rebuilt. It keeps what the forms hand to a report and,
' on RefreshReport, shows inside itself each parameter as "name: value" and the rows of its
' first data source in a read-only grid, so a print preview shows what the report was given.
Imports System.Collections.ObjectModel

Namespace Global.Microsoft.Reporting.WinForms

    Public Class ReportViewer
        Inherits UserControl

        Public ReadOnly Property LocalReport As New LocalReport
        Friend ReadOnly lstParameters As New ListBox With {.Dock = DockStyle.Top, .Height = 120}
        Friend ReadOnly dtgNetunim As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

        Public Sub New()
            Controls.Add(dtgNetunim)
            Controls.Add(lstParameters)
        End Sub

        Public Sub RefreshReport()
            lstParameters.Items.Clear()
            For Each p As ReportParameter In LocalReport.Parameters
                lstParameters.Items.Add(p.Name & ": " & String.Join(", ", p.Values))
            Next
            dtgNetunim.DataSource = Nothing
            If LocalReport.DataSources.Count = 0 Then Exit Sub
            Dim Netunim As Object = LocalReport.DataSources(0).Value
            If TypeOf Netunim Is BindingSource Then Netunim = CType(Netunim, BindingSource).List
            If TypeOf Netunim Is DataView Then Netunim = CType(Netunim, DataView).Table
            If TypeOf Netunim Is DataTable Then dtgNetunim.DataSource = Netunim
        End Sub
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New Collection(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(x) x.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New List(Of String)

        Public Sub New(name As String, value As String, visible As Boolean)
            Me.Name = name
            Values.Add(value)
        End Sub
    End Class

End Namespace
