''' <summary>
''' Shows exactly one of eleven report viewers when the form opens, chosen by the number in
''' Variables.ReviewIndicator. On load every viewer is hidden first. The matching viewer is then
''' made visible, docked to fill the form and refreshed. The caller must set the indicator before
''' the form loads, because it is read only once, at that point.
''' </summary>
Public Class frmReview


    Private Sub frmReview_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Hiding every viewer first means only the selected one can be visible, whatever the
        ' designer settings are.
        rpvKartisDayar.Visible = False
        rpvDayarim.Visible = False
        rpvLetter.Visible = False
        rpvTakbulim.Visible = False
        rpvAsefa.Visible = False
        rpvHotzaot.Visible = False
        rpvMaazan.Visible = False
        rpvGviya.Visible = False
        rpvBank.Visible = False
        rpvHafkadot.Visible = False
        rpvKabala.Visible = False

        ' Values 1 to 11 each map to one viewer, and the mapping is not in declaration order: for
        ' example, 9 selects rpvTakbulim. Any other value, such as 12, matches no case and leaves
        ' every viewer hidden.
        Select Case Variables.ReviewIndicator
            Case 1
                With rpvDayarim
                    .Visible = True
                    ' Fill docking lets the single visible viewer take the whole client area.
                    .Dock = DockStyle.Fill
                    ' The report is rendered only after the viewer is visible and sized.
                    .RefreshReport()
                End With
            Case 2
                With rpvLetter
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 3
                With rpvAsefa
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 4
                With rpvHotzaot
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 5
                With rpvMaazan
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 6
                With rpvGviya
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 7
                With rpvBank
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 8
                With rpvHafkadot
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 9
                With rpvTakbulim
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 10
                With rpvKartisDayar
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
            Case 11
                With rpvKabala
                    .Visible = True
                    .Dock = DockStyle.Fill
                    .RefreshReport()
                End With
        End Select

    End Sub
End Class
