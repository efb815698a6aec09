<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReview
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReview))
        Me.dtTakbulimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTakbulim = New VaadBait.dsTakbulim()
        Me.dtKartisDayarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsKartisDayar = New VaadBait.dsKartisDayar()
        Me.dtDayarimBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDayarim = New VaadBait.dsDayarim()
        Me.dtLetterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsLetter = New VaadBait.dsLetter()
        Me.dtDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsAsefa = New VaadBait.dsAsefa()
        Me.dtHotzaotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsHotzaot = New VaadBait.dsHotzaot()
        Me.dtMaazanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsMaazan = New VaadBait.dsMaazan()
        Me.dtGviyaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsGviya = New VaadBait.dsGviya()
        Me.dtBankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsBank = New VaadBait.dsBank()
        Me.rpvTakbulim = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvKartisDayar = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvDayarim = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvLetter = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvAsefa = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvHotzaot = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvMaazan = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvGviya = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvBank = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvHafkadot = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.rpvKabala = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.dtTakbulimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTakbulim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtKartisDayarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsKartisDayar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayarimBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDayarim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtLetterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsLetter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAsefa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtHotzaotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsHotzaot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtMaazanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMaazan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtGviyaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsGviya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtTakbulimBindingSource
        '
        Me.dtTakbulimBindingSource.DataMember = "dtTakbulim"
        Me.dtTakbulimBindingSource.DataSource = Me.dsTakbulim
        '
        'dsTakbulim
        '
        Me.dsTakbulim.DataSetName = "dsTakbulim"
        Me.dsTakbulim.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtKartisDayarBindingSource
        '
        Me.dtKartisDayarBindingSource.DataMember = "dtKartisDayar"
        Me.dtKartisDayarBindingSource.DataSource = Me.dsKartisDayar
        '
        'dsKartisDayar
        '
        Me.dsKartisDayar.DataSetName = "dsKartisDayar"
        Me.dsKartisDayar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDayarimBindingSource
        '
        Me.dtDayarimBindingSource.DataMember = "dtDayarim"
        Me.dtDayarimBindingSource.DataSource = Me.dsDayarim
        '
        'dsDayarim
        '
        Me.dsDayarim.DataSetName = "dsDayarim"
        Me.dsDayarim.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtLetterBindingSource
        '
        Me.dtLetterBindingSource.DataMember = "dtLetter"
        Me.dtLetterBindingSource.DataSource = Me.dsLetter
        '
        'dsLetter
        '
        Me.dsLetter.DataSetName = "dsLetter"
        Me.dsLetter.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDataBindingSource
        '
        Me.dtDataBindingSource.DataMember = "dtData"
        Me.dtDataBindingSource.DataSource = Me.dsAsefa
        '
        'dsAsefa
        '
        Me.dsAsefa.DataSetName = "dsAsefa"
        Me.dsAsefa.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtHotzaotBindingSource
        '
        Me.dtHotzaotBindingSource.DataMember = "dtHotzaot"
        Me.dtHotzaotBindingSource.DataSource = Me.dsHotzaot
        '
        'dsHotzaot
        '
        Me.dsHotzaot.DataSetName = "dsHotzaot"
        Me.dsHotzaot.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtMaazanBindingSource
        '
        Me.dtMaazanBindingSource.DataMember = "dtMaazan"
        Me.dtMaazanBindingSource.DataSource = Me.dsMaazan
        '
        'dsMaazan
        '
        Me.dsMaazan.DataSetName = "dsMaazan"
        Me.dsMaazan.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtGviyaBindingSource
        '
        Me.dtGviyaBindingSource.DataMember = "dtGviya"
        Me.dtGviyaBindingSource.DataSource = Me.dsGviya
        '
        'dsGviya
        '
        Me.dsGviya.DataSetName = "dsGviya"
        Me.dsGviya.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtBankBindingSource
        '
        Me.dtBankBindingSource.DataMember = "dtBank"
        Me.dtBankBindingSource.DataSource = Me.dsBank
        '
        'dsBank
        '
        Me.dsBank.DataSetName = "dsBank"
        Me.dsBank.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rpvTakbulim
        '
        ReportDataSource1.Name = "dsTakbulim_dtTakbulim"
        ReportDataSource1.Value = Me.dtTakbulimBindingSource
        Me.rpvTakbulim.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rpvTakbulim.LocalReport.ReportEmbeddedResource = "VaadBait.rptTakbulim.rdlc"
        Me.rpvTakbulim.Location = New System.Drawing.Point(0, 3)
        Me.rpvTakbulim.Name = "rpvTakbulim"
        Me.rpvTakbulim.Size = New System.Drawing.Size(153, 94)
        Me.rpvTakbulim.TabIndex = 0
        Me.rpvTakbulim.Visible = False
        '
        'rpvKartisDayar
        '
        ReportDataSource2.Name = "dsKartisDayar_dtKartisDayar"
        ReportDataSource2.Value = Me.dtKartisDayarBindingSource
        Me.rpvKartisDayar.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rpvKartisDayar.LocalReport.ReportEmbeddedResource = "VaadBait.rptKartisDayar.rdlc"
        Me.rpvKartisDayar.Location = New System.Drawing.Point(159, 3)
        Me.rpvKartisDayar.Name = "rpvKartisDayar"
        Me.rpvKartisDayar.Size = New System.Drawing.Size(153, 94)
        Me.rpvKartisDayar.TabIndex = 1
        Me.rpvKartisDayar.Visible = False
        '
        'rpvDayarim
        '
        ReportDataSource3.Name = "dsDayarim_dtDayarim"
        ReportDataSource3.Value = Me.dtDayarimBindingSource
        Me.rpvDayarim.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rpvDayarim.LocalReport.ReportEmbeddedResource = "VaadBait.rptDayarim.rdlc"
        Me.rpvDayarim.Location = New System.Drawing.Point(318, 3)
        Me.rpvDayarim.Name = "rpvDayarim"
        Me.rpvDayarim.Size = New System.Drawing.Size(154, 94)
        Me.rpvDayarim.TabIndex = 2
        Me.rpvDayarim.Visible = False
        '
        'rpvLetter
        '
        ReportDataSource4.Name = "dsLetter_dtLetter"
        ReportDataSource4.Value = Me.dtLetterBindingSource
        Me.rpvLetter.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rpvLetter.LocalReport.ReportEmbeddedResource = "VaadBait.rptLetter.rdlc"
        Me.rpvLetter.Location = New System.Drawing.Point(0, 103)
        Me.rpvLetter.Name = "rpvLetter"
        Me.rpvLetter.Size = New System.Drawing.Size(153, 107)
        Me.rpvLetter.TabIndex = 3
        '
        'rpvAsefa
        '
        ReportDataSource5.Name = "dsAsefa_dtData"
        ReportDataSource5.Value = Me.dtDataBindingSource
        Me.rpvAsefa.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rpvAsefa.LocalReport.ReportEmbeddedResource = "VaadBait.rptAsefa.rdlc"
        Me.rpvAsefa.Location = New System.Drawing.Point(159, 103)
        Me.rpvAsefa.Name = "rpvAsefa"
        Me.rpvAsefa.Size = New System.Drawing.Size(153, 107)
        Me.rpvAsefa.TabIndex = 4
        '
        'rpvHotzaot
        '
        ReportDataSource6.Name = "dsHotzaot_dtHotzaot"
        ReportDataSource6.Value = Me.dtHotzaotBindingSource
        Me.rpvHotzaot.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rpvHotzaot.LocalReport.ReportEmbeddedResource = "VaadBait.rptHotzaot.rdlc"
        Me.rpvHotzaot.Location = New System.Drawing.Point(478, 3)
        Me.rpvHotzaot.Name = "rpvHotzaot"
        Me.rpvHotzaot.Size = New System.Drawing.Size(154, 94)
        Me.rpvHotzaot.TabIndex = 5
        '
        'rpvMaazan
        '
        ReportDataSource7.Name = "dsMaazan_dtMaazan"
        ReportDataSource7.Value = Me.dtMaazanBindingSource
        Me.rpvMaazan.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rpvMaazan.LocalReport.ReportEmbeddedResource = "VaadBait.rptMaazan.rdlc"
        Me.rpvMaazan.Location = New System.Drawing.Point(0, 216)
        Me.rpvMaazan.Name = "rpvMaazan"
        Me.rpvMaazan.Size = New System.Drawing.Size(153, 107)
        Me.rpvMaazan.TabIndex = 6
        '
        'rpvGviya
        '
        ReportDataSource8.Name = "dsGviya_dtGviya"
        ReportDataSource8.Value = Me.dtGviyaBindingSource
        Me.rpvGviya.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rpvGviya.LocalReport.ReportEmbeddedResource = "VaadBait.rptGviya.rdlc"
        Me.rpvGviya.Location = New System.Drawing.Point(319, 103)
        Me.rpvGviya.Name = "rpvGviya"
        Me.rpvGviya.Size = New System.Drawing.Size(153, 107)
        Me.rpvGviya.TabIndex = 7
        '
        'rpvBank
        '
        ReportDataSource9.Name = "dsBank_dtBank"
        ReportDataSource9.Value = Me.dtBankBindingSource
        Me.rpvBank.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rpvBank.LocalReport.ReportEmbeddedResource = "VaadBait.rptBank.rdlc"
        Me.rpvBank.Location = New System.Drawing.Point(478, 103)
        Me.rpvBank.Name = "rpvBank"
        Me.rpvBank.Size = New System.Drawing.Size(154, 107)
        Me.rpvBank.TabIndex = 8
        '
        'rpvHafkadot
        '
        ReportDataSource10.Name = "dsBank_dtBank"
        ReportDataSource10.Value = Me.dtBankBindingSource
        Me.rpvHafkadot.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rpvHafkadot.LocalReport.ReportEmbeddedResource = "VaadBait.rptHafkadot.rdlc"
        Me.rpvHafkadot.Location = New System.Drawing.Point(159, 216)
        Me.rpvHafkadot.Name = "rpvHafkadot"
        Me.rpvHafkadot.Size = New System.Drawing.Size(153, 107)
        Me.rpvHafkadot.TabIndex = 9
        '
        'rpvKabala
        '
        ReportDataSource11.Name = "dsKartisDayar_dtKartisDayar"
        ReportDataSource11.Value = Me.dtKartisDayarBindingSource
        Me.rpvKabala.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rpvKabala.LocalReport.ReportEmbeddedResource = "VaadBait.rptKabala.rdlc"
        Me.rpvKabala.Location = New System.Drawing.Point(318, 216)
        Me.rpvKabala.Name = "rpvKabala"
        Me.rpvKabala.Size = New System.Drawing.Size(154, 106)
        Me.rpvKabala.TabIndex = 10
        '
        'frmReview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(779, 516)
        Me.Controls.Add(Me.rpvKabala)
        Me.Controls.Add(Me.rpvHafkadot)
        Me.Controls.Add(Me.rpvBank)
        Me.Controls.Add(Me.rpvGviya)
        Me.Controls.Add(Me.rpvMaazan)
        Me.Controls.Add(Me.rpvHotzaot)
        Me.Controls.Add(Me.rpvAsefa)
        Me.Controls.Add(Me.rpvLetter)
        Me.Controls.Add(Me.rpvDayarim)
        Me.Controls.Add(Me.rpvKartisDayar)
        Me.Controls.Add(Me.rpvTakbulim)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReview"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "תצוגה מקדימה"
        CType(Me.dtTakbulimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTakbulim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtKartisDayarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsKartisDayar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayarimBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDayarim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtLetterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsLetter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAsefa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtHotzaotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsHotzaot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtMaazanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMaazan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtGviyaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsGviya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rpvTakbulim As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtTakbulimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTakbulim As VaadBait.dsTakbulim
    Friend WithEvents rpvKartisDayar As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtKartisDayarBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsKartisDayar As VaadBait.dsKartisDayar
    Friend WithEvents rpvDayarim As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDayarimBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsDayarim As VaadBait.dsDayarim
    Friend WithEvents rpvLetter As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtLetterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsLetter As VaadBait.dsLetter
    Friend WithEvents rpvAsefa As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAsefa As VaadBait.dsAsefa
    Friend WithEvents rpvHotzaot As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtHotzaotBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsHotzaot As VaadBait.dsHotzaot
    Friend WithEvents rpvMaazan As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtMaazanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsMaazan As VaadBait.dsMaazan
    Friend WithEvents rpvGviya As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtGviyaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsGviya As VaadBait.dsGviya
    Friend WithEvents rpvBank As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsBank As VaadBait.dsBank
    Friend WithEvents rpvHafkadot As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rpvKabala As Microsoft.Reporting.WinForms.ReportViewer
End Class
