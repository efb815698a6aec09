<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIndexes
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIndexes))
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.grpVaadMembers = New System.Windows.Forms.GroupBox()
        Me.dtgVMembers = New System.Windows.Forms.DataGridView()
        Me.btnVMDelete = New System.Windows.Forms.Button()
        Me.btnVMUpdate = New System.Windows.Forms.Button()
        Me.btnVMAddNew = New System.Windows.Forms.Button()
        Me.txtShemChaverVaad = New System.Windows.Forms.TextBox()
        Me.grpHotzaot = New System.Windows.Forms.GroupBox()
        Me.dtgSugHotzaa = New System.Windows.Forms.DataGridView()
        Me.btnSugHotzaaDelete = New System.Windows.Forms.Button()
        Me.btnSugHotzaaUpdate = New System.Windows.Forms.Button()
        Me.btnSugHotzaaAddNew = New System.Windows.Forms.Button()
        Me.txtSugHotzaa = New System.Windows.Forms.TextBox()
        Me.grpTakbulim = New System.Windows.Forms.GroupBox()
        Me.dtgSugTakbul = New System.Windows.Forms.DataGridView()
        Me.btnSugTakbulDelete = New System.Windows.Forms.Button()
        Me.btnSugTakbulUpdate = New System.Windows.Forms.Button()
        Me.btnSugTakbulAddNew = New System.Windows.Forms.Button()
        Me.txtSugTakbul = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.grpVaadMembers.SuspendLayout()
        CType(Me.dtgVMembers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpHotzaot.SuspendLayout()
        CType(Me.dtgSugHotzaa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTakbulim.SuspendLayout()
        CType(Me.dtgSugTakbul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(116, 25)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(666, 23)
        Me.lblPeula.TabIndex = 271
        Me.lblPeula.Text = "אינדקסים - חברי ועד / הוצאות / תקבולים"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnBitul
        '
        Me.btnBitul.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnBitul.BackColor = System.Drawing.Color.Transparent
        Me.btnBitul.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnBitul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBitul.FlatAppearance.BorderSize = 0
        Me.btnBitul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBitul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBitul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBitul.ForeColor = System.Drawing.Color.Lavender
        Me.btnBitul.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBitul.Location = New System.Drawing.Point(20, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 279
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'grpVaadMembers
        '
        Me.grpVaadMembers.BackColor = System.Drawing.Color.LightSteelBlue
        Me.grpVaadMembers.Controls.Add(Me.dtgVMembers)
        Me.grpVaadMembers.Controls.Add(Me.btnVMDelete)
        Me.grpVaadMembers.Controls.Add(Me.btnVMUpdate)
        Me.grpVaadMembers.Controls.Add(Me.btnVMAddNew)
        Me.grpVaadMembers.Controls.Add(Me.txtShemChaverVaad)
        Me.grpVaadMembers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpVaadMembers.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.grpVaadMembers.Location = New System.Drawing.Point(582, 3)
        Me.grpVaadMembers.Name = "grpVaadMembers"
        Me.grpVaadMembers.Size = New System.Drawing.Size(283, 416)
        Me.grpVaadMembers.TabIndex = 280
        Me.grpVaadMembers.TabStop = False
        Me.grpVaadMembers.Text = "אינדקס חברי ועד"
        '
        'dtgVMembers
        '
        Me.dtgVMembers.AllowUserToAddRows = False
        Me.dtgVMembers.AllowUserToDeleteRows = False
        Me.dtgVMembers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgVMembers.BackgroundColor = System.Drawing.Color.White
        Me.dtgVMembers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgVMembers.Location = New System.Drawing.Point(14, 28)
        Me.dtgVMembers.Name = "dtgVMembers"
        Me.dtgVMembers.Size = New System.Drawing.Size(254, 246)
        Me.dtgVMembers.TabIndex = 280
        '
        'btnVMDelete
        '
        Me.btnVMDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVMDelete.Location = New System.Drawing.Point(14, 374)
        Me.btnVMDelete.Name = "btnVMDelete"
        Me.btnVMDelete.Size = New System.Drawing.Size(254, 23)
        Me.btnVMDelete.TabIndex = 4
        Me.btnVMDelete.Text = "מחק"
        Me.btnVMDelete.UseVisualStyleBackColor = True
        '
        'btnVMUpdate
        '
        Me.btnVMUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVMUpdate.Location = New System.Drawing.Point(14, 345)
        Me.btnVMUpdate.Name = "btnVMUpdate"
        Me.btnVMUpdate.Size = New System.Drawing.Size(254, 23)
        Me.btnVMUpdate.TabIndex = 3
        Me.btnVMUpdate.Text = "עדכן שינויים"
        Me.btnVMUpdate.UseVisualStyleBackColor = True
        '
        'btnVMAddNew
        '
        Me.btnVMAddNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVMAddNew.Location = New System.Drawing.Point(15, 316)
        Me.btnVMAddNew.Name = "btnVMAddNew"
        Me.btnVMAddNew.Size = New System.Drawing.Size(254, 23)
        Me.btnVMAddNew.TabIndex = 2
        Me.btnVMAddNew.Text = "שמור חדש"
        Me.btnVMAddNew.UseVisualStyleBackColor = True
        '
        'txtShemChaverVaad
        '
        Me.txtShemChaverVaad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtShemChaverVaad.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtShemChaverVaad.Location = New System.Drawing.Point(15, 284)
        Me.txtShemChaverVaad.Name = "txtShemChaverVaad"
        Me.txtShemChaverVaad.Size = New System.Drawing.Size(253, 20)
        Me.txtShemChaverVaad.TabIndex = 1
        Me.txtShemChaverVaad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpHotzaot
        '
        Me.grpHotzaot.BackColor = System.Drawing.Color.CornflowerBlue
        Me.grpHotzaot.Controls.Add(Me.dtgSugHotzaa)
        Me.grpHotzaot.Controls.Add(Me.btnSugHotzaaDelete)
        Me.grpHotzaot.Controls.Add(Me.btnSugHotzaaUpdate)
        Me.grpHotzaot.Controls.Add(Me.btnSugHotzaaAddNew)
        Me.grpHotzaot.Controls.Add(Me.txtSugHotzaa)
        Me.grpHotzaot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpHotzaot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.grpHotzaot.Location = New System.Drawing.Point(293, 3)
        Me.grpHotzaot.Name = "grpHotzaot"
        Me.grpHotzaot.Size = New System.Drawing.Size(283, 416)
        Me.grpHotzaot.TabIndex = 281
        Me.grpHotzaot.TabStop = False
        Me.grpHotzaot.Text = "אינדקס הוצאות"
        '
        'dtgSugHotzaa
        '
        Me.dtgSugHotzaa.AllowUserToAddRows = False
        Me.dtgSugHotzaa.AllowUserToDeleteRows = False
        Me.dtgSugHotzaa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgSugHotzaa.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugHotzaa.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dtgSugHotzaa.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgSugHotzaa.DefaultCellStyle = DataGridViewCellStyle5
        Me.dtgSugHotzaa.Location = New System.Drawing.Point(14, 28)
        Me.dtgSugHotzaa.Name = "dtgSugHotzaa"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugHotzaa.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dtgSugHotzaa.Size = New System.Drawing.Size(254, 246)
        Me.dtgSugHotzaa.TabIndex = 280
        '
        'btnSugHotzaaDelete
        '
        Me.btnSugHotzaaDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugHotzaaDelete.Location = New System.Drawing.Point(14, 374)
        Me.btnSugHotzaaDelete.Name = "btnSugHotzaaDelete"
        Me.btnSugHotzaaDelete.Size = New System.Drawing.Size(254, 23)
        Me.btnSugHotzaaDelete.TabIndex = 4
        Me.btnSugHotzaaDelete.Text = "מחק"
        Me.btnSugHotzaaDelete.UseVisualStyleBackColor = True
        '
        'btnSugHotzaaUpdate
        '
        Me.btnSugHotzaaUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugHotzaaUpdate.Location = New System.Drawing.Point(14, 345)
        Me.btnSugHotzaaUpdate.Name = "btnSugHotzaaUpdate"
        Me.btnSugHotzaaUpdate.Size = New System.Drawing.Size(254, 23)
        Me.btnSugHotzaaUpdate.TabIndex = 3
        Me.btnSugHotzaaUpdate.Text = "עדכן שינויים"
        Me.btnSugHotzaaUpdate.UseVisualStyleBackColor = True
        '
        'btnSugHotzaaAddNew
        '
        Me.btnSugHotzaaAddNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugHotzaaAddNew.Location = New System.Drawing.Point(15, 316)
        Me.btnSugHotzaaAddNew.Name = "btnSugHotzaaAddNew"
        Me.btnSugHotzaaAddNew.Size = New System.Drawing.Size(254, 23)
        Me.btnSugHotzaaAddNew.TabIndex = 2
        Me.btnSugHotzaaAddNew.Text = "שמור חדש"
        Me.btnSugHotzaaAddNew.UseVisualStyleBackColor = True
        '
        'txtSugHotzaa
        '
        Me.txtSugHotzaa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSugHotzaa.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtSugHotzaa.Location = New System.Drawing.Point(15, 284)
        Me.txtSugHotzaa.Name = "txtSugHotzaa"
        Me.txtSugHotzaa.Size = New System.Drawing.Size(253, 20)
        Me.txtSugHotzaa.TabIndex = 1
        Me.txtSugHotzaa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpTakbulim
        '
        Me.grpTakbulim.BackColor = System.Drawing.Color.LightSkyBlue
        Me.grpTakbulim.Controls.Add(Me.dtgSugTakbul)
        Me.grpTakbulim.Controls.Add(Me.btnSugTakbulDelete)
        Me.grpTakbulim.Controls.Add(Me.btnSugTakbulUpdate)
        Me.grpTakbulim.Controls.Add(Me.btnSugTakbulAddNew)
        Me.grpTakbulim.Controls.Add(Me.txtSugTakbul)
        Me.grpTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpTakbulim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.grpTakbulim.Location = New System.Drawing.Point(3, 3)
        Me.grpTakbulim.Name = "grpTakbulim"
        Me.grpTakbulim.Size = New System.Drawing.Size(284, 416)
        Me.grpTakbulim.TabIndex = 282
        Me.grpTakbulim.TabStop = False
        Me.grpTakbulim.Text = "אינדקס תקבולים"
        '
        'dtgSugTakbul
        '
        Me.dtgSugTakbul.AllowUserToAddRows = False
        Me.dtgSugTakbul.AllowUserToDeleteRows = False
        Me.dtgSugTakbul.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgSugTakbul.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugTakbul.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dtgSugTakbul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgSugTakbul.DefaultCellStyle = DataGridViewCellStyle8
        Me.dtgSugTakbul.Location = New System.Drawing.Point(14, 28)
        Me.dtgSugTakbul.Name = "dtgSugTakbul"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugTakbul.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dtgSugTakbul.Size = New System.Drawing.Size(255, 246)
        Me.dtgSugTakbul.TabIndex = 280
        '
        'btnSugTakbulDelete
        '
        Me.btnSugTakbulDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugTakbulDelete.Location = New System.Drawing.Point(14, 374)
        Me.btnSugTakbulDelete.Name = "btnSugTakbulDelete"
        Me.btnSugTakbulDelete.Size = New System.Drawing.Size(255, 23)
        Me.btnSugTakbulDelete.TabIndex = 4
        Me.btnSugTakbulDelete.Text = "מחק"
        Me.btnSugTakbulDelete.UseVisualStyleBackColor = True
        '
        'btnSugTakbulUpdate
        '
        Me.btnSugTakbulUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugTakbulUpdate.Location = New System.Drawing.Point(14, 345)
        Me.btnSugTakbulUpdate.Name = "btnSugTakbulUpdate"
        Me.btnSugTakbulUpdate.Size = New System.Drawing.Size(255, 23)
        Me.btnSugTakbulUpdate.TabIndex = 3
        Me.btnSugTakbulUpdate.Text = "עדכן שינויים"
        Me.btnSugTakbulUpdate.UseVisualStyleBackColor = True
        '
        'btnSugTakbulAddNew
        '
        Me.btnSugTakbulAddNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSugTakbulAddNew.Location = New System.Drawing.Point(15, 316)
        Me.btnSugTakbulAddNew.Name = "btnSugTakbulAddNew"
        Me.btnSugTakbulAddNew.Size = New System.Drawing.Size(255, 23)
        Me.btnSugTakbulAddNew.TabIndex = 2
        Me.btnSugTakbulAddNew.Text = "שמור חדש"
        Me.btnSugTakbulAddNew.UseVisualStyleBackColor = True
        '
        'txtSugTakbul
        '
        Me.txtSugTakbul.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSugTakbul.ForeColor = System.Drawing.Color.RoyalBlue
        Me.txtSugTakbul.Location = New System.Drawing.Point(15, 284)
        Me.txtSugTakbul.Name = "txtSugTakbul"
        Me.txtSugTakbul.Size = New System.Drawing.Size(254, 20)
        Me.txtSugTakbul.TabIndex = 1
        Me.txtSugTakbul.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.program_group
        Me.PictureBox2.Location = New System.Drawing.Point(839, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 311
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.program_group
        Me.PictureBox1.Location = New System.Drawing.Point(21, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 312
        Me.PictureBox1.TabStop = False
        '
        'btnVideo
        '
        Me.btnVideo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnVideo.BackColor = System.Drawing.Color.Transparent
        Me.btnVideo.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideo.FlatAppearance.BorderSize = 0
        Me.btnVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.Lavender
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
        Me.btnVideo.Location = New System.Drawing.Point(79, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 334
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(21, 500)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(135, 66)
        Me.FlowLayoutPanel1.TabIndex = 335
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.grpVaadMembers, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.grpHotzaot, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.grpTakbulim, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 75)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(868, 422)
        Me.TableLayoutPanel1.TabIndex = 336
        '
        'frmIndexes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIndexes"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "אינדקסים"
        Me.grpVaadMembers.ResumeLayout(False)
        Me.grpVaadMembers.PerformLayout()
        CType(Me.dtgVMembers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpHotzaot.ResumeLayout(False)
        Me.grpHotzaot.PerformLayout()
        CType(Me.dtgSugHotzaa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTakbulim.ResumeLayout(False)
        Me.grpTakbulim.PerformLayout()
        CType(Me.dtgSugTakbul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents grpVaadMembers As System.Windows.Forms.GroupBox
    Friend WithEvents btnVMDelete As System.Windows.Forms.Button
    Friend WithEvents btnVMUpdate As System.Windows.Forms.Button
    Friend WithEvents btnVMAddNew As System.Windows.Forms.Button
    Friend WithEvents txtShemChaverVaad As System.Windows.Forms.TextBox
    Friend WithEvents dtgVMembers As System.Windows.Forms.DataGridView
    Friend WithEvents grpHotzaot As System.Windows.Forms.GroupBox
    Friend WithEvents dtgSugHotzaa As System.Windows.Forms.DataGridView
    Friend WithEvents btnSugHotzaaDelete As System.Windows.Forms.Button
    Friend WithEvents btnSugHotzaaUpdate As System.Windows.Forms.Button
    Friend WithEvents btnSugHotzaaAddNew As System.Windows.Forms.Button
    Friend WithEvents txtSugHotzaa As System.Windows.Forms.TextBox
    Friend WithEvents grpTakbulim As System.Windows.Forms.GroupBox
    Friend WithEvents dtgSugTakbul As System.Windows.Forms.DataGridView
    Friend WithEvents btnSugTakbulDelete As System.Windows.Forms.Button
    Friend WithEvents btnSugTakbulUpdate As System.Windows.Forms.Button
    Friend WithEvents btnSugTakbulAddNew As System.Windows.Forms.Button
    Friend WithEvents txtSugTakbul As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
