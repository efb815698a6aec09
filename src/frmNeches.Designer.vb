<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeches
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeches))
        Me.lblPeula = New System.Windows.Forms.Label()
        Me.dtgNechasim = New System.Windows.Forms.DataGridView()
        Me.lblResultFromTavla = New System.Windows.Forms.Label()
        Me.btnHafel = New System.Windows.Forms.Button()
        Me.btnLightBlueRound = New System.Windows.Forms.Button()
        Me.btnLightGreenRound = New System.Windows.Forms.Button()
        Me.btnBitul = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtZip = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnVideo = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlpNechesChadash = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tlpNechasim = New System.Windows.Forms.TableLayoutPanel()
        Me.lblPaamRishona = New System.Windows.Forms.Label()
        CType(Me.dtgNechasim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tlpNechesChadash.SuspendLayout()
        Me.tlpNechasim.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPeula
        '
        Me.lblPeula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPeula.BackColor = System.Drawing.Color.Transparent
        Me.lblPeula.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPeula.ForeColor = System.Drawing.Color.LightCyan
        Me.lblPeula.Location = New System.Drawing.Point(163, 27)
        Me.lblPeula.Name = "lblPeula"
        Me.lblPeula.Size = New System.Drawing.Size(576, 23)
        Me.lblPeula.TabIndex = 269
        Me.lblPeula.Text = "תאור פעולה לביצוע בזמן העלאת הטופס"
        Me.lblPeula.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtgNechasim
        '
        Me.dtgNechasim.AllowUserToAddRows = False
        Me.dtgNechasim.AllowUserToDeleteRows = False
        Me.dtgNechasim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgNechasim.BackgroundColor = System.Drawing.Color.White
        Me.dtgNechasim.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgNechasim.Location = New System.Drawing.Point(3, 3)
        Me.dtgNechasim.Name = "dtgNechasim"
        Me.dtgNechasim.Size = New System.Drawing.Size(63, 28)
        Me.dtgNechasim.TabIndex = 272
        '
        'lblResultFromTavla
        '
        Me.lblResultFromTavla.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblResultFromTavla.BackColor = System.Drawing.Color.Transparent
        Me.lblResultFromTavla.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblResultFromTavla.ForeColor = System.Drawing.Color.Lavender
        Me.lblResultFromTavla.Location = New System.Drawing.Point(334, 497)
        Me.lblResultFromTavla.Name = "lblResultFromTavla"
        Me.lblResultFromTavla.Size = New System.Drawing.Size(555, 65)
        Me.lblResultFromTavla.TabIndex = 273
        Me.lblResultFromTavla.Text = "הנכס שנבחר מהטבלה הוא: רחוב 0, עיר"
        Me.lblResultFromTavla.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnHafel
        '
        Me.btnHafel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnHafel.BackColor = System.Drawing.Color.Transparent
        Me.btnHafel.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnHafel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHafel.FlatAppearance.BorderSize = 0
        Me.btnHafel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnHafel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHafel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnHafel.ForeColor = System.Drawing.Color.Lavender
        Me.btnHafel.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnHafel.Location = New System.Drawing.Point(263, 3)
        Me.btnHafel.Name = "btnHafel"
        Me.btnHafel.Size = New System.Drawing.Size(53, 72)
        Me.btnHafel.TabIndex = 274
        Me.btnHafel.Text = "הפעל"
        Me.btnHafel.UseVisualStyleBackColor = False
        '
        'btnLightBlueRound
        '
        Me.btnLightBlueRound.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLightBlueRound.BackColor = System.Drawing.Color.Transparent
        Me.btnLightBlueRound.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnLightBlueRound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLightBlueRound.FlatAppearance.BorderSize = 0
        Me.btnLightBlueRound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLightBlueRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLightBlueRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLightBlueRound.ForeColor = System.Drawing.Color.Lavender
        Me.btnLightBlueRound.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLightBlueRound.Location = New System.Drawing.Point(129, 76)
        Me.btnLightBlueRound.Name = "btnLightBlueRound"
        Me.btnLightBlueRound.Size = New System.Drawing.Size(17, 21)
        Me.btnLightBlueRound.TabIndex = 275
        Me.btnLightBlueRound.UseVisualStyleBackColor = False
        Me.btnLightBlueRound.Visible = False
        '
        'btnLightGreenRound
        '
        Me.btnLightGreenRound.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.btnLightGreenRound.BackColor = System.Drawing.Color.Transparent
        Me.btnLightGreenRound.BackgroundImage = My.Resources.Resources.button_blank_green_01
        Me.btnLightGreenRound.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLightGreenRound.FlatAppearance.BorderSize = 0
        Me.btnLightGreenRound.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLightGreenRound.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLightGreenRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnLightGreenRound.ForeColor = System.Drawing.Color.Lavender
        Me.btnLightGreenRound.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLightGreenRound.Location = New System.Drawing.Point(106, 76)
        Me.btnLightGreenRound.Name = "btnLightGreenRound"
        Me.btnLightGreenRound.Size = New System.Drawing.Size(17, 21)
        Me.btnLightGreenRound.TabIndex = 276
        Me.btnLightGreenRound.UseVisualStyleBackColor = False
        Me.btnLightGreenRound.Visible = False
        '
        'btnBitul
        '
        Me.btnBitul.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBitul.BackColor = System.Drawing.Color.Transparent
        Me.btnBitul.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnBitul.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnBitul.FlatAppearance.BorderSize = 0
        Me.btnBitul.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnBitul.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBitul.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnBitul.ForeColor = System.Drawing.Color.Lavender
        Me.btnBitul.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBitul.Location = New System.Drawing.Point(27, 3)
        Me.btnBitul.Name = "btnBitul"
        Me.btnBitul.Size = New System.Drawing.Size(53, 72)
        Me.btnBitul.TabIndex = 277
        Me.btnBitul.Text = "ביטול"
        Me.btnBitul.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Lavender
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(145, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(53, 72)
        Me.btnDelete.TabIndex = 278
        Me.btnDelete.Text = "מחק"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.Lavender
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(204, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(53, 72)
        Me.btnSave.TabIndex = 279
        Me.btnSave.Text = "שמור"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.tlpNechesChadash.SetColumnSpan(Me.Label4, 3)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Narkisim", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(3, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(550, 30)
        Me.Label4.TabIndex = 280
        Me.Label4.Text = "* נא לדייק בהקלדת הפרטים, מאחר ולא ניתן לעדכן מאוחר יותר"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtZip
        '
        Me.txtZip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtZip.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtZip.Location = New System.Drawing.Point(3, 93)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(62, 21)
        Me.txtZip.TabIndex = 279
        Me.txtZip.Text = "00000"
        '
        'txtCity
        '
        Me.txtCity.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtCity.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtCity.Location = New System.Drawing.Point(71, 93)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(161, 21)
        Me.txtCity.TabIndex = 278
        '
        'txtAddress
        '
        Me.txtAddress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.txtAddress.ForeColor = System.Drawing.Color.MediumBlue
        Me.txtAddress.Location = New System.Drawing.Point(238, 93)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(315, 21)
        Me.txtAddress.TabIndex = 277
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(3, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 45)
        Me.Label3.TabIndex = 276
        Me.Label3.Text = "מיקוד:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(71, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(161, 45)
        Me.Label2.TabIndex = 275
        Me.Label2.Text = "*עיר:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Narkisim", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(238, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(315, 45)
        Me.Label1.TabIndex = 274
        Me.Label1.Text = "*שם רחוב ומספר:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.hotel
        Me.PictureBox1.Location = New System.Drawing.Point(840, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 300
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.hotel
        Me.PictureBox2.Location = New System.Drawing.Point(18, 22)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 301
        Me.PictureBox2.TabStop = False
        '
        'btnVideo
        '
        Me.btnVideo.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnVideo.BackColor = System.Drawing.Color.Transparent
        Me.btnVideo.BackgroundImage = My.Resources.Resources.button_blank_blue_01
        Me.btnVideo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideo.FlatAppearance.BorderSize = 0
        Me.btnVideo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnVideo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnVideo.ForeColor = System.Drawing.Color.Lavender
        Me.btnVideo.Image = My.Resources.Resources.Movie_32
        Me.btnVideo.Location = New System.Drawing.Point(86, 3)
        Me.btnVideo.Name = "btnVideo"
        Me.btnVideo.Size = New System.Drawing.Size(53, 72)
        Me.btnVideo.TabIndex = 333
        Me.btnVideo.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHafel)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDelete)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnVideo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnBitul)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(9, 497)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(319, 68)
        Me.FlowLayoutPanel1.TabIndex = 334
        '
        'tlpNechesChadash
        '
        Me.tlpNechesChadash.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpNechesChadash.ColumnCount = 3
        Me.tlpNechesChadash.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.80311!))
        Me.tlpNechesChadash.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.19689!))
        Me.tlpNechesChadash.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.tlpNechesChadash.Controls.Add(Me.txtZip, 2, 3)
        Me.tlpNechesChadash.Controls.Add(Me.Label3, 2, 2)
        Me.tlpNechesChadash.Controls.Add(Me.txtCity, 1, 3)
        Me.tlpNechesChadash.Controls.Add(Me.Label4, 0, 1)
        Me.tlpNechesChadash.Controls.Add(Me.txtAddress, 0, 3)
        Me.tlpNechesChadash.Controls.Add(Me.Label2, 1, 2)
        Me.tlpNechesChadash.Controls.Add(Me.Label1, 0, 2)
        Me.tlpNechesChadash.Controls.Add(Me.Label5, 0, 0)
        Me.tlpNechesChadash.Location = New System.Drawing.Point(180, 139)
        Me.tlpNechesChadash.Name = "tlpNechesChadash"
        Me.tlpNechesChadash.RowCount = 4
        Me.tlpNechesChadash.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.tlpNechesChadash.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.tlpNechesChadash.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpNechesChadash.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.tlpNechesChadash.Size = New System.Drawing.Size(556, 153)
        Me.tlpNechesChadash.TabIndex = 335
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.tlpNechesChadash.SetColumnSpan(Me.Label5, 3)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(550, 15)
        Me.Label5.TabIndex = 281
        Me.Label5.Text = "פרטי הנכס החדש"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tlpNechasim
        '
        Me.tlpNechasim.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpNechasim.ColumnCount = 1
        Me.tlpNechasim.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpNechasim.Controls.Add(Me.dtgNechasim, 0, 0)
        Me.tlpNechasim.Location = New System.Drawing.Point(154, 76)
        Me.tlpNechasim.Name = "tlpNechasim"
        Me.tlpNechasim.RowCount = 1
        Me.tlpNechasim.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpNechasim.Size = New System.Drawing.Size(69, 34)
        Me.tlpNechasim.TabIndex = 336
        '
        'lblPaamRishona
        '
        Me.lblPaamRishona.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblPaamRishona.BackColor = System.Drawing.Color.MediumBlue
        Me.lblPaamRishona.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblPaamRishona.ForeColor = System.Drawing.Color.White
        Me.lblPaamRishona.Location = New System.Drawing.Point(9, 334)
        Me.lblPaamRishona.Name = "lblPaamRishona"
        Me.lblPaamRishona.Size = New System.Drawing.Size(863, 145)
        Me.lblPaamRishona.TabIndex = 337
        Me.lblPaamRishona.Text = "התקנה חדשה"
        Me.lblPaamRishona.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmNeches
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.frmBackRnd
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(892, 566)
        Me.Controls.Add(Me.lblPaamRishona)
        Me.Controls.Add(Me.tlpNechasim)
        Me.Controls.Add(Me.tlpNechesChadash)
        Me.Controls.Add(Me.lblResultFromTavla)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnLightGreenRound)
        Me.Controls.Add(Me.btnLightBlueRound)
        Me.Controls.Add(Me.lblPeula)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNeches"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "נכסים"
        CType(Me.dtgNechasim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tlpNechesChadash.ResumeLayout(False)
        Me.tlpNechesChadash.PerformLayout()
        Me.tlpNechasim.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeula As System.Windows.Forms.Label
    Friend WithEvents dtgNechasim As System.Windows.Forms.DataGridView
    Friend WithEvents lblResultFromTavla As System.Windows.Forms.Label
    Friend WithEvents btnHafel As System.Windows.Forms.Button
    Friend WithEvents btnLightBlueRound As System.Windows.Forms.Button
    Friend WithEvents btnLightGreenRound As System.Windows.Forms.Button
    Friend WithEvents btnBitul As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnVideo As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents tlpNechesChadash As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tlpNechasim As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPaamRishona As System.Windows.Forms.Label
End Class
