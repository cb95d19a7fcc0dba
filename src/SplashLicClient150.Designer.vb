Partial Class SplashLicClient150
	Inherits System.Windows.Forms.UserControl

	'Component overrides dispose to clean up the component list.
	Protected Overrides Overloads Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer 'Required by the Component Designer

	Friend WithEvents lblVersion As System.Windows.Forms.Label
	Friend WithEvents vlVersion As System.Windows.Forms.Label
	Friend WithEvents lblCopyright As System.Windows.Forms.Label
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents lbl3Client As System.Windows.Forms.Label
	Friend WithEvents lbl2Client As System.Windows.Forms.Label
	Friend WithEvents lbl1Client As System.Windows.Forms.Label
	Friend WithEvents lblInstallBy As System.Windows.Forms.Label
	Friend WithEvents lblLicenseTo As System.Windows.Forms.Label
	Friend WithEvents lblRights As System.Windows.Forms.Label
	Friend WithEvents lbl4Client As System.Windows.Forms.Label
	Friend WithEvents lbl1Distrib As System.Windows.Forms.Label
	Friend WithEvents lbl2Distrib As System.Windows.Forms.Label
	Friend WithEvents lbl3Distrib As System.Windows.Forms.Label
	Friend WithEvents lbl4Distrib As System.Windows.Forms.Label
	Friend WithEvents lblNumLicence As System.Windows.Forms.Label
	Friend WithEvents lblDateVal As System.Windows.Forms.Label
	Friend WithEvents vlDateVal As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents vlNumLicence As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Img_OBDELIX_ENG As System.Windows.Forms.PictureBox
	Friend WithEvents Img_DIA_ENG As System.Windows.Forms.PictureBox
	Friend WithEvents Img_INN_ENG As System.Windows.Forms.PictureBox
	Friend WithEvents Img_GEO_ENG As System.Windows.Forms.PictureBox
	Friend WithEvents Img_ABE_ENG As System.Windows.Forms.PictureBox
	Friend WithEvents Img_ABE_FRA As System.Windows.Forms.PictureBox
	Friend WithEvents Img_GEO_FRA As System.Windows.Forms.PictureBox
	Friend WithEvents Img_INN_FRA As System.Windows.Forms.PictureBox
	Friend WithEvents Img_DIA_FRA As System.Windows.Forms.PictureBox
	Friend WithEvents Img_OBDELIX_FRA As System.Windows.Forms.PictureBox
	Friend WithEvents Img_ABE_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_GEO_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_INN_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_DIA_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents img_OBDELIX_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_AX2_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_AX6_ALL As System.Windows.Forms.PictureBox
	Friend WithEvents Img_BRY_ALL As System.Windows.Forms.PictureBox

	'  NOTE: The following procedure is required by the Component Designer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SplashLicClient150))
		Me.lblDateVal = New System.Windows.Forms.Label
		Me.lblNumLicence = New System.Windows.Forms.Label
		Me.lbl4Distrib = New System.Windows.Forms.Label
		Me.lbl3Distrib = New System.Windows.Forms.Label
		Me.lbl2Distrib = New System.Windows.Forms.Label
		Me.lbl1Distrib = New System.Windows.Forms.Label
		Me.lbl4Client = New System.Windows.Forms.Label
		Me.lbl3Client = New System.Windows.Forms.Label
		Me.lbl2Client = New System.Windows.Forms.Label
		Me.lbl1Client = New System.Windows.Forms.Label
		Me.lblInstallBy = New System.Windows.Forms.Label
		Me.lblLicenseTo = New System.Windows.Forms.Label
		Me.lblRights = New System.Windows.Forms.Label
		Me.lblCopyright = New System.Windows.Forms.Label
		Me.vlVersion = New System.Windows.Forms.Label
		Me.lblVersion = New System.Windows.Forms.Label
		Me.Img_OBDELIX_ENG = New System.Windows.Forms.PictureBox
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Img_AX6_ALL = New System.Windows.Forms.PictureBox
		Me.Img_BRY_ALL = New System.Windows.Forms.PictureBox
		Me.Img_AX2_ALL = New System.Windows.Forms.PictureBox
		Me.img_OBDELIX_ALL = New System.Windows.Forms.PictureBox
		Me.Img_DIA_ALL = New System.Windows.Forms.PictureBox
		Me.Img_INN_ALL = New System.Windows.Forms.PictureBox
		Me.Img_GEO_ALL = New System.Windows.Forms.PictureBox
		Me.Img_ABE_ALL = New System.Windows.Forms.PictureBox
		Me.Img_OBDELIX_FRA = New System.Windows.Forms.PictureBox
		Me.Img_DIA_FRA = New System.Windows.Forms.PictureBox
		Me.Img_INN_FRA = New System.Windows.Forms.PictureBox
		Me.Img_GEO_FRA = New System.Windows.Forms.PictureBox
		Me.Img_ABE_FRA = New System.Windows.Forms.PictureBox
		Me.Img_ABE_ENG = New System.Windows.Forms.PictureBox
		Me.Img_GEO_ENG = New System.Windows.Forms.PictureBox
		Me.Img_INN_ENG = New System.Windows.Forms.PictureBox
		Me.Img_DIA_ENG = New System.Windows.Forms.PictureBox
		Me.vlDateVal = New System.Windows.Forms.Label
		Me.vlNumLicence = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		CType(Me.Img_OBDELIX_ENG, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel2.SuspendLayout()
		CType(Me.Img_AX6_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_BRY_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_AX2_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.img_OBDELIX_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_DIA_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_INN_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_GEO_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_ABE_ALL, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_OBDELIX_FRA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_DIA_FRA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_INN_FRA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_GEO_FRA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_ABE_FRA, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_ABE_ENG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_GEO_ENG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_INN_ENG, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Img_DIA_ENG, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'lblDateVal
		'
		Me.lblDateVal.BackColor = System.Drawing.Color.Transparent
		Me.lblDateVal.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lblDateVal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.lblDateVal.Location = New System.Drawing.Point(187, 236)
		Me.lblDateVal.Name = "lblDateVal"
		Me.lblDateVal.Size = New System.Drawing.Size(134, 12)
		Me.lblDateVal.TabIndex = 19
		Me.lblDateVal.Text = "Date de validité"
		Me.lblDateVal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblDateVal.Visible = False
		'
		'lblNumLicence
		'
		Me.lblNumLicence.BackColor = System.Drawing.Color.Transparent
		Me.lblNumLicence.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.lblNumLicence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.lblNumLicence.Location = New System.Drawing.Point(187, 250)
		Me.lblNumLicence.Name = "lblNumLicence"
		Me.lblNumLicence.Size = New System.Drawing.Size(134, 12)
		Me.lblNumLicence.TabIndex = 16
		Me.lblNumLicence.Text = "Numéro de licence"
		Me.lblNumLicence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblNumLicence.Visible = False
		'
		'lbl4Distrib
		'
		Me.lbl4Distrib.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl4Distrib.BackColor = System.Drawing.Color.Transparent
		Me.lbl4Distrib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl4Distrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl4Distrib.Location = New System.Drawing.Point(187, 204)
		Me.lbl4Distrib.Name = "lbl4Distrib"
		Me.lbl4Distrib.Size = New System.Drawing.Size(292, 12)
		Me.lbl4Distrib.TabIndex = 15
		Me.lbl4Distrib.Text = "info@distributor.example"
		Me.lbl4Distrib.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl4Distrib.Visible = False
		'
		'lbl3Distrib
		'
		Me.lbl3Distrib.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl3Distrib.BackColor = System.Drawing.Color.Transparent
		Me.lbl3Distrib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl3Distrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl3Distrib.Location = New System.Drawing.Point(187, 190)
		Me.lbl3Distrib.Name = "lbl3Distrib"
		Me.lbl3Distrib.Size = New System.Drawing.Size(292, 12)
		Me.lbl3Distrib.TabIndex = 14
		Me.lbl3Distrib.Text = "Sampleville"
		Me.lbl3Distrib.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl3Distrib.Visible = False
		'
		'lbl2Distrib
		'
		Me.lbl2Distrib.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl2Distrib.BackColor = System.Drawing.Color.Transparent
		Me.lbl2Distrib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl2Distrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl2Distrib.Location = New System.Drawing.Point(187, 176)
		Me.lbl2Distrib.Name = "lbl2Distrib"
		Me.lbl2Distrib.Size = New System.Drawing.Size(292, 12)
		Me.lbl2Distrib.TabIndex = 13
		Me.lbl2Distrib.Text = "1 Example Avenue"
		Me.lbl2Distrib.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl2Distrib.Visible = False
		'
		'lbl1Distrib
		'
		Me.lbl1Distrib.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl1Distrib.BackColor = System.Drawing.Color.Transparent
		Me.lbl1Distrib.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl1Distrib.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl1Distrib.Location = New System.Drawing.Point(187, 162)
		Me.lbl1Distrib.Name = "lbl1Distrib"
		Me.lbl1Distrib.Size = New System.Drawing.Size(292, 12)
		Me.lbl1Distrib.TabIndex = 12
		Me.lbl1Distrib.Text = "Example Vendor"
		Me.lbl1Distrib.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl1Distrib.Visible = False
		'
		'lbl4Client
		'
		Me.lbl4Client.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl4Client.BackColor = System.Drawing.Color.Transparent
		Me.lbl4Client.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl4Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl4Client.Location = New System.Drawing.Point(187, 120)
		Me.lbl4Client.Name = "lbl4Client"
		Me.lbl4Client.Size = New System.Drawing.Size(292, 12)
		Me.lbl4Client.TabIndex = 11
		Me.lbl4Client.Text = "00000 Exampletown"
		Me.lbl4Client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl4Client.Visible = False
		'
		'lbl3Client
		'
		Me.lbl3Client.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl3Client.BackColor = System.Drawing.Color.Transparent
		Me.lbl3Client.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl3Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl3Client.Location = New System.Drawing.Point(187, 106)
		Me.lbl3Client.Name = "lbl3Client"
		Me.lbl3Client.Size = New System.Drawing.Size(292, 12)
		Me.lbl3Client.TabIndex = 10
		Me.lbl3Client.Text = "1, rue Exemple"
		Me.lbl3Client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl3Client.Visible = False
		'
		'lbl2Client
		'
		Me.lbl2Client.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl2Client.BackColor = System.Drawing.Color.Transparent
		Me.lbl2Client.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl2Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl2Client.Location = New System.Drawing.Point(187, 92)
		Me.lbl2Client.Name = "lbl2Client"
		Me.lbl2Client.Size = New System.Drawing.Size(292, 12)
		Me.lbl2Client.TabIndex = 9
		Me.lbl2Client.Text = "Service Marketing"
		Me.lbl2Client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl2Client.Visible = False
		'
		'lbl1Client
		'
		Me.lbl1Client.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lbl1Client.BackColor = System.Drawing.Color.Transparent
		Me.lbl1Client.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lbl1Client.ForeColor = System.Drawing.Color.FromArgb(CType(CType(69, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(155, Byte), Integer))
		Me.lbl1Client.Location = New System.Drawing.Point(187, 78)
		Me.lbl1Client.Name = "lbl1Client"
		Me.lbl1Client.Size = New System.Drawing.Size(292, 12)
		Me.lbl1Client.TabIndex = 8
		Me.lbl1Client.Text = "SOCIETE EXEMPLE"
		Me.lbl1Client.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lbl1Client.Visible = False
		'
		'lblInstallBy
		'
		Me.lblInstallBy.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lblInstallBy.BackColor = System.Drawing.Color.Transparent
		Me.lblInstallBy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblInstallBy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(39, Byte), Integer))
		Me.lblInstallBy.Location = New System.Drawing.Point(187, 140)
		Me.lblInstallBy.Name = "lblInstallBy"
		Me.lblInstallBy.Size = New System.Drawing.Size(296, 16)
		Me.lblInstallBy.TabIndex = 6
		Me.lblInstallBy.Text = "Distribuée par"
		Me.lblInstallBy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblInstallBy.Visible = False
		'
		'lblLicenseTo
		'
		Me.lblLicenseTo.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lblLicenseTo.BackColor = System.Drawing.Color.Transparent
		Me.lblLicenseTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblLicenseTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(12, Byte), Integer), CType(CType(18, Byte), Integer), CType(CType(39, Byte), Integer))
		Me.lblLicenseTo.Location = New System.Drawing.Point(187, 55)
		Me.lblLicenseTo.Name = "lblLicenseTo"
		Me.lblLicenseTo.Size = New System.Drawing.Size(298, 16)
		Me.lblLicenseTo.TabIndex = 4
		Me.lblLicenseTo.Text = "Licence d'utilisation accordée à "
		Me.lblLicenseTo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.lblLicenseTo.Visible = False
		'
		'lblRights
		'
		Me.lblRights.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lblRights.BackColor = System.Drawing.Color.Transparent
		Me.lblRights.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRights.ForeColor = System.Drawing.Color.Black
		Me.lblRights.Location = New System.Drawing.Point(216, 38)
		Me.lblRights.Name = "lblRights"
		Me.lblRights.Size = New System.Drawing.Size(272, 12)
		Me.lblRights.TabIndex = 3
		Me.lblRights.Text = "Tous droits réservés"
		Me.lblRights.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblRights.Visible = False
		'
		'lblCopyright
		'
		Me.lblCopyright.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lblCopyright.BackColor = System.Drawing.Color.Transparent
		Me.lblCopyright.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCopyright.ForeColor = System.Drawing.Color.Black
		Me.lblCopyright.Location = New System.Drawing.Point(200, 24)
		Me.lblCopyright.Name = "lblCopyright"
		Me.lblCopyright.Size = New System.Drawing.Size(288, 12)
		Me.lblCopyright.TabIndex = 2
		Me.lblCopyright.Text = "Copyright @ 1998 - 2006 Example Vendor"
		Me.lblCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblCopyright.Visible = False
		'
		'vlVersion
		'
		Me.vlVersion.BackColor = System.Drawing.Color.Transparent
		Me.vlVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vlVersion.ForeColor = System.Drawing.Color.Black
		Me.vlVersion.Location = New System.Drawing.Point(136, 32)
		Me.vlVersion.Name = "vlVersion"
		Me.vlVersion.Size = New System.Drawing.Size(56, 12)
		Me.vlVersion.TabIndex = 1
		Me.vlVersion.Text = "Obsolete"
		Me.vlVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.vlVersion.Visible = False
		'
		'lblVersion
		'
		Me.lblVersion.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.lblVersion.BackColor = System.Drawing.Color.Transparent
		Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVersion.ForeColor = System.Drawing.Color.Black
		Me.lblVersion.Location = New System.Drawing.Point(168, 10)
		Me.lblVersion.Name = "lblVersion"
		Me.lblVersion.Size = New System.Drawing.Size(320, 12)
		Me.lblVersion.TabIndex = 0
		Me.lblVersion.Text = "Version V5"
		Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.lblVersion.Visible = False
		'
		'Img_OBDELIX_ENG
		'
		Me.Img_OBDELIX_ENG.Image = CType(resources.GetObject("Img_OBDELIX_ENG.Image"), System.Drawing.Image)
		Me.Img_OBDELIX_ENG.Location = New System.Drawing.Point(8, 216)
		Me.Img_OBDELIX_ENG.Name = "Img_OBDELIX_ENG"
		Me.Img_OBDELIX_ENG.Size = New System.Drawing.Size(16, 40)
		Me.Img_OBDELIX_ENG.TabIndex = 1
		Me.Img_OBDELIX_ENG.TabStop = False
		Me.Img_OBDELIX_ENG.Visible = False
		'
		'Panel2
		'
		Me.Panel2.BackColor = System.Drawing.Color.Transparent
		Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Panel2.Controls.Add(Me.Img_AX6_ALL)
		Me.Panel2.Controls.Add(Me.Img_BRY_ALL)
		Me.Panel2.Controls.Add(Me.Img_AX2_ALL)
		Me.Panel2.Controls.Add(Me.img_OBDELIX_ALL)
		Me.Panel2.Controls.Add(Me.Img_DIA_ALL)
		Me.Panel2.Controls.Add(Me.Img_INN_ALL)
		Me.Panel2.Controls.Add(Me.Img_GEO_ALL)
		Me.Panel2.Controls.Add(Me.Img_ABE_ALL)
		Me.Panel2.Controls.Add(Me.Img_OBDELIX_FRA)
		Me.Panel2.Controls.Add(Me.Img_DIA_FRA)
		Me.Panel2.Controls.Add(Me.Img_INN_FRA)
		Me.Panel2.Controls.Add(Me.Img_GEO_FRA)
		Me.Panel2.Controls.Add(Me.Img_ABE_FRA)
		Me.Panel2.Controls.Add(Me.lblCopyright)
		Me.Panel2.Controls.Add(Me.Img_ABE_ENG)
		Me.Panel2.Controls.Add(Me.Img_GEO_ENG)
		Me.Panel2.Controls.Add(Me.Img_INN_ENG)
		Me.Panel2.Controls.Add(Me.Img_DIA_ENG)
		Me.Panel2.Controls.Add(Me.Img_OBDELIX_ENG)
		Me.Panel2.Controls.Add(Me.lblLicenseTo)
		Me.Panel2.Controls.Add(Me.lblRights)
		Me.Panel2.Controls.Add(Me.vlVersion)
		Me.Panel2.Controls.Add(Me.lblVersion)
		Me.Panel2.Controls.Add(Me.vlDateVal)
		Me.Panel2.Controls.Add(Me.lbl4Distrib)
		Me.Panel2.Controls.Add(Me.vlNumLicence)
		Me.Panel2.Controls.Add(Me.lblDateVal)
		Me.Panel2.Controls.Add(Me.Label16)
		Me.Panel2.Controls.Add(Me.lblNumLicence)
		Me.Panel2.Controls.Add(Me.Label13)
		Me.Panel2.Controls.Add(Me.lbl3Distrib)
		Me.Panel2.Controls.Add(Me.lbl2Distrib)
		Me.Panel2.Controls.Add(Me.lbl1Distrib)
		Me.Panel2.Controls.Add(Me.lbl4Client)
		Me.Panel2.Controls.Add(Me.lbl3Client)
		Me.Panel2.Controls.Add(Me.lbl2Client)
		Me.Panel2.Controls.Add(Me.lbl1Client)
		Me.Panel2.Controls.Add(Me.lblInstallBy)
		Me.Panel2.Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.Panel2.ForeColor = System.Drawing.SystemColors.Control
		Me.Panel2.Location = New System.Drawing.Point(0, 0)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.Size = New System.Drawing.Size(500, 273)
		Me.Panel2.TabIndex = 2
		'
		'Img_AX6_ALL
		'
		Me.Img_AX6_ALL.Image = CType(resources.GetObject("Img_AX6_ALL.Image"), System.Drawing.Image)
		Me.Img_AX6_ALL.Location = New System.Drawing.Point(80, 98)
		Me.Img_AX6_ALL.Name = "Img_AX6_ALL"
		Me.Img_AX6_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_AX6_ALL.TabIndex = 34
		Me.Img_AX6_ALL.TabStop = False
		Me.Img_AX6_ALL.Visible = False
		'
		'Img_BRY_ALL
		'
		Me.Img_BRY_ALL.Image = CType(resources.GetObject("Img_BRY_ALL.Image"), System.Drawing.Image)
		Me.Img_BRY_ALL.Location = New System.Drawing.Point(80, 144)
		Me.Img_BRY_ALL.Name = "Img_BRY_ALL"
		Me.Img_BRY_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_BRY_ALL.TabIndex = 33
		Me.Img_BRY_ALL.TabStop = False
		Me.Img_BRY_ALL.Visible = False
		'
		'Img_AX2_ALL
		'
		Me.Img_AX2_ALL.Image = CType(resources.GetObject("Img_AX2_ALL.Image"), System.Drawing.Image)
		Me.Img_AX2_ALL.Location = New System.Drawing.Point(80, 192)
		Me.Img_AX2_ALL.Name = "Img_AX2_ALL"
		Me.Img_AX2_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_AX2_ALL.TabIndex = 32
		Me.Img_AX2_ALL.TabStop = False
		Me.Img_AX2_ALL.Visible = False
		'
		'img_OBDELIX_ALL
		'
		Me.img_OBDELIX_ALL.Image = CType(resources.GetObject("img_OBDELIX_ALL.Image"), System.Drawing.Image)
		Me.img_OBDELIX_ALL.Location = New System.Drawing.Point(56, 216)
		Me.img_OBDELIX_ALL.Name = "img_OBDELIX_ALL"
		Me.img_OBDELIX_ALL.Size = New System.Drawing.Size(16, 40)
		Me.img_OBDELIX_ALL.TabIndex = 31
		Me.img_OBDELIX_ALL.TabStop = False
		Me.img_OBDELIX_ALL.Visible = False
		'
		'Img_DIA_ALL
		'
		Me.Img_DIA_ALL.Image = CType(resources.GetObject("Img_DIA_ALL.Image"), System.Drawing.Image)
		Me.Img_DIA_ALL.Location = New System.Drawing.Point(56, 168)
		Me.Img_DIA_ALL.Name = "Img_DIA_ALL"
		Me.Img_DIA_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_DIA_ALL.TabIndex = 30
		Me.Img_DIA_ALL.TabStop = False
		Me.Img_DIA_ALL.Visible = False
		'
		'Img_INN_ALL
		'
		Me.Img_INN_ALL.Image = CType(resources.GetObject("Img_INN_ALL.Image"), System.Drawing.Image)
		Me.Img_INN_ALL.Location = New System.Drawing.Point(56, 120)
		Me.Img_INN_ALL.Name = "Img_INN_ALL"
		Me.Img_INN_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_INN_ALL.TabIndex = 29
		Me.Img_INN_ALL.TabStop = False
		Me.Img_INN_ALL.Visible = False
		'
		'Img_GEO_ALL
		'
		Me.Img_GEO_ALL.Image = CType(resources.GetObject("Img_GEO_ALL.Image"), System.Drawing.Image)
		Me.Img_GEO_ALL.Location = New System.Drawing.Point(56, 72)
		Me.Img_GEO_ALL.Name = "Img_GEO_ALL"
		Me.Img_GEO_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_GEO_ALL.TabIndex = 28
		Me.Img_GEO_ALL.TabStop = False
		Me.Img_GEO_ALL.Visible = False
		'
		'Img_ABE_ALL
		'
		Me.Img_ABE_ALL.Image = CType(resources.GetObject("Img_ABE_ALL.Image"), System.Drawing.Image)
		Me.Img_ABE_ALL.Location = New System.Drawing.Point(56, 24)
		Me.Img_ABE_ALL.Name = "Img_ABE_ALL"
		Me.Img_ABE_ALL.Size = New System.Drawing.Size(16, 40)
		Me.Img_ABE_ALL.TabIndex = 27
		Me.Img_ABE_ALL.TabStop = False
		Me.Img_ABE_ALL.Visible = False
		'
		'Img_OBDELIX_FRA
		'
		Me.Img_OBDELIX_FRA.Image = CType(resources.GetObject("Img_OBDELIX_FRA.Image"), System.Drawing.Image)
		Me.Img_OBDELIX_FRA.Location = New System.Drawing.Point(32, 216)
		Me.Img_OBDELIX_FRA.Name = "Img_OBDELIX_FRA"
		Me.Img_OBDELIX_FRA.Size = New System.Drawing.Size(16, 40)
		Me.Img_OBDELIX_FRA.TabIndex = 26
		Me.Img_OBDELIX_FRA.TabStop = False
		Me.Img_OBDELIX_FRA.Visible = False
		'
		'Img_DIA_FRA
		'
		Me.Img_DIA_FRA.Image = CType(resources.GetObject("Img_DIA_FRA.Image"), System.Drawing.Image)
		Me.Img_DIA_FRA.Location = New System.Drawing.Point(32, 168)
		Me.Img_DIA_FRA.Name = "Img_DIA_FRA"
		Me.Img_DIA_FRA.Size = New System.Drawing.Size(16, 40)
		Me.Img_DIA_FRA.TabIndex = 25
		Me.Img_DIA_FRA.TabStop = False
		Me.Img_DIA_FRA.Visible = False
		'
		'Img_INN_FRA
		'
		Me.Img_INN_FRA.Image = CType(resources.GetObject("Img_INN_FRA.Image"), System.Drawing.Image)
		Me.Img_INN_FRA.Location = New System.Drawing.Point(32, 120)
		Me.Img_INN_FRA.Name = "Img_INN_FRA"
		Me.Img_INN_FRA.Size = New System.Drawing.Size(16, 40)
		Me.Img_INN_FRA.TabIndex = 24
		Me.Img_INN_FRA.TabStop = False
		Me.Img_INN_FRA.Visible = False
		'
		'Img_GEO_FRA
		'
		Me.Img_GEO_FRA.Image = CType(resources.GetObject("Img_GEO_FRA.Image"), System.Drawing.Image)
		Me.Img_GEO_FRA.Location = New System.Drawing.Point(32, 72)
		Me.Img_GEO_FRA.Name = "Img_GEO_FRA"
		Me.Img_GEO_FRA.Size = New System.Drawing.Size(16, 40)
		Me.Img_GEO_FRA.TabIndex = 23
		Me.Img_GEO_FRA.TabStop = False
		Me.Img_GEO_FRA.Visible = False
		'
		'Img_ABE_FRA
		'
		Me.Img_ABE_FRA.Image = CType(resources.GetObject("Img_ABE_FRA.Image"), System.Drawing.Image)
		Me.Img_ABE_FRA.Location = New System.Drawing.Point(32, 24)
		Me.Img_ABE_FRA.Name = "Img_ABE_FRA"
		Me.Img_ABE_FRA.Size = New System.Drawing.Size(16, 40)
		Me.Img_ABE_FRA.TabIndex = 22
		Me.Img_ABE_FRA.TabStop = False
		Me.Img_ABE_FRA.Visible = False
		'
		'Img_ABE_ENG
		'
		Me.Img_ABE_ENG.Image = CType(resources.GetObject("Img_ABE_ENG.Image"), System.Drawing.Image)
		Me.Img_ABE_ENG.Location = New System.Drawing.Point(8, 24)
		Me.Img_ABE_ENG.Name = "Img_ABE_ENG"
		Me.Img_ABE_ENG.Size = New System.Drawing.Size(16, 40)
		Me.Img_ABE_ENG.TabIndex = 2
		Me.Img_ABE_ENG.TabStop = False
		Me.Img_ABE_ENG.Visible = False
		'
		'Img_GEO_ENG
		'
		Me.Img_GEO_ENG.Image = CType(resources.GetObject("Img_GEO_ENG.Image"), System.Drawing.Image)
		Me.Img_GEO_ENG.Location = New System.Drawing.Point(8, 72)
		Me.Img_GEO_ENG.Name = "Img_GEO_ENG"
		Me.Img_GEO_ENG.Size = New System.Drawing.Size(16, 40)
		Me.Img_GEO_ENG.TabIndex = 5
		Me.Img_GEO_ENG.TabStop = False
		Me.Img_GEO_ENG.Visible = False
		'
		'Img_INN_ENG
		'
		Me.Img_INN_ENG.Image = CType(resources.GetObject("Img_INN_ENG.Image"), System.Drawing.Image)
		Me.Img_INN_ENG.Location = New System.Drawing.Point(8, 120)
		Me.Img_INN_ENG.Name = "Img_INN_ENG"
		Me.Img_INN_ENG.Size = New System.Drawing.Size(16, 40)
		Me.Img_INN_ENG.TabIndex = 4
		Me.Img_INN_ENG.TabStop = False
		Me.Img_INN_ENG.Visible = False
		'
		'Img_DIA_ENG
		'
		Me.Img_DIA_ENG.Image = CType(resources.GetObject("Img_DIA_ENG.Image"), System.Drawing.Image)
		Me.Img_DIA_ENG.Location = New System.Drawing.Point(8, 168)
		Me.Img_DIA_ENG.Name = "Img_DIA_ENG"
		Me.Img_DIA_ENG.Size = New System.Drawing.Size(16, 40)
		Me.Img_DIA_ENG.TabIndex = 3
		Me.Img_DIA_ENG.TabStop = False
		Me.Img_DIA_ENG.Visible = False
		'
		'vlDateVal
		'
		Me.vlDateVal.BackColor = System.Drawing.Color.Transparent
		Me.vlDateVal.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.vlDateVal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.vlDateVal.Location = New System.Drawing.Point(330, 236)
		Me.vlDateVal.Name = "vlDateVal"
		Me.vlDateVal.Size = New System.Drawing.Size(166, 12)
		Me.vlDateVal.TabIndex = 21
		Me.vlDateVal.Text = "Du 01/01/1999 au 31/12/224"
		Me.vlDateVal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.vlDateVal.Visible = False
		'
		'vlNumLicence
		'
		Me.vlNumLicence.BackColor = System.Drawing.Color.Transparent
		Me.vlNumLicence.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.vlNumLicence.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.vlNumLicence.Location = New System.Drawing.Point(330, 250)
		Me.vlNumLicence.Name = "vlNumLicence"
		Me.vlNumLicence.Size = New System.Drawing.Size(166, 12)
		Me.vlNumLicence.TabIndex = 18
		Me.vlNumLicence.Text = "128462578df54"
		Me.vlNumLicence.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.vlNumLicence.Visible = False
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.Label16.Location = New System.Drawing.Point(325, 236)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(6, 12)
		Me.Label16.TabIndex = 20
		Me.Label16.Text = ":"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.Color.Transparent
		Me.Label13.Font = New System.Drawing.Font("Arial", 8.0!)
		Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(4, Byte), Integer), CType(CType(12, Byte), Integer), CType(CType(42, Byte), Integer))
		Me.Label13.Location = New System.Drawing.Point(325, 250)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(6, 12)
		Me.Label13.TabIndex = 17
		Me.Label13.Text = ":"
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'SplashLicClient150
		'
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.Controls.Add(Me.Panel2)
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		Me.ForeColor = System.Drawing.Color.Transparent
		Me.Name = "SplashLicClient150"
		Me.Size = New System.Drawing.Size(504, 277)
		CType(Me.Img_OBDELIX_ENG, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel2.ResumeLayout(False)
		CType(Me.Img_AX6_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_BRY_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_AX2_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.img_OBDELIX_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_DIA_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_INN_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_GEO_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_ABE_ALL, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_OBDELIX_FRA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_DIA_FRA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_INN_FRA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_GEO_FRA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_ABE_FRA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_ABE_ENG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_GEO_ENG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_INN_ENG, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Img_DIA_ENG, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub

End Class
