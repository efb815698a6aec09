<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHotzaot
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tlpHotzaot = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpHotzaaNew = New System.Windows.Forms.TableLayoutPanel()
        Me.Controls.Add(Me.tlpHotzaot)
        Me.Controls.Add(Me.tlpHotzaaNew)
        Me.Name = "frmHotzaot"
    End Sub
    Friend WithEvents tlpHotzaot As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tlpHotzaaNew As System.Windows.Forms.TableLayoutPanel
End Class
