Partial Class frmTakbulim
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTakbulim))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.dtgTakbulim = New System.Windows.Forms.DataGridView()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.btnPrintTakbulimList = New System.Windows.Forms.Button()
        Me.txtTo = New System.Windows.Forms.DateTimePicker()
        Me.txtFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnShow = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSachSchum = New System.Windows.Forms.Label()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblSearch = New System.Windows.Forms.Label()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.txtCheshbonNum = New System.Windows.Forms.TextBox()
        Me.txtSnifNum = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtBankNum = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCheckNum = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cmbVMembers = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSchum = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtPdate = New System.Windows.Forms.DateTimePicker()
        Me.cmbOfenTashlum = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtPerut = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbSugTakbul = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtKabalaNum = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtTdate = New System.Windows.Forms.DateTimePicker()
        Me.lblDiraNumLname = New System.Windows.Forms.Label()
        Me.dtgDayarListTakbulim = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblChyuvLoShulam = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblChyuvItra = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblChyuvShulam = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblChyuvChodshi = New System.Windows.Forms.Label()
        Me.lblSamen = New System.Windows.Forms.Label()
        Me.chkJul = New System.Windows.Forms.CheckBox()
        Me.chkAug = New System.Windows.Forms.CheckBox()
        Me.chkSep = New System.Windows.Forms.CheckBox()
        Me.chkOct = New System.Windows.Forms.CheckBox()
        Me.chkNov = New System.Windows.Forms.CheckBox()
        Me.chkDec = New System.Windows.Forms.CheckBox()
        Me.chkMay = New System.Windows.Forms.CheckBox()
        Me.chkJun = New System.Windows.Forms.CheckBox()
        Me.chkMar = New System.Windows.Forms.CheckBox()
        Me.chkApr = New System.Windows.Forms.CheckBox()
        Me.chkFeb = New System.Windows.Forms.CheckBox()
        Me.chkJan = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbShana = New System.Windows.Forms.ComboBox()
        Me.txtGviyaShnati = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblEmailK = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblAvodaK = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblPelK = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblTelK = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblPaeilK = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblStatusk = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblDayar2K = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblDayar1K = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.dtgSugTakbul = New System.Windows.Forms.DataGridView()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblLnameK = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblDiraNumK = New System.Windows.Forms.Label()
        Me.dtgKartisDayarimList = New System.Windows.Forms.DataGridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlpTakbulim = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpKartisDayar = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDiraUserKartisTakbulChoose = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnBecharDiraKartisChoose = New System.Windows.Forms.Button()
        Me.txtDiraKartisChoose = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpTakbulNew = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpDiraUserAddNewTakbulChoose = New System.Windows.Forms.TableLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnBecharDiraChoose = New System.Windows.Forms.Button()
        Me.txtDiraChoose = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.tlpShnati = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAtraa = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgTakbulim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgDayarListTakbulim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgSugTakbul, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgKartisDayarimList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tlpTakbulim.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tlpKartisDayar.SuspendLayout()
        Me.tlpDiraUserKartisTakbulChoose.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.tlpTakbulNew.SuspendLayout()
        Me.tlpDiraUserAddNewTakbulChoose.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.tlpShnati.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        'PictureBox2
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.emblem_money
        Me.PictureBox2.Location = New System.Drawing.Point(19, 19)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 303
        Me.PictureBox2.TabStop = False
        'PictureBox1
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.emblem_money
        Me.PictureBox1.Location = New System.Drawing.Point(851, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 302
        Me.PictureBox1.TabStop = False
        'lblPeula
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(113, 18)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(678, 23)
        Me.lblPeula.TabIndex = 301
        Me.lblPeula.Text = "כותרת מתאימה לטופס תקבולים"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'dtgTakbulim
        Me.dtgTakbulim.AllowUserToAddRows = False
        Me.dtgTakbulim.AllowUserToDeleteRows = False
        Me.dtgTakbulim.BackgroundColor = System.Drawing.Color.White
        Me.dtgTakbulim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgTakbulim.Location = New System.Drawing.Point(3, 3)
        Me.dtgTakbulim.Name = "dtgTakbulim"
        Me.dtgTakbulim.Size = New System.Drawing.Size(81, 20)
        Me.dtgTakbulim.TabIndex = 304
        'btnBitul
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
        Me.btnBitul.Location = New System.Drawing.Point(3, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 305
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        'btnPrintTakbulimList
        Me.btnPrintTakbulimList.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnPrintTakbulimList.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintTakbulimList.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnPrintTakbulimList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPrintTakbulimList.FlatAppearance.BorderSize = 0
        Me.btnPrintTakbulimList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnPrintTakbulimList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintTakbulimList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnPrintTakbulimList.ForeColor = System.Drawing.Color.Lavender
        Me.btnPrintTakbulimList.Image = My.Resources.Resources.printer_2
        Me.btnPrintTakbulimList.Location = New System.Drawing.Point(121, 3)
        Me.btnPrintTakbulimList.Name = "btnPrintTakbulimList"
        Me.btnPrintTakbulimList.Size = New System.Drawing.Size(53, 72)
        Me.btnPrintTakbulimList.TabIndex = 306
        Me.btnPrintTakbulimList.UseVisualStyleBackColor = False
        'txtTo
        Me.txtTo.CustomFormat = "dd/MM/yyyy"
        Me.txtTo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtTo.Location = New System.Drawing.Point(84, 35)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.RightToLeftLayout = True
        Me.txtTo.Size = New System.Drawing.Size(79, 20)
        Me.txtTo.TabIndex = 315
        'txtFrom
        Me.txtFrom.CustomFormat = "dd/MM/yyyy"
        Me.txtFrom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtFrom.Location = New System.Drawing.Point(169, 35)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.RightToLeftLayout = True
        Me.txtFrom.Size = New System.Drawing.Size(79, 20)
        Me.txtFrom.TabIndex = 316
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightCyan
        Me.Label1.Location = New System.Drawing.Point(169, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 32)
        Me.Label1.TabIndex = 317
        Me.Label1.Text = "מתאריך:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightCyan
        Me.Label2.Location = New System.Drawing.Point(84, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 32)
        Me.Label2.TabIndex = 318
        Me.Label2.Text = "עד תאריך:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'btnShow
        Me.btnShow.BackColor = System.Drawing.Color.Transparent
        Me.btnShow.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow.FlatAppearance.BorderSize = 0
        Me.btnShow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnShow.ForeColor = System.Drawing.Color.Lavender
        Me.btnShow.Image = My.Resources.Resources.Sales_report_32
        Me.btnShow.Location = New System.Drawing.Point(3, 3)
        Me.btnShow.Name = "btnShow"
        Me.TableLayoutPanel2.SetRowSpan(Me.btnShow, 2)
        Me.btnShow.Size = New System.Drawing.Size(75, 58)
        Me.btnShow.TabIndex = 319
        Me.btnShow.UseVisualStyleBackColor = False
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.LightCyan
        Me.Label3.Location = New System.Drawing.Point(214, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 32)
        Me.Label3.TabIndex = 320
        Me.Label3.Text = "סך הכל:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.LightCyan
        Me.Label4.Location = New System.Drawing.Point(214, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 32)
        Me.Label4.TabIndex = 321
        Me.Label4.Text = "סה""כ סכום:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblSachSchum
        Me.lblSachSchum.BackColor = System.Drawing.Color.Transparent
        Me.lblSachSchum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSachSchum.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSachSchum.ForeColor = System.Drawing.Color.Aqua
        Me.lblSachSchum.Location = New System.Drawing.Point(161, 32)
        Me.lblSachSchum.Name = "lblSachSchum"
        Me.lblSachSchum.Size = New System.Drawing.Size(47, 32)
        Me.lblSachSchum.TabIndex = 323
        Me.lblSachSchum.Text = "155125.00"
        Me.lblSachSchum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lblCount
        Me.lblCount.BackColor = System.Drawing.Color.Transparent
        Me.lblCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCount.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblCount.ForeColor = System.Drawing.Color.Aqua
        Me.lblCount.Location = New System.Drawing.Point(161, 0)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(47, 32)
        Me.lblCount.TabIndex = 322
        Me.lblCount.Text = "1555"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.LightCyan
        Me.Label7.Location = New System.Drawing.Point(111, 32)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(44, 32)
        Me.Label7.TabIndex = 325
        Me.Label7.Text = "ש""ח"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.LightCyan
        Me.Label8.Location = New System.Drawing.Point(111, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 32)
        Me.Label8.TabIndex = 324
        Me.Label8.Text = "פעולות"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btnUpdate
        Me.btnUpdate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Lavender
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdate.Location = New System.Drawing.Point(239, 3)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(53, 72)
        Me.btnUpdate.TabIndex = 328
        Me.btnUpdate.Text = "עדכן"
        Me.btnUpdate.UseVisualStyleBackColor = False
        'btnSave
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(298, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(53, 72)
        Me.btnSave.TabIndex = 327
        Me.btnSave.Text = "שמור"
        Me.btnSave.UseVisualStyleBackColor = False
        'btnDelete
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(180, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(53, 72)
        Me.btnDelete.TabIndex = 326
        Me.btnDelete.Text = "מחק"
        Me.btnDelete.UseVisualStyleBackColor = False
        'txtSearch
        Me.txtSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSearch.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearch.Location = New System.Drawing.Point(3, 35)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(102, 20)
        Me.txtSearch.TabIndex = 330
        'lblSearch
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSearch.Font = New System.Drawing.Font("Narkisim", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSearch.ForeColor = System.Drawing.Color.LightBlue
        Me.lblSearch.Location = New System.Drawing.Point(3, 0)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(102, 32)
        Me.lblSearch.TabIndex = 331
        Me.lblSearch.Text = "חפש:"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'btnVideo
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
        Me.btnVideo.Location = New System.Drawing.Point(62, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 332
        Me.btnVideo.UseVisualStyleBackColor = False
        'txtCheshbonNum
        Me.txtCheshbonNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCheshbonNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheshbonNum.Location = New System.Drawing.Point(566, 58)
        Me.txtCheshbonNum.MaxLength = 9
        Me.txtCheshbonNum.Name = "txtCheshbonNum"
        Me.txtCheshbonNum.Size = New System.Drawing.Size(77, 20)
        Me.txtCheshbonNum.TabIndex = 329
        Me.txtCheshbonNum.Text = "12345678955"
        Me.txtCheshbonNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtSnifNum
        Me.txtSnifNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSnifNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSnifNum.Location = New System.Drawing.Point(467, 58)
        Me.txtSnifNum.MaxLength = 9
        Me.txtSnifNum.Name = "txtSnifNum"
        Me.txtSnifNum.Size = New System.Drawing.Size(93, 20)
        Me.txtSnifNum.TabIndex = 330
        Me.txtSnifNum.Text = "123"
        Me.txtSnifNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label18.Location = New System.Drawing.Point(467, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(93, 14)
        Me.Label18.TabIndex = 350
        Me.Label18.Text = "סניף:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label19.Location = New System.Drawing.Point(566, 41)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 14)
        Me.Label19.TabIndex = 352
        Me.Label19.Text = "חשבון:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtBankNum
        Me.txtBankNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBankNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBankNum.Location = New System.Drawing.Point(357, 58)
        Me.txtBankNum.MaxLength = 9
        Me.txtBankNum.Name = "txtBankNum"
        Me.txtBankNum.Size = New System.Drawing.Size(104, 20)
        Me.txtBankNum.TabIndex = 331
        Me.txtBankNum.Text = "12"
        Me.txtBankNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label17.Location = New System.Drawing.Point(357, 41)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 14)
        Me.Label17.TabIndex = 348
        Me.Label17.Text = "בנק:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtCheckNum
        Me.txtCheckNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCheckNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCheckNum.Location = New System.Drawing.Point(245, 58)
        Me.txtCheckNum.MaxLength = 9
        Me.txtCheckNum.Name = "txtCheckNum"
        Me.txtCheckNum.Size = New System.Drawing.Size(106, 20)
        Me.txtCheckNum.TabIndex = 332
        Me.txtCheckNum.Text = "1234"
        Me.txtCheckNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(245, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 14)
        Me.Label16.TabIndex = 346
        Me.Label16.Text = "צ'ק:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'cmbVMembers
        Me.cmbVMembers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbVMembers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVMembers.ForeColor = System.Drawing.Color.Blue
        Me.cmbVMembers.FormattingEnabled = True
        Me.cmbVMembers.Location = New System.Drawing.Point(3, 58)
        Me.cmbVMembers.Name = "cmbVMembers"
        Me.cmbVMembers.Size = New System.Drawing.Size(78, 21)
        Me.cmbVMembers.TabIndex = 335
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label22.Location = New System.Drawing.Point(3, 41)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 14)
        Me.Label22.TabIndex = 350
        Me.Label22.Text = "התקבל ע""י:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtSchum
        Me.txtSchum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSchum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSchum.Location = New System.Drawing.Point(87, 58)
        Me.txtSchum.Name = "txtSchum"
        Me.txtSchum.Size = New System.Drawing.Size(65, 20)
        Me.txtSchum.TabIndex = 334
        Me.txtSchum.Text = "1555.00"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label21.Location = New System.Drawing.Point(87, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 14)
        Me.Label21.TabIndex = 348
        Me.Label21.Text = "סכום:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label20.Location = New System.Drawing.Point(158, 41)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(81, 14)
        Me.Label20.TabIndex = 347
        Me.Label20.Text = "ת.פרעון:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtPdate
        Me.txtPdate.CustomFormat = "dd/MM/yyyy"
        Me.txtPdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtPdate.Location = New System.Drawing.Point(158, 58)
        Me.txtPdate.Name = "txtPdate"
        Me.txtPdate.RightToLeftLayout = True
        Me.txtPdate.Size = New System.Drawing.Size(81, 20)
        Me.txtPdate.TabIndex = 333
        'cmbOfenTashlum
        Me.cmbOfenTashlum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbOfenTashlum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOfenTashlum.ForeColor = System.Drawing.Color.Blue
        Me.cmbOfenTashlum.FormattingEnabled = True
        Me.cmbOfenTashlum.Items.AddRange(New Object() {"מזומן", "המחאה", "ה.בנקאית", "הוראת קבע", "אשראי"})
        Me.cmbOfenTashlum.Location = New System.Drawing.Point(245, 17)
        Me.cmbOfenTashlum.Name = "cmbOfenTashlum"
        Me.cmbOfenTashlum.Size = New System.Drawing.Size(106, 21)
        Me.cmbOfenTashlum.TabIndex = 327
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(245, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(106, 14)
        Me.Label15.TabIndex = 336
        Me.Label15.Text = "אופן תשלום:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtPerut
        Me.TableLayoutPanel5.SetColumnSpan(Me.txtPerut, 3)
        Me.txtPerut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPerut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPerut.Location = New System.Drawing.Point(3, 17)
        Me.txtPerut.Name = "txtPerut"
        Me.txtPerut.Size = New System.Drawing.Size(236, 20)
        Me.txtPerut.TabIndex = 328
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label14, 3)
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label14.Location = New System.Drawing.Point(3, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(236, 14)
        Me.Label14.TabIndex = 334
        Me.Label14.Text = "פירוט:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'cmbSugTakbul
        Me.cmbSugTakbul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbSugTakbul.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSugTakbul.ForeColor = System.Drawing.Color.Blue
        Me.cmbSugTakbul.FormattingEnabled = True
        Me.cmbSugTakbul.Location = New System.Drawing.Point(357, 17)
        Me.cmbSugTakbul.Name = "cmbSugTakbul"
        Me.cmbSugTakbul.Size = New System.Drawing.Size(104, 21)
        Me.cmbSugTakbul.TabIndex = 326
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(357, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 14)
        Me.Label13.TabIndex = 332
        Me.Label13.Text = "תקבול עבור:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtKabalaNum
        Me.txtKabalaNum.BackColor = System.Drawing.Color.LightCyan
        Me.txtKabalaNum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtKabalaNum.Enabled = False
        Me.txtKabalaNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtKabalaNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKabalaNum.Location = New System.Drawing.Point(566, 17)
        Me.txtKabalaNum.Name = "txtKabalaNum"
        Me.txtKabalaNum.Size = New System.Drawing.Size(77, 20)
        Me.txtKabalaNum.TabIndex = 331
        Me.txtKabalaNum.Text = "00000"
        Me.txtKabalaNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label12.Location = New System.Drawing.Point(566, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 14)
        Me.Label12.TabIndex = 327
        Me.Label12.Text = "מס' קבלה:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label11.Location = New System.Drawing.Point(467, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(93, 14)
        Me.Label11.TabIndex = 326
        Me.Label11.Text = "ת.תשלום:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'txtTdate
        Me.txtTdate.CustomFormat = "dd/MM/yyyy"
        Me.txtTdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtTdate.Location = New System.Drawing.Point(467, 17)
        Me.txtTdate.Name = "txtTdate"
        Me.txtTdate.RightToLeftLayout = True
        Me.txtTdate.Size = New System.Drawing.Size(93, 20)
        Me.txtTdate.TabIndex = 325
        'lblDiraNumLname
        Me.lblDiraNumLname.AutoSize = True
        Me.lblDiraNumLname.BackColor = System.Drawing.Color.Transparent
        Me.lblDiraNumLname.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiraNumLname.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDiraNumLname.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblDiraNumLname.Location = New System.Drawing.Point(3, 0)
        Me.lblDiraNumLname.Name = "lblDiraNumLname"
        Me.lblDiraNumLname.Size = New System.Drawing.Size(646, 42)
        Me.lblDiraNumLname.TabIndex = 324
        Me.lblDiraNumLname.Text = "דירה: 1005  /  משפחת פלוני"
        Me.lblDiraNumLname.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'dtgDayarListTakbulim
        Me.dtgDayarListTakbulim.BackgroundColor = System.Drawing.Color.White
        Me.dtgDayarListTakbulim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgDayarListTakbulim.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgDayarListTakbulim.Location = New System.Drawing.Point(655, 45)
        Me.dtgDayarListTakbulim.MultiSelect = False
        Me.dtgDayarListTakbulim.Name = "dtgDayarListTakbulim"
        Me.dtgDayarListTakbulim.Size = New System.Drawing.Size(222, 82)
        Me.dtgDayarListTakbulim.TabIndex = 0
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label10.Location = New System.Drawing.Point(604, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 42)
        Me.Label10.TabIndex = 395
        Me.Label10.Text = "חודשים לא שולמו:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblChyuvLoShulam
        Me.lblChyuvLoShulam.BackColor = System.Drawing.Color.Transparent
        Me.lblChyuvLoShulam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChyuvLoShulam.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblChyuvLoShulam.ForeColor = System.Drawing.Color.Navy
        Me.lblChyuvLoShulam.Location = New System.Drawing.Point(604, 42)
        Me.lblChyuvLoShulam.Name = "lblChyuvLoShulam"
        Me.lblChyuvLoShulam.Size = New System.Drawing.Size(63, 195)
        Me.lblChyuvLoShulam.TabIndex = 394
        Me.lblChyuvLoShulam.Text = "10"
        Me.lblChyuvLoShulam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label32.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label32.Location = New System.Drawing.Point(480, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 42)
        Me.Label32.TabIndex = 393
        Me.Label32.Text = "יתרת חוב:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblChyuvItra
        Me.lblChyuvItra.BackColor = System.Drawing.Color.Transparent
        Me.lblChyuvItra.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChyuvItra.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblChyuvItra.ForeColor = System.Drawing.Color.Navy
        Me.lblChyuvItra.Location = New System.Drawing.Point(480, 42)
        Me.lblChyuvItra.Name = "lblChyuvItra"
        Me.lblChyuvItra.Size = New System.Drawing.Size(60, 195)
        Me.lblChyuvItra.TabIndex = 392
        Me.lblChyuvItra.Text = "0.00"
        Me.lblChyuvItra.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label36.Location = New System.Drawing.Point(673, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(66, 42)
        Me.Label36.TabIndex = 391
        Me.Label36.Text = "מס' חודשים שולמו:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblChyuvShulam
        Me.lblChyuvShulam.BackColor = System.Drawing.Color.Transparent
        Me.lblChyuvShulam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChyuvShulam.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblChyuvShulam.ForeColor = System.Drawing.Color.Navy
        Me.lblChyuvShulam.Location = New System.Drawing.Point(673, 42)
        Me.lblChyuvShulam.Name = "lblChyuvShulam"
        Me.lblChyuvShulam.Size = New System.Drawing.Size(66, 195)
        Me.lblChyuvShulam.TabIndex = 390
        Me.lblChyuvShulam.Text = "10"
        Me.lblChyuvShulam.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label27.Location = New System.Drawing.Point(546, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(52, 42)
        Me.Label27.TabIndex = 389
        Me.Label27.Text = "חיוב חודשי:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblChyuvChodshi
        Me.lblChyuvChodshi.BackColor = System.Drawing.Color.Transparent
        Me.lblChyuvChodshi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblChyuvChodshi.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblChyuvChodshi.ForeColor = System.Drawing.Color.Navy
        Me.lblChyuvChodshi.Location = New System.Drawing.Point(546, 42)
        Me.lblChyuvChodshi.Name = "lblChyuvChodshi"
        Me.lblChyuvChodshi.Size = New System.Drawing.Size(52, 195)
        Me.lblChyuvChodshi.TabIndex = 388
        Me.lblChyuvChodshi.Text = "0.00"
        Me.lblChyuvChodshi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblSamen
        Me.lblSamen.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSamen.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSamen.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblSamen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSamen.Location = New System.Drawing.Point(391, 0)
        Me.lblSamen.Name = "lblSamen"
        Me.TableLayoutPanel6.SetRowSpan(Me.lblSamen, 2)
        Me.lblSamen.Size = New System.Drawing.Size(78, 48)
        Me.lblSamen.TabIndex = 387
        Me.lblSamen.Text = "סמן את החודשים שועד הבית שולם"
        Me.lblSamen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'chkJul
        Me.chkJul.AutoSize = True
        Me.chkJul.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkJul.Location = New System.Drawing.Point(348, 33)
        Me.chkJul.Name = "chkJul"
        Me.chkJul.Size = New System.Drawing.Size(37, 17)
        Me.chkJul.TabIndex = 386
        Me.chkJul.Text = "יול"
        Me.chkJul.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJul.UseVisualStyleBackColor = True
        'chkAug
        Me.chkAug.AutoSize = True
        Me.chkAug.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkAug.Location = New System.Drawing.Point(290, 33)
        Me.chkAug.Name = "chkAug"
        Me.chkAug.Size = New System.Drawing.Size(52, 17)
        Me.chkAug.TabIndex = 385
        Me.chkAug.Text = "אוג"
        Me.chkAug.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAug.UseVisualStyleBackColor = True
        'chkSep
        Me.chkSep.AutoSize = True
        Me.chkSep.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkSep.Location = New System.Drawing.Point(232, 33)
        Me.chkSep.Name = "chkSep"
        Me.chkSep.Size = New System.Drawing.Size(52, 17)
        Me.chkSep.TabIndex = 384
        Me.chkSep.Text = "ספט"
        Me.chkSep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSep.UseVisualStyleBackColor = True
        'chkOct
        Me.chkOct.AutoSize = True
        Me.chkOct.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkOct.Location = New System.Drawing.Point(174, 33)
        Me.chkOct.Name = "chkOct"
        Me.chkOct.Size = New System.Drawing.Size(52, 17)
        Me.chkOct.TabIndex = 383
        Me.chkOct.Text = "אוק"
        Me.chkOct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkOct.UseVisualStyleBackColor = True
        'chkNov
        Me.chkNov.AutoSize = True
        Me.chkNov.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkNov.Location = New System.Drawing.Point(116, 33)
        Me.chkNov.Name = "chkNov"
        Me.chkNov.Size = New System.Drawing.Size(52, 17)
        Me.chkNov.TabIndex = 382
        Me.chkNov.Text = "נוב"
        Me.chkNov.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNov.UseVisualStyleBackColor = True
        'chkDec
        Me.chkDec.AutoSize = True
        Me.chkDec.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkDec.Location = New System.Drawing.Point(3, 33)
        Me.chkDec.Name = "chkDec"
        Me.chkDec.Size = New System.Drawing.Size(107, 17)
        Me.chkDec.TabIndex = 381
        Me.chkDec.Text = "דצמ"
        Me.chkDec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkDec.UseVisualStyleBackColor = True
        'chkMay
        Me.chkMay.AutoSize = True
        Me.chkMay.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkMay.Location = New System.Drawing.Point(116, 3)
        Me.chkMay.Name = "chkMay"
        Me.chkMay.Size = New System.Drawing.Size(52, 17)
        Me.chkMay.TabIndex = 380
        Me.chkMay.Text = "מאי"
        Me.chkMay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkMay.UseVisualStyleBackColor = True
        'chkJun
        Me.chkJun.AutoSize = True
        Me.chkJun.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkJun.Location = New System.Drawing.Point(3, 3)
        Me.chkJun.Name = "chkJun"
        Me.chkJun.Size = New System.Drawing.Size(107, 17)
        Me.chkJun.TabIndex = 379
        Me.chkJun.Text = "יונ"
        Me.chkJun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJun.UseVisualStyleBackColor = True
        'chkMar
        Me.chkMar.AutoSize = True
        Me.chkMar.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkMar.Location = New System.Drawing.Point(232, 3)
        Me.chkMar.Name = "chkMar"
        Me.chkMar.Size = New System.Drawing.Size(52, 17)
        Me.chkMar.TabIndex = 378
        Me.chkMar.Text = "מרץ"
        Me.chkMar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkMar.UseVisualStyleBackColor = True
        'chkApr
        Me.chkApr.AutoSize = True
        Me.chkApr.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkApr.Location = New System.Drawing.Point(174, 3)
        Me.chkApr.Name = "chkApr"
        Me.chkApr.Size = New System.Drawing.Size(52, 17)
        Me.chkApr.TabIndex = 377
        Me.chkApr.Text = "אפר"
        Me.chkApr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkApr.UseVisualStyleBackColor = True
        'chkFeb
        Me.chkFeb.AutoSize = True
        Me.chkFeb.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkFeb.Location = New System.Drawing.Point(290, 3)
        Me.chkFeb.Name = "chkFeb"
        Me.chkFeb.Size = New System.Drawing.Size(52, 17)
        Me.chkFeb.TabIndex = 376
        Me.chkFeb.Text = "פבר"
        Me.chkFeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkFeb.UseVisualStyleBackColor = True
        'chkJan
        Me.chkJan.AutoSize = True
        Me.chkJan.Dock = System.Windows.Forms.DockStyle.Top
        Me.chkJan.Location = New System.Drawing.Point(348, 3)
        Me.chkJan.Name = "chkJan"
        Me.chkJan.Size = New System.Drawing.Size(37, 17)
        Me.chkJan.TabIndex = 375
        Me.chkJan.Text = "ינו"
        Me.chkJan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkJan.UseVisualStyleBackColor = True
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(423, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(1, 42)
        Me.Label9.TabIndex = 374
        Me.Label9.Text = "שנת:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'cmbShana
        Me.cmbShana.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmbShana.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbShana.ForeColor = System.Drawing.Color.Blue
        Me.cmbShana.FormattingEnabled = True
        Me.cmbShana.Items.AddRange(New Object() {"מזומן", "המחאה", "ה.בנקאית", "ה.קבע", "כ.אשראי"})
        Me.cmbShana.Location = New System.Drawing.Point(423, 45)
        Me.cmbShana.Name = "cmbShana"
        Me.cmbShana.Size = New System.Drawing.Size(1, 21)
        Me.cmbShana.TabIndex = 336
        'txtGviyaShnati
        Me.txtGviyaShnati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtGviyaShnati.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtGviyaShnati.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGviyaShnati.Location = New System.Drawing.Point(745, 45)
        Me.txtGviyaShnati.Name = "txtGviyaShnati"
        Me.txtGviyaShnati.Size = New System.Drawing.Size(1, 20)
        Me.txtGviyaShnati.TabIndex = 337
        Me.txtGviyaShnati.Text = "000000"
        Me.txtGviyaShnati.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label6.Location = New System.Drawing.Point(745, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(1, 42)
        Me.Label6.TabIndex = 371
        Me.Label6.Text = "חיוב שנתי:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.SetColumnSpan(Me.Label43, 2)
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(3, 56)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(156, 14)
        Me.Label43.TabIndex = 348
        Me.Label43.Text = "דוא""ל:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblEmailK
        Me.lblEmailK.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel4.SetColumnSpan(Me.lblEmailK, 2)
        Me.lblEmailK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEmailK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblEmailK.ForeColor = System.Drawing.Color.Navy
        Me.lblEmailK.Location = New System.Drawing.Point(3, 70)
        Me.lblEmailK.Name = "lblEmailK"
        Me.lblEmailK.Size = New System.Drawing.Size(156, 43)
        Me.lblEmailK.TabIndex = 347
        Me.lblEmailK.Text = "myemail@server.com"
        Me.lblEmailK.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label41
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label41.Location = New System.Drawing.Point(165, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 14)
        Me.Label41.TabIndex = 346
        Me.Label41.Text = "עבודה:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblAvodaK
        Me.lblAvodaK.BackColor = System.Drawing.Color.Transparent
        Me.lblAvodaK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAvodaK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAvodaK.ForeColor = System.Drawing.Color.Navy
        Me.lblAvodaK.Location = New System.Drawing.Point(165, 70)
        Me.lblAvodaK.Name = "lblAvodaK"
        Me.lblAvodaK.Size = New System.Drawing.Size(76, 43)
        Me.lblAvodaK.TabIndex = 345
        Me.lblAvodaK.Text = "00-0000000"
        Me.lblAvodaK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label39.Location = New System.Drawing.Point(247, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(73, 14)
        Me.Label39.TabIndex = 344
        Me.Label39.Text = "נייד:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblPelK
        Me.lblPelK.BackColor = System.Drawing.Color.Transparent
        Me.lblPelK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPelK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPelK.ForeColor = System.Drawing.Color.Navy
        Me.lblPelK.Location = New System.Drawing.Point(247, 70)
        Me.lblPelK.Name = "lblPelK"
        Me.lblPelK.Size = New System.Drawing.Size(73, 43)
        Me.lblPelK.TabIndex = 343
        Me.lblPelK.Text = "000-0000000"
        Me.lblPelK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label37
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label37.Location = New System.Drawing.Point(326, 56)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(70, 14)
        Me.Label37.TabIndex = 342
        Me.Label37.Text = "טלפון:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblTelK
        Me.lblTelK.BackColor = System.Drawing.Color.Transparent
        Me.lblTelK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTelK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblTelK.ForeColor = System.Drawing.Color.Navy
        Me.lblTelK.Location = New System.Drawing.Point(326, 70)
        Me.lblTelK.Name = "lblTelK"
        Me.lblTelK.Size = New System.Drawing.Size(70, 43)
        Me.lblTelK.TabIndex = 341
        Me.lblTelK.Text = "00-0000000"
        Me.lblTelK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label35.Location = New System.Drawing.Point(3, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(44, 14)
        Me.Label35.TabIndex = 340
        Me.Label35.Text = "פעיל:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblPaeilK
        Me.lblPaeilK.BackColor = System.Drawing.Color.Transparent
        Me.lblPaeilK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPaeilK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPaeilK.ForeColor = System.Drawing.Color.Navy
        Me.lblPaeilK.Location = New System.Drawing.Point(3, 14)
        Me.lblPaeilK.Name = "lblPaeilK"
        Me.lblPaeilK.Size = New System.Drawing.Size(44, 42)
        Me.lblPaeilK.TabIndex = 339
        Me.lblPaeilK.Text = "כן"
        Me.lblPaeilK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label33.Location = New System.Drawing.Point(53, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(106, 14)
        Me.Label33.TabIndex = 338
        Me.Label33.Text = "סטאטוס:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblStatusk
        Me.lblStatusk.BackColor = System.Drawing.Color.Transparent
        Me.lblStatusk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblStatusk.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblStatusk.ForeColor = System.Drawing.Color.Navy
        Me.lblStatusk.Location = New System.Drawing.Point(53, 14)
        Me.lblStatusk.Name = "lblStatusk"
        Me.lblStatusk.Size = New System.Drawing.Size(106, 42)
        Me.lblStatusk.TabIndex = 337
        Me.lblStatusk.Text = "בעל בית"
        Me.lblStatusk.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label31.Location = New System.Drawing.Point(165, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(76, 14)
        Me.Label31.TabIndex = 336
        Me.Label31.Text = "דייר 2:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblDayar2K
        Me.lblDayar2K.BackColor = System.Drawing.Color.Transparent
        Me.lblDayar2K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDayar2K.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDayar2K.ForeColor = System.Drawing.Color.Navy
        Me.lblDayar2K.Location = New System.Drawing.Point(165, 14)
        Me.lblDayar2K.Name = "lblDayar2K"
        Me.lblDayar2K.Size = New System.Drawing.Size(76, 42)
        Me.lblDayar2K.TabIndex = 335
        Me.lblDayar2K.Text = "שרה"
        Me.lblDayar2K.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label29.Location = New System.Drawing.Point(247, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 14)
        Me.Label29.TabIndex = 334
        Me.Label29.Text = "דייר 1:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblDayar1K
        Me.lblDayar1K.BackColor = System.Drawing.Color.Transparent
        Me.lblDayar1K.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDayar1K.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDayar1K.ForeColor = System.Drawing.Color.Navy
        Me.lblDayar1K.Location = New System.Drawing.Point(247, 14)
        Me.lblDayar1K.Name = "lblDayar1K"
        Me.lblDayar1K.Size = New System.Drawing.Size(73, 42)
        Me.lblDayar1K.TabIndex = 333
        Me.lblDayar1K.Text = "משה"
        Me.lblDayar1K.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label28.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label28.Location = New System.Drawing.Point(3, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(201, 34)
        Me.Label28.TabIndex = 332
        Me.Label28.Text = "בחר את סוג התקבול לתצוגה:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'dtgSugTakbul
        Me.dtgSugTakbul.AllowUserToAddRows = False
        Me.dtgSugTakbul.AllowUserToDeleteRows = False
        Me.dtgSugTakbul.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugTakbul.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgSugTakbul.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgSugTakbul.DefaultCellStyle = DataGridViewCellStyle2
        Me.dtgSugTakbul.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgSugTakbul.Location = New System.Drawing.Point(3, 37)
        Me.dtgSugTakbul.Name = "dtgSugTakbul"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgSugTakbul.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dtgSugTakbul.Size = New System.Drawing.Size(201, 113)
        Me.dtgSugTakbul.TabIndex = 331
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label26.Location = New System.Drawing.Point(326, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 14)
        Me.Label26.TabIndex = 330
        Me.Label26.Text = "משפחת:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblLnameK
        Me.lblLnameK.BackColor = System.Drawing.Color.Transparent
        Me.lblLnameK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLnameK.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblLnameK.ForeColor = System.Drawing.Color.Navy
        Me.lblLnameK.Location = New System.Drawing.Point(326, 14)
        Me.lblLnameK.Name = "lblLnameK"
        Me.lblLnameK.Size = New System.Drawing.Size(70, 42)
        Me.lblLnameK.TabIndex = 329
        Me.lblLnameK.Text = "ישראלי"
        Me.lblLnameK.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Font = New System.Drawing.Font("Narkisim", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label25.Location = New System.Drawing.Point(402, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 14)
        Me.Label25.TabIndex = 328
        Me.Label25.Text = "דירה:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        'lblDiraNumK
        Me.lblDiraNumK.AutoSize = True
        Me.lblDiraNumK.BackColor = System.Drawing.Color.Transparent
        Me.lblDiraNumK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDiraNumK.Font = New System.Drawing.Font("Narkisim", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblDiraNumK.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblDiraNumK.Location = New System.Drawing.Point(402, 14)
        Me.lblDiraNumK.Name = "lblDiraNumK"
        Me.TableLayoutPanel4.SetRowSpan(Me.lblDiraNumK, 3)
        Me.lblDiraNumK.Size = New System.Drawing.Size(60, 99)
        Me.lblDiraNumK.TabIndex = 325
        Me.lblDiraNumK.Text = "1005"
        Me.lblDiraNumK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'dtgKartisDayarimList
        Me.dtgKartisDayarimList.BackgroundColor = System.Drawing.Color.White
        Me.dtgKartisDayarimList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgKartisDayarimList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgKartisDayarimList.Location = New System.Drawing.Point(681, 37)
        Me.dtgKartisDayarimList.Name = "dtgKartisDayarimList"
        Me.dtgKartisDayarimList.Size = New System.Drawing.Size(197, 113)
        Me.dtgKartisDayarimList.TabIndex = 322
        'FlowLayoutPanel1
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrintTakbulimList)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDelete)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUpdate)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(5, 498)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(357, 64)
        Me.FlowLayoutPanel1.TabIndex = 357
        'tlpTakbulim
        Me.tlpTakbulim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpTakbulim.ColumnCount = 1
        Me.tlpTakbulim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTakbulim.Controls.Add(Me.dtgTakbulim, 0, 0)
        Me.tlpTakbulim.Location = New System.Drawing.Point(417, 75)
        Me.tlpTakbulim.Name = "tlpTakbulim"
        Me.tlpTakbulim.RowCount = 1
        Me.tlpTakbulim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpTakbulim.Size = New System.Drawing.Size(87, 26)
        Me.tlpTakbulim.TabIndex = 358
        'TableLayoutPanel1
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.81482!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.18518!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 107.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCount, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSearch, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSearch, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSachSchum, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(371, 498)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(275, 64)
        Me.TableLayoutPanel1.TabIndex = 359
        'TableLayoutPanel2
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtFrom, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTo, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.btnShow, 2, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(651, 498)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(251, 64)
        Me.TableLayoutPanel2.TabIndex = 360
        'tlpKartisDayar
        Me.tlpKartisDayar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpKartisDayar.ColumnCount = 3
        Me.tlpKartisDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.10279!))
        Me.tlpKartisDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 69.89721!))
        Me.tlpKartisDayar.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 206.0!))
        Me.tlpKartisDayar.Controls.Add(Me.tlpDiraUserKartisTakbulChoose, 0, 0)
        Me.tlpKartisDayar.Controls.Add(Me.dtgKartisDayarimList, 0, 1)
        Me.tlpKartisDayar.Controls.Add(Me.dtgSugTakbul, 2, 1)
        Me.tlpKartisDayar.Controls.Add(Me.Label28, 2, 0)
        Me.tlpKartisDayar.Controls.Add(Me.TableLayoutPanel4, 1, 1)
        Me.tlpKartisDayar.Location = New System.Drawing.Point(15, 321)
        Me.tlpKartisDayar.Name = "tlpKartisDayar"
        Me.tlpKartisDayar.RowCount = 2
        Me.tlpKartisDayar.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpKartisDayar.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpKartisDayar.Size = New System.Drawing.Size(881, 153)
        Me.tlpKartisDayar.TabIndex = 361
        'tlpDiraUserKartisTakbulChoose
        Me.tlpDiraUserKartisTakbulChoose.BackColor = System.Drawing.Color.Transparent
        Me.tlpDiraUserKartisTakbulChoose.ColumnCount = 3
        Me.tlpDiraUserKartisTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDiraUserKartisTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDiraUserKartisTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDiraUserKartisTakbulChoose.Controls.Add(Me.Label5, 0, 0)
        Me.tlpDiraUserKartisTakbulChoose.Controls.Add(Me.btnBecharDiraKartisChoose, 2, 0)
        Me.tlpDiraUserKartisTakbulChoose.Controls.Add(Me.txtDiraKartisChoose, 1, 0)
        Me.tlpDiraUserKartisTakbulChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDiraUserKartisTakbulChoose.Location = New System.Drawing.Point(681, 3)
        Me.tlpDiraUserKartisTakbulChoose.Name = "tlpDiraUserKartisTakbulChoose"
        Me.tlpDiraUserKartisTakbulChoose.RowCount = 1
        Me.tlpDiraUserKartisTakbulChoose.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDiraUserKartisTakbulChoose.Size = New System.Drawing.Size(197, 28)
        Me.tlpDiraUserKartisTakbulChoose.TabIndex = 369
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(102, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 28)
        Me.Label5.TabIndex = 365
        Me.Label5.Text = "בחר דירה/הקלד מס' דירה"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'btnBecharDiraKartisChoose
        Me.btnBecharDiraKartisChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBecharDiraKartisChoose.Location = New System.Drawing.Point(3, 3)
        Me.btnBecharDiraKartisChoose.Name = "btnBecharDiraKartisChoose"
        Me.btnBecharDiraKartisChoose.Size = New System.Drawing.Size(44, 22)
        Me.btnBecharDiraKartisChoose.TabIndex = 367
        Me.btnBecharDiraKartisChoose.Text = "הצג"
        Me.btnBecharDiraKartisChoose.UseVisualStyleBackColor = True
        'txtDiraKartisChoose
        Me.txtDiraKartisChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDiraKartisChoose.Location = New System.Drawing.Point(53, 3)
        Me.txtDiraKartisChoose.Name = "txtDiraKartisChoose"
        Me.txtDiraKartisChoose.Size = New System.Drawing.Size(43, 20)
        Me.txtDiraKartisChoose.TabIndex = 366
        Me.txtDiraKartisChoose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TableLayoutPanel4
        Me.TableLayoutPanel4.ColumnCount = 6
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.25668!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.74332!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 112.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblEmailK, 4, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label43, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblDiraNumK, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblAvodaK, 3, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label41, 3, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label26, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblLnameK, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPelK, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label39, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label29, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblDayar1K, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblTelK, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label37, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label31, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblDayar2K, 3, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPaeilK, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label35, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label33, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblStatusk, 4, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(210, 37)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(465, 113)
        Me.TableLayoutPanel4.TabIndex = 333
        'tlpTakbulNew
        Me.tlpTakbulNew.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpTakbulNew.ColumnCount = 2
        Me.tlpTakbulNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.98152!))
        Me.tlpTakbulNew.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.01848!))
        Me.tlpTakbulNew.Controls.Add(Me.tlpDiraUserAddNewTakbulChoose, 0, 0)
        Me.tlpTakbulNew.Controls.Add(Me.dtgDayarListTakbulim, 0, 1)
        Me.tlpTakbulNew.Controls.Add(Me.lblDiraNumLname, 1, 0)
        Me.tlpTakbulNew.Controls.Add(Me.TableLayoutPanel5, 1, 1)
        Me.tlpTakbulNew.Location = New System.Drawing.Point(12, 156)
        Me.tlpTakbulNew.Name = "tlpTakbulNew"
        Me.tlpTakbulNew.RowCount = 2
        Me.tlpTakbulNew.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpTakbulNew.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpTakbulNew.Size = New System.Drawing.Size(880, 130)
        Me.tlpTakbulNew.TabIndex = 362
        'tlpDiraUserAddNewTakbulChoose
        Me.tlpDiraUserAddNewTakbulChoose.BackColor = System.Drawing.Color.Transparent
        Me.tlpDiraUserAddNewTakbulChoose.ColumnCount = 3
        Me.tlpDiraUserAddNewTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDiraUserAddNewTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDiraUserAddNewTakbulChoose.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.tlpDiraUserAddNewTakbulChoose.Controls.Add(Me.Label24, 0, 0)
        Me.tlpDiraUserAddNewTakbulChoose.Controls.Add(Me.btnBecharDiraChoose, 2, 0)
        Me.tlpDiraUserAddNewTakbulChoose.Controls.Add(Me.txtDiraChoose, 1, 0)
        Me.tlpDiraUserAddNewTakbulChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDiraUserAddNewTakbulChoose.Location = New System.Drawing.Point(655, 3)
        Me.tlpDiraUserAddNewTakbulChoose.Name = "tlpDiraUserAddNewTakbulChoose"
        Me.tlpDiraUserAddNewTakbulChoose.RowCount = 1
        Me.tlpDiraUserAddNewTakbulChoose.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDiraUserAddNewTakbulChoose.Size = New System.Drawing.Size(222, 36)
        Me.tlpDiraUserAddNewTakbulChoose.TabIndex = 368
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.Location = New System.Drawing.Point(114, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 36)
        Me.Label24.TabIndex = 365
        Me.Label24.Text = "בחר דירה/הקלד מס' דירה"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'btnBecharDiraChoose
        Me.btnBecharDiraChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBecharDiraChoose.Location = New System.Drawing.Point(3, 3)
        Me.btnBecharDiraChoose.Name = "btnBecharDiraChoose"
        Me.btnBecharDiraChoose.Size = New System.Drawing.Size(50, 30)
        Me.btnBecharDiraChoose.TabIndex = 367
        Me.btnBecharDiraChoose.Text = "הצג"
        Me.btnBecharDiraChoose.UseVisualStyleBackColor = True
        'txtDiraChoose
        Me.txtDiraChoose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDiraChoose.Location = New System.Drawing.Point(59, 3)
        Me.txtDiraChoose.Name = "txtDiraChoose"
        Me.txtDiraChoose.Size = New System.Drawing.Size(49, 20)
        Me.txtDiraChoose.TabIndex = 366
        Me.txtDiraChoose.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'TableLayoutPanel5
        Me.TableLayoutPanel5.ColumnCount = 7
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.39877!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 54.60123!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 112.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 83.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtCheckNum, 3, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtBankNum, 2, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSnifNum, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCheshbonNum, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.cmbVMembers, 6, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label18, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label17, 2, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label16, 3, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtKabalaNum, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label19, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label22, 6, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.Label11, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtTdate, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label13, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.cmbSugTakbul, 2, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label15, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtPerut, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.cmbOfenTashlum, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label14, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label21, 5, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtSchum, 5, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.Label20, 4, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.txtPdate, 4, 5)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 45)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 6
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(646, 82)
        Me.TableLayoutPanel5.TabIndex = 325
        'tlpShnati
        Me.tlpShnati.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpShnati.ColumnCount = 7
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.2987!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.7013!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.tlpShnati.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 478.0!))
        Me.tlpShnati.Controls.Add(Me.lblChyuvItra, 5, 1)
        Me.tlpShnati.Controls.Add(Me.Label32, 5, 0)
        Me.tlpShnati.Controls.Add(Me.lblChyuvLoShulam, 3, 1)
        Me.tlpShnati.Controls.Add(Me.Label10, 3, 0)
        Me.tlpShnati.Controls.Add(Me.lblChyuvChodshi, 4, 1)
        Me.tlpShnati.Controls.Add(Me.Label27, 4, 0)
        Me.tlpShnati.Controls.Add(Me.Label9, 0, 0)
        Me.tlpShnati.Controls.Add(Me.cmbShana, 0, 1)
        Me.tlpShnati.Controls.Add(Me.Label6, 1, 0)
        Me.tlpShnati.Controls.Add(Me.txtGviyaShnati, 1, 1)
        Me.tlpShnati.Controls.Add(Me.lblChyuvShulam, 2, 1)
        Me.tlpShnati.Controls.Add(Me.Label36, 2, 0)
        Me.tlpShnati.Controls.Add(Me.TableLayoutPanel6, 6, 0)
        Me.tlpShnati.Location = New System.Drawing.Point(584, 78)
        Me.tlpShnati.Name = "tlpShnati"
        Me.tlpShnati.RowCount = 2
        Me.tlpShnati.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShnati.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.tlpShnati.Size = New System.Drawing.Size(81, 23)
        Me.tlpShnati.TabIndex = 363
        'TableLayoutPanel6
        Me.TableLayoutPanel6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel6.ColumnCount = 7
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.74586!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.25414!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 112.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.chkDec, 6, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkNov, 5, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkJun, 6, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkOct, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkSep, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkMay, 5, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkAug, 2, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.chkJul, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.lblSamen, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkJan, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkApr, 4, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkFeb, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.chkMar, 3, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(2, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.tlpShnati.SetRowSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(472, 231)
        Me.TableLayoutPanel6.TabIndex = 396
        'lblAtraa
        Me.lblAtraa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAtraa.BackColor = System.Drawing.Color.Yellow
        Me.lblAtraa.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAtraa.ForeColor = System.Drawing.Color.Red
        Me.lblAtraa.Location = New System.Drawing.Point(113, 41)
        Me.lblAtraa.Name = "lblAtraa"
        Me.lblAtraa.Size = New System.Drawing.Size(678, 23)
        Me.lblAtraa.TabIndex = 364
        Me.lblAtraa.Text = "לתשומת ליבך! חיוב הדייר חורג מהתקציב השנתי שלו"
        Me.lblAtraa.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAtraa.Visible = False
        'frmTakbulim
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(904, 566)
        Me.Controls.Add(Me.lblAtraa)
        Me.Controls.Add(Me.tlpShnati)
        Me.Controls.Add(Me.tlpTakbulNew)
        Me.Controls.Add(Me.tlpKartisDayar)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.tlpTakbulim)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTakbulim"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "תקבולים"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgTakbulim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgDayarListTakbulim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgSugTakbul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgKartisDayarimList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tlpTakbulim.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tlpKartisDayar.ResumeLayout(False)
        Me.tlpKartisDayar.PerformLayout()
        Me.tlpDiraUserKartisTakbulChoose.ResumeLayout(False)
        Me.tlpDiraUserKartisTakbulChoose.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.tlpTakbulNew.ResumeLayout(False)
        Me.tlpTakbulNew.PerformLayout()
        Me.tlpDiraUserAddNewTakbulChoose.ResumeLayout(False)
        Me.tlpDiraUserAddNewTakbulChoose.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.tlpShnati.ResumeLayout(False)
        Me.tlpShnati.PerformLayout()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
