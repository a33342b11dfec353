Partial Public Class BikeDesigner
    Inherits System.Windows.Forms.Form


#Region " Vom Windows Form Designer generierter Code "

    'Windows Form Designer requires this method.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(BikeDesigner))
        Me.HoverButtonBand1 = New Lybra.Forms.Controls.HoverButtonBand
        Me.pnlLogo = New System.Windows.Forms.Panel
        Me.btnClose = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnUebersetzung = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnLenkgeometrie = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnGverteilung = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnMotor = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnHelp = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnMinimize = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnOeffnen = New Lybra.Forms.Controls.HoverGradientButton
        Me.btnSpeichern = New Lybra.Forms.Controls.HoverGradientButton
        Me.txbDatei = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.gpltransmission = New Lybra.Forms.Controls.GradientPanelXP
        Me.btnDrucken = New Lybra.Forms.Controls.HoverGradientButton
        Me.txbKommentar = New System.Windows.Forms.TextBox
        Me.pnlGangdiagramm = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.pbDiagramm = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ckbMaxDrehzahl = New Lybra.Forms.Controls.HoverGradientButton
        Me.ckbNenndrehzahl = New Lybra.Forms.Controls.HoverGradientButton
        Me.txbNenndrehzahl = New System.Windows.Forms.TextBox
        Me.txbMaxdrehzahl = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.gbxRad = New System.Windows.Forms.GroupBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.HoverGradientButton1 = New Lybra.Forms.Controls.HoverGradientButton
        Me.cboSchlupf = New System.Windows.Forms.ComboBox
        Me.txbReifenquerschnitt = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txbReifenbreite = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txbRadumfang = New System.Windows.Forms.TextBox
        Me.txbRaddurchmesser = New System.Windows.Forms.TextBox
        Me.ckbRadumfang = New Lybra.Forms.Controls.HoverGradientButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.txbGesueb6 = New System.Windows.Forms.TextBox
        Me.txbGesueb5 = New System.Windows.Forms.TextBox
        Me.txbGesueb2 = New System.Windows.Forms.TextBox
        Me.txbGesueb1 = New System.Windows.Forms.TextBox
        Me.txbGesueb4 = New System.Windows.Forms.TextBox
        Me.txbGesueb3 = New System.Windows.Forms.TextBox
        Me.cboRitzel = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txbVmax6 = New System.Windows.Forms.TextBox
        Me.txbVmax5 = New System.Windows.Forms.TextBox
        Me.txbVmax2 = New System.Windows.Forms.TextBox
        Me.txbVmax1 = New System.Windows.Forms.TextBox
        Me.txbVmax4 = New System.Windows.Forms.TextBox
        Me.txbVmax3 = New System.Windows.Forms.TextBox
        Me.cboKettenrad = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txbGang6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txbGang5 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txbPrimaer = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txbGang2 = New System.Windows.Forms.TextBox
        Me.txbSekundaer = New System.Windows.Forms.TextBox
        Me.txbGang1 = New System.Windows.Forms.TextBox
        Me.txbGang4 = New System.Windows.Forms.TextBox
        Me.txbGang3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.gplLenkgeometrie = New Lybra.Forms.Controls.GradientPanelXP
        Me.gbxRahmengeometrie = New System.Windows.Forms.GroupBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.txbSchwingenlaenge = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.txbSchwingenlagerhoehe = New System.Windows.Forms.TextBox
        Me.txbNachlauf = New System.Windows.Forms.TextBox
        Me.HoverGradientButton4 = New Lybra.Forms.Controls.HoverGradientButton
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.txbRadstand = New System.Windows.Forms.TextBox
        Me.txbGabelueberstand = New System.Windows.Forms.TextBox
        Me.txbBrueckenversatz = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.txbLenkkopfwinkel = New System.Windows.Forms.TextBox
        Me.gbxVorderraddimension = New System.Windows.Forms.GroupBox
        Me.HoverGradientButton7 = New Lybra.Forms.Controls.HoverGradientButton
        Me.txbQuerschnittV = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.txbReifenbreiteV = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.txbRadumfangV = New System.Windows.Forms.TextBox
        Me.txbRaddurchmV = New System.Windows.Forms.TextBox
        Me.HoverGradientButton8 = New Lybra.Forms.Controls.HoverGradientButton
        Me.Label72 = New System.Windows.Forms.Label
        Me.gbxHinterraddimension = New System.Windows.Forms.GroupBox
        Me.HoverGradientButton5 = New Lybra.Forms.Controls.HoverGradientButton
        Me.txbQuerschnittH = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.txbReifenbreiteH = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.txbRadumfangH = New System.Windows.Forms.TextBox
        Me.txbRaddurchmH = New System.Windows.Forms.TextBox
        Me.HoverGradientButton6 = New Lybra.Forms.Controls.HoverGradientButton
        Me.Label69 = New System.Windows.Forms.Label
        Me.pbNachlauf = New System.Windows.Forms.PictureBox
        Me.PrintDialog = New System.Windows.Forms.PrintDialog
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog = New System.Windows.Forms.PrintPreviewDialog
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.HelpProvider = New System.Windows.Forms.HelpProvider
        Me.HoverButtonBand1.SuspendLayout()
        Me.gpltransmission.SuspendLayout()
        Me.pnlGangdiagramm.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbxRad.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gplLenkgeometrie.SuspendLayout()
        Me.gbxRahmengeometrie.SuspendLayout()
        Me.gbxVorderraddimension.SuspendLayout()
        Me.gbxHinterraddimension.SuspendLayout()
        Me.SuspendLayout()
        '
        'HoverButtonBand1
        '
        Me.HoverButtonBand1.AutoArrangeButtonSpace = 3
        Me.HoverButtonBand1.AutoArrangMargin = 3
        Me.HoverButtonBand1.BackColor1 = System.Drawing.Color.Silver
        Me.HoverButtonBand1.BackColor2 = System.Drawing.Color.Gray
        Me.HoverButtonBand1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoverButtonBand1.Controls.Add(Me.pnlLogo)
        Me.HoverButtonBand1.Controls.Add(Me.btnClose)
        Me.HoverButtonBand1.Controls.Add(Me.btnUebersetzung)
        Me.HoverButtonBand1.Controls.Add(Me.btnLenkgeometrie)
        Me.HoverButtonBand1.Controls.Add(Me.btnGverteilung)
        Me.HoverButtonBand1.Controls.Add(Me.btnMotor)
        Me.HoverButtonBand1.Controls.Add(Me.btnHelp)
        Me.HoverButtonBand1.Controls.Add(Me.btnMinimize)
        Me.HoverButtonBand1.Controls.Add(Me.btnOeffnen)
        Me.HoverButtonBand1.Controls.Add(Me.btnSpeichern)
        Me.HoverButtonBand1.Controls.Add(Me.txbDatei)
        Me.HoverButtonBand1.Controls.Add(Me.Label57)
        Me.HoverButtonBand1.Dock = System.Windows.Forms.DockStyle.Top
        Me.HoverButtonBand1.Location = New System.Drawing.Point(0, 0)
        Me.HoverButtonBand1.Name = "HoverButtonBand1"
        Me.HoverButtonBand1.Size = New System.Drawing.Size(898, 45)
        Me.HoverButtonBand1.TabIndex = 0
        Me.HoverButtonBand1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlLogo
        '
        Me.pnlLogo.BackColor = System.Drawing.Color.Transparent
        Me.pnlLogo.BackgroundImage = CType(resources.GetObject("pnlLogo.BackgroundImage"), System.Drawing.Image)
        Me.pnlLogo.Location = New System.Drawing.Point(4, 4)
        Me.pnlLogo.Name = "pnlLogo"
        Me.pnlLogo.Size = New System.Drawing.Size(80, 36)
        Me.pnlLogo.TabIndex = 63
        '
        'btnClose
        '
        Me.btnClose.BackColor1 = System.Drawing.Color.Black
        Me.btnClose.BackColor2 = System.Drawing.Color.Black
        Me.btnClose.BorderHoverColor = System.Drawing.Color.Black
        Me.btnClose.BorderNormalColor = System.Drawing.Color.Black
        Me.btnClose.BorderSelected = False
        Me.btnClose.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnClose.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnClose.ClickColor1 = System.Drawing.Color.Silver
        Me.btnClose.ClickColor2 = System.Drawing.Color.Silver
        Me.btnClose.DockPadding.Right = 5
        Me.btnClose.DockPadding.Top = 5
        Me.btnClose.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.HoverColor1 = System.Drawing.Color.DimGray
        Me.btnClose.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnClose.HoverForeColor = System.Drawing.Color.Silver
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClose.Location = New System.Drawing.Point(880, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.OptionGroup = 1
        Me.btnClose.Size = New System.Drawing.Size(13, 13)
        Me.btnClose.TabIndex = 62
        Me.btnClose.Text = "X"
        Me.btnClose.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'btnUebersetzung
        '
        Me.btnUebersetzung.BackColor1 = System.Drawing.Color.Black
        Me.btnUebersetzung.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUebersetzung.BorderHoverColor = System.Drawing.Color.Black
        Me.btnUebersetzung.BorderNormalColor = System.Drawing.Color.Black
        Me.btnUebersetzung.BorderSelected = False
        Me.btnUebersetzung.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnUebersetzung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnUebersetzung.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Checkbutton
        Me.btnUebersetzung.ClickColor1 = System.Drawing.Color.Black
        Me.btnUebersetzung.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUebersetzung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUebersetzung.ForeColor = System.Drawing.Color.White
        Me.btnUebersetzung.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUebersetzung.HoverColor2 = System.Drawing.Color.Black
        Me.btnUebersetzung.HoverForeColor = System.Drawing.Color.Silver
        Me.btnUebersetzung.Image = CType(resources.GetObject("btnUebersetzung.Image"), System.Drawing.Image)
        Me.btnUebersetzung.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUebersetzung.ImageSelected = CType(resources.GetObject("btnUebersetzung.ImageSelected"), System.Drawing.Image)
        Me.btnUebersetzung.Location = New System.Drawing.Point(170, 4)
        Me.btnUebersetzung.Name = "btnUebersetzung"
        Me.btnUebersetzung.OptionGroup = 1
        Me.btnUebersetzung.Selected = True
        Me.btnUebersetzung.SelectedColor1 = System.Drawing.Color.Black
        Me.btnUebersetzung.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUebersetzung.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnUebersetzung.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnUebersetzung.Size = New System.Drawing.Size(70, 36)
        Me.btnUebersetzung.TabIndex = 10
        Me.btnUebersetzung.ToolTipActive = True
        Me.btnUebersetzung.ToolTipText = "Gangdiagramm"
        '
        'btnLenkgeometrie
        '
        Me.btnLenkgeometrie.BackColor1 = System.Drawing.Color.Black
        Me.btnLenkgeometrie.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLenkgeometrie.BorderHoverColor = System.Drawing.Color.Black
        Me.btnLenkgeometrie.BorderNormalColor = System.Drawing.Color.Black
        Me.btnLenkgeometrie.BorderSelected = False
        Me.btnLenkgeometrie.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnLenkgeometrie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnLenkgeometrie.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Checkbutton
        Me.btnLenkgeometrie.ClickColor1 = System.Drawing.Color.Black
        Me.btnLenkgeometrie.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLenkgeometrie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLenkgeometrie.ForeColor = System.Drawing.Color.White
        Me.btnLenkgeometrie.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLenkgeometrie.HoverColor2 = System.Drawing.Color.Black
        Me.btnLenkgeometrie.HoverForeColor = System.Drawing.Color.Silver
        Me.btnLenkgeometrie.Image = CType(resources.GetObject("btnLenkgeometrie.Image"), System.Drawing.Image)
        Me.btnLenkgeometrie.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLenkgeometrie.ImageSelected = CType(resources.GetObject("btnLenkgeometrie.ImageSelected"), System.Drawing.Image)
        Me.btnLenkgeometrie.Location = New System.Drawing.Point(242, 4)
        Me.btnLenkgeometrie.Name = "btnLenkgeometrie"
        Me.btnLenkgeometrie.OptionGroup = 1
        Me.btnLenkgeometrie.SelectedColor1 = System.Drawing.Color.Black
        Me.btnLenkgeometrie.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLenkgeometrie.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnLenkgeometrie.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnLenkgeometrie.Size = New System.Drawing.Size(70, 36)
        Me.btnLenkgeometrie.TabIndex = 9
        Me.btnLenkgeometrie.ToolTipActive = True
        Me.btnLenkgeometrie.ToolTipText = "Nachlaufberechnung"
        Me.btnLenkgeometrie.Visible = False
        '
        'btnGverteilung
        '
        Me.btnGverteilung.BackColor1 = System.Drawing.Color.Black
        Me.btnGverteilung.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGverteilung.BorderHoverColor = System.Drawing.Color.Black
        Me.btnGverteilung.BorderNormalColor = System.Drawing.Color.Black
        Me.btnGverteilung.BorderSelected = False
        Me.btnGverteilung.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnGverteilung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnGverteilung.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Checkbutton
        Me.btnGverteilung.ClickColor1 = System.Drawing.Color.Black
        Me.btnGverteilung.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGverteilung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGverteilung.ForeColor = System.Drawing.Color.White
        Me.btnGverteilung.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGverteilung.HoverColor2 = System.Drawing.Color.Black
        Me.btnGverteilung.HoverForeColor = System.Drawing.Color.Silver
        Me.btnGverteilung.Image = CType(resources.GetObject("btnGverteilung.Image"), System.Drawing.Image)
        Me.btnGverteilung.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnGverteilung.ImageSelected = CType(resources.GetObject("btnGverteilung.ImageSelected"), System.Drawing.Image)
        Me.btnGverteilung.Location = New System.Drawing.Point(314, 4)
        Me.btnGverteilung.Name = "btnGverteilung"
        Me.btnGverteilung.OptionGroup = 1
        Me.btnGverteilung.SelectedColor1 = System.Drawing.Color.Black
        Me.btnGverteilung.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGverteilung.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnGverteilung.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnGverteilung.Size = New System.Drawing.Size(70, 36)
        Me.btnGverteilung.TabIndex = 8
        Me.btnGverteilung.ToolTipActive = True
        Me.btnGverteilung.ToolTipText = "Schwerpunktberechnung"
        Me.btnGverteilung.Visible = False
        '
        'btnMotor
        '
        Me.btnMotor.BackColor1 = System.Drawing.Color.Black
        Me.btnMotor.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMotor.BorderHoverColor = System.Drawing.Color.Black
        Me.btnMotor.BorderNormalColor = System.Drawing.Color.Black
        Me.btnMotor.BorderSelected = False
        Me.btnMotor.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnMotor.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Checkbutton
        Me.btnMotor.ClickColor1 = System.Drawing.Color.Black
        Me.btnMotor.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMotor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMotor.ForeColor = System.Drawing.Color.White
        Me.btnMotor.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMotor.HoverColor2 = System.Drawing.Color.Black
        Me.btnMotor.HoverForeColor = System.Drawing.Color.Silver
        Me.btnMotor.Image = CType(resources.GetObject("btnMotor.Image"), System.Drawing.Image)
        Me.btnMotor.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMotor.ImageSelected = CType(resources.GetObject("btnMotor.ImageSelected"), System.Drawing.Image)
        Me.btnMotor.Location = New System.Drawing.Point(386, 4)
        Me.btnMotor.Name = "btnMotor"
        Me.btnMotor.OptionGroup = 1
        Me.btnMotor.SelectedColor1 = System.Drawing.Color.Black
        Me.btnMotor.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMotor.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnMotor.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMotor.Size = New System.Drawing.Size(70, 36)
        Me.btnMotor.TabIndex = 7
        Me.btnMotor.Visible = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor1 = System.Drawing.Color.Black
        Me.btnHelp.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelp.BorderHoverColor = System.Drawing.Color.Black
        Me.btnHelp.BorderNormalColor = System.Drawing.Color.Black
        Me.btnHelp.BorderSelected = False
        Me.btnHelp.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnHelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnHelp.ClickColor1 = System.Drawing.Color.Black
        Me.btnHelp.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.Color.White
        Me.btnHelp.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelp.HoverColor2 = System.Drawing.Color.Black
        Me.btnHelp.HoverForeColor = System.Drawing.Color.Silver
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnHelp.Location = New System.Drawing.Point(582, 4)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.OptionGroup = 1
        Me.btnHelp.SelectedColor1 = System.Drawing.Color.Black
        Me.btnHelp.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelp.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnHelp.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnHelp.Size = New System.Drawing.Size(36, 36)
        Me.btnHelp.TabIndex = 6
        Me.btnHelp.ToolTipActive = True
        Me.btnHelp.ToolTipText = "Tips"
        '
        'btnMinimize
        '
        Me.btnMinimize.BackColor1 = System.Drawing.Color.Black
        Me.btnMinimize.BackColor2 = System.Drawing.Color.Black
        Me.btnMinimize.BorderHoverColor = System.Drawing.Color.Black
        Me.btnMinimize.BorderNormalColor = System.Drawing.Color.Black
        Me.btnMinimize.BorderSelected = False
        Me.btnMinimize.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnMinimize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnMinimize.ClickColor1 = System.Drawing.Color.Silver
        Me.btnMinimize.ClickColor2 = System.Drawing.Color.Silver
        Me.btnMinimize.DockPadding.Right = 5
        Me.btnMinimize.DockPadding.Top = 5
        Me.btnMinimize.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinimize.ForeColor = System.Drawing.Color.White
        Me.btnMinimize.HoverColor1 = System.Drawing.Color.DimGray
        Me.btnMinimize.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnMinimize.HoverForeColor = System.Drawing.Color.Silver
        Me.btnMinimize.Image = CType(resources.GetObject("btnMinimize.Image"), System.Drawing.Image)
        Me.btnMinimize.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnMinimize.Location = New System.Drawing.Point(863, 3)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.OptionGroup = 1
        Me.btnMinimize.Size = New System.Drawing.Size(13, 13)
        Me.btnMinimize.TabIndex = 3
        Me.btnMinimize.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnOeffnen
        '
        Me.btnOeffnen.BackColor1 = System.Drawing.Color.Black
        Me.btnOeffnen.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOeffnen.BorderHoverColor = System.Drawing.Color.Black
        Me.btnOeffnen.BorderNormalColor = System.Drawing.Color.Black
        Me.btnOeffnen.BorderSelected = False
        Me.btnOeffnen.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnOeffnen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnOeffnen.ClickColor1 = System.Drawing.Color.White
        Me.btnOeffnen.ClickColor2 = System.Drawing.Color.DarkOrange
        Me.btnOeffnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOeffnen.ForeColor = System.Drawing.Color.White
        Me.btnOeffnen.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOeffnen.HoverColor2 = System.Drawing.Color.Black
        Me.btnOeffnen.HoverForeColor = System.Drawing.Color.Silver
        Me.btnOeffnen.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnOeffnen.Location = New System.Drawing.Point(88, 4)
        Me.btnOeffnen.Name = "btnOeffnen"
        Me.btnOeffnen.OptionGroup = 1
        Me.btnOeffnen.SelectedColor1 = System.Drawing.Color.Black
        Me.btnOeffnen.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOeffnen.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnOeffnen.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnOeffnen.Size = New System.Drawing.Size(80, 17)
        Me.btnOeffnen.TabIndex = 58
        Me.btnOeffnen.Text = "Öffnen"
        Me.btnOeffnen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOeffnen.ToolTipActive = True
        Me.btnOeffnen.ToolTipText = "Konfiguration laden"
        '
        'btnSpeichern
        '
        Me.btnSpeichern.BackColor1 = System.Drawing.Color.Black
        Me.btnSpeichern.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpeichern.BorderHoverColor = System.Drawing.Color.Black
        Me.btnSpeichern.BorderNormalColor = System.Drawing.Color.Black
        Me.btnSpeichern.BorderSelected = False
        Me.btnSpeichern.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnSpeichern.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnSpeichern.ClickColor1 = System.Drawing.Color.White
        Me.btnSpeichern.ClickColor2 = System.Drawing.Color.DarkOrange
        Me.btnSpeichern.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSpeichern.ForeColor = System.Drawing.Color.White
        Me.btnSpeichern.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpeichern.HoverColor2 = System.Drawing.Color.Black
        Me.btnSpeichern.HoverForeColor = System.Drawing.Color.Silver
        Me.btnSpeichern.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSpeichern.Location = New System.Drawing.Point(88, 23)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.OptionGroup = 1
        Me.btnSpeichern.SelectedColor1 = System.Drawing.Color.Black
        Me.btnSpeichern.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpeichern.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnSpeichern.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnSpeichern.Size = New System.Drawing.Size(80, 17)
        Me.btnSpeichern.TabIndex = 16
        Me.btnSpeichern.Text = "Speichern"
        Me.btnSpeichern.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSpeichern.ToolTipActive = True
        Me.btnSpeichern.ToolTipText = "Aktuelle Konfiguration speichern"
        '
        'txbDatei
        '
        Me.txbDatei.BackColor = System.Drawing.Color.LightGray
        Me.txbDatei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbDatei.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txbDatei.Location = New System.Drawing.Point(621, 20)
        Me.txbDatei.Multiline = True
        Me.txbDatei.Name = "txbDatei"
        Me.txbDatei.ReadOnly = True
        Me.txbDatei.Size = New System.Drawing.Size(272, 20)
        Me.txbDatei.TabIndex = 60
        Me.txbDatei.TabStop = False
        Me.txbDatei.Text = ""
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(621, 6)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 16)
        Me.Label57.TabIndex = 61
        Me.Label57.Text = "Datei :"
        '
        'gpltransmission
        '
        Me.gpltransmission.BackColor1 = System.Drawing.Color.Gray
        Me.gpltransmission.BackColor2 = System.Drawing.Color.Silver
        Me.gpltransmission.Controls.Add(Me.btnDrucken)
        Me.gpltransmission.Controls.Add(Me.txbKommentar)
        Me.gpltransmission.Controls.Add(Me.pnlGangdiagramm)
        Me.gpltransmission.Controls.Add(Me.GroupBox2)
        Me.gpltransmission.Controls.Add(Me.gbxRad)
        Me.gpltransmission.Controls.Add(Me.GroupBox1)
        Me.gpltransmission.Controls.Add(Me.Label58)
        Me.gpltransmission.Gradient = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gpltransmission.Location = New System.Drawing.Point(1, 46)
        Me.gpltransmission.Name = "gpltransmission"
        Me.gpltransmission.Size = New System.Drawing.Size(896, 565)
        Me.gpltransmission.TabIndex = 1
        '
        'btnDrucken
        '
        Me.btnDrucken.BackColor1 = System.Drawing.Color.Black
        Me.btnDrucken.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDrucken.BorderHoverColor = System.Drawing.Color.Black
        Me.btnDrucken.BorderNormalColor = System.Drawing.Color.Black
        Me.btnDrucken.BorderSelected = False
        Me.btnDrucken.BorderSelectedColor = System.Drawing.Color.Black
        Me.btnDrucken.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.btnDrucken.ClickColor1 = System.Drawing.Color.White
        Me.btnDrucken.ClickColor2 = System.Drawing.Color.DarkOrange
        Me.btnDrucken.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrucken.ForeColor = System.Drawing.Color.White
        Me.btnDrucken.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDrucken.HoverColor2 = System.Drawing.Color.Black
        Me.btnDrucken.HoverForeColor = System.Drawing.Color.Silver
        Me.btnDrucken.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDrucken.Location = New System.Drawing.Point(808, 504)
        Me.btnDrucken.Name = "btnDrucken"
        Me.btnDrucken.OptionGroup = 1
        Me.btnDrucken.SelectedColor1 = System.Drawing.Color.Black
        Me.btnDrucken.SelectedColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDrucken.SelectedHoverColor1 = System.Drawing.Color.Black
        Me.btnDrucken.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDrucken.Size = New System.Drawing.Size(80, 56)
        Me.btnDrucken.TabIndex = 18
        Me.btnDrucken.TabStop = True
        Me.btnDrucken.Text = "Drucken"
        Me.btnDrucken.ToolTipActive = True
        Me.btnDrucken.ToolTipText = "Gangdiagramm drucken"
        '
        'txbKommentar
        '
        Me.txbKommentar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbKommentar.Location = New System.Drawing.Point(452, 504)
        Me.txbKommentar.MaxLength = 120
        Me.txbKommentar.Multiline = True
        Me.txbKommentar.Name = "txbKommentar"
        Me.txbKommentar.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txbKommentar.Size = New System.Drawing.Size(348, 56)
        Me.txbKommentar.TabIndex = 17
        Me.txbKommentar.Text = ""
        '
        'pnlGangdiagramm
        '
        Me.pnlGangdiagramm.BackColor = System.Drawing.Color.White
        Me.pnlGangdiagramm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlGangdiagramm.Controls.Add(Me.Label56)
        Me.pnlGangdiagramm.Controls.Add(Me.Label55)
        Me.pnlGangdiagramm.Controls.Add(Me.Label54)
        Me.pnlGangdiagramm.Controls.Add(Me.Label53)
        Me.pnlGangdiagramm.Controls.Add(Me.Label52)
        Me.pnlGangdiagramm.Controls.Add(Me.Label51)
        Me.pnlGangdiagramm.Controls.Add(Me.Label50)
        Me.pnlGangdiagramm.Controls.Add(Me.Label49)
        Me.pnlGangdiagramm.Controls.Add(Me.Label48)
        Me.pnlGangdiagramm.Controls.Add(Me.Label47)
        Me.pnlGangdiagramm.Controls.Add(Me.Label46)
        Me.pnlGangdiagramm.Controls.Add(Me.Label45)
        Me.pnlGangdiagramm.Controls.Add(Me.Label44)
        Me.pnlGangdiagramm.Controls.Add(Me.Label43)
        Me.pnlGangdiagramm.Controls.Add(Me.Label42)
        Me.pnlGangdiagramm.Controls.Add(Me.Label41)
        Me.pnlGangdiagramm.Controls.Add(Me.Label40)
        Me.pnlGangdiagramm.Controls.Add(Me.Label39)
        Me.pnlGangdiagramm.Controls.Add(Me.Label37)
        Me.pnlGangdiagramm.Controls.Add(Me.Label36)
        Me.pnlGangdiagramm.Controls.Add(Me.Label35)
        Me.pnlGangdiagramm.Controls.Add(Me.Label34)
        Me.pnlGangdiagramm.Controls.Add(Me.Label33)
        Me.pnlGangdiagramm.Controls.Add(Me.Label32)
        Me.pnlGangdiagramm.Controls.Add(Me.Label31)
        Me.pnlGangdiagramm.Controls.Add(Me.Label30)
        Me.pnlGangdiagramm.Controls.Add(Me.Label29)
        Me.pnlGangdiagramm.Controls.Add(Me.Label28)
        Me.pnlGangdiagramm.Controls.Add(Me.Label27)
        Me.pnlGangdiagramm.Controls.Add(Me.Label26)
        Me.pnlGangdiagramm.Controls.Add(Me.Label25)
        Me.pnlGangdiagramm.Controls.Add(Me.Label24)
        Me.pnlGangdiagramm.Controls.Add(Me.Label23)
        Me.pnlGangdiagramm.Controls.Add(Me.Label22)
        Me.pnlGangdiagramm.Controls.Add(Me.Label18)
        Me.pnlGangdiagramm.Controls.Add(Me.Label16)
        Me.pnlGangdiagramm.Controls.Add(Me.Label21)
        Me.pnlGangdiagramm.Controls.Add(Me.pbDiagramm)
        Me.pnlGangdiagramm.Controls.Add(Me.Label38)
        Me.pnlGangdiagramm.Location = New System.Drawing.Point(220, 15)
        Me.pnlGangdiagramm.Name = "pnlGangdiagramm"
        Me.pnlGangdiagramm.Size = New System.Drawing.Size(668, 456)
        Me.pnlGangdiagramm.TabIndex = 57
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(268, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(124, 20)
        Me.Label56.TabIndex = 57
        Me.Label56.Text = "Gangdiagramm"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(616, 424)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 28)
        Me.Label55.TabIndex = 56
        Me.Label55.Text = "U/min x 1000"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(436, 436)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(34, 13)
        Me.Label54.TabIndex = 55
        Me.Label54.Text = "12"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(332, 436)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(34, 13)
        Me.Label53.TabIndex = 54
        Me.Label53.Text = "9"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(368, 436)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(34, 13)
        Me.Label52.TabIndex = 53
        Me.Label52.Text = "10"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(400, 436)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 52
        Me.Label51.Text = "11"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(264, 436)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(34, 13)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "7"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(572, 436)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(34, 13)
        Me.Label49.TabIndex = 50
        Me.Label49.Text = "16"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(196, 436)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(34, 13)
        Me.Label48.TabIndex = 49
        Me.Label48.Text = "5"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(164, 436)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(34, 13)
        Me.Label47.TabIndex = 48
        Me.Label47.Text = "4"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(536, 436)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(34, 13)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "15"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(504, 436)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 13)
        Me.Label45.TabIndex = 46
        Me.Label45.Text = "14"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(128, 436)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(34, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(468, 436)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(34, 13)
        Me.Label43.TabIndex = 44
        Me.Label43.Text = "13"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(300, 436)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 13)
        Me.Label42.TabIndex = 43
        Me.Label42.Text = "8"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(232, 436)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 13)
        Me.Label41.TabIndex = 42
        Me.Label41.Text = "6"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(96, 436)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(34, 13)
        Me.Label40.TabIndex = 41
        Me.Label40.Text = "2"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(60, 436)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(34, 13)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "1"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(8, 60)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(24, 13)
        Me.Label37.TabIndex = 38
        Me.Label37.Text = "360"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(8, 40)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(24, 13)
        Me.Label36.TabIndex = 37
        Me.Label36.Text = "380"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(8, 240)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(24, 13)
        Me.Label35.TabIndex = 36
        Me.Label35.Text = "180"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(8, 220)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "200"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(8, 200)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(24, 13)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = "220"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(8, 180)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(24, 13)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "240"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(8, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 13)
        Me.Label31.TabIndex = 32
        Me.Label31.Text = "260"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(8, 140)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 13)
        Me.Label30.TabIndex = 31
        Me.Label30.Text = "280"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(8, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 13)
        Me.Label29.TabIndex = 30
        Me.Label29.Text = "300"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(8, 100)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 13)
        Me.Label28.TabIndex = 29
        Me.Label28.Text = "320"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(8, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 13)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "340"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(12, 380)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "40"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(12, 360)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "60"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(12, 340)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(20, 13)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "80"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 13)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "100"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(8, 300)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "120"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(8, 280)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 13)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "140"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(8, 260)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "160"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(12, 400)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 13)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "20"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pbDiagramm
        '
        Me.pbDiagramm.BackColor = System.Drawing.Color.White
        Me.pbDiagramm.Location = New System.Drawing.Point(38, 32)
        Me.pbDiagramm.Name = "pbDiagramm"
        Me.pbDiagramm.Size = New System.Drawing.Size(570, 400)
        Me.pbDiagramm.TabIndex = 17
        Me.pbDiagramm.TabStop = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 16)
        Me.Label38.TabIndex = 39
        Me.Label38.Text = "Km/h"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.ckbMaxDrehzahl)
        Me.GroupBox2.Controls.Add(Me.ckbNenndrehzahl)
        Me.GroupBox2.Controls.Add(Me.txbNenndrehzahl)
        Me.GroupBox2.Controls.Add(Me.txbMaxdrehzahl)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(220, 480)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 80)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Drehzahlen"
        '
        'ckbMaxDrehzahl
        '
        Me.ckbMaxDrehzahl.BackColor1 = System.Drawing.Color.White
        Me.ckbMaxDrehzahl.BackColor2 = System.Drawing.Color.White
        Me.ckbMaxDrehzahl.BorderSelected = False
        Me.ckbMaxDrehzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ckbMaxDrehzahl.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Radiobutton
        Me.ckbMaxDrehzahl.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbMaxDrehzahl.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbMaxDrehzahl.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckbMaxDrehzahl.HoverColor2 = System.Drawing.Color.DimGray
        Me.ckbMaxDrehzahl.Image = CType(resources.GetObject("ckbMaxDrehzahl.Image"), System.Drawing.Image)
        Me.ckbMaxDrehzahl.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckbMaxDrehzahl.ImageSelected = CType(resources.GetObject("ckbMaxDrehzahl.ImageSelected"), System.Drawing.Image)
        Me.ckbMaxDrehzahl.Location = New System.Drawing.Point(200, 45)
        Me.ckbMaxDrehzahl.Name = "ckbMaxDrehzahl"
        Me.ckbMaxDrehzahl.Selected = True
        Me.ckbMaxDrehzahl.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbMaxDrehzahl.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbMaxDrehzahl.Size = New System.Drawing.Size(14, 14)
        Me.ckbMaxDrehzahl.TabIndex = 20
        Me.ckbMaxDrehzahl.TabStop = True
        Me.ckbMaxDrehzahl.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'ckbNenndrehzahl
        '
        Me.ckbNenndrehzahl.BackColor1 = System.Drawing.Color.White
        Me.ckbNenndrehzahl.BackColor2 = System.Drawing.Color.White
        Me.ckbNenndrehzahl.BorderSelected = False
        Me.ckbNenndrehzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ckbNenndrehzahl.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Radiobutton
        Me.ckbNenndrehzahl.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbNenndrehzahl.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbNenndrehzahl.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckbNenndrehzahl.HoverColor2 = System.Drawing.Color.DimGray
        Me.ckbNenndrehzahl.Image = CType(resources.GetObject("ckbNenndrehzahl.Image"), System.Drawing.Image)
        Me.ckbNenndrehzahl.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckbNenndrehzahl.ImageSelected = CType(resources.GetObject("ckbNenndrehzahl.ImageSelected"), System.Drawing.Image)
        Me.ckbNenndrehzahl.Location = New System.Drawing.Point(200, 21)
        Me.ckbNenndrehzahl.Name = "ckbNenndrehzahl"
        Me.ckbNenndrehzahl.Selected = True
        Me.ckbNenndrehzahl.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbNenndrehzahl.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbNenndrehzahl.Size = New System.Drawing.Size(14, 14)
        Me.ckbNenndrehzahl.TabIndex = 19
        Me.ckbNenndrehzahl.TabStop = True
        Me.ckbNenndrehzahl.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txbNenndrehzahl
        '
        Me.txbNenndrehzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbNenndrehzahl.Location = New System.Drawing.Point(128, 18)
        Me.txbNenndrehzahl.Name = "txbNenndrehzahl"
        Me.txbNenndrehzahl.Size = New System.Drawing.Size(64, 21)
        Me.txbNenndrehzahl.TabIndex = 15
        Me.txbNenndrehzahl.Text = ""
        '
        'txbMaxdrehzahl
        '
        Me.txbMaxdrehzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbMaxdrehzahl.Location = New System.Drawing.Point(128, 42)
        Me.txbMaxdrehzahl.Name = "txbMaxdrehzahl"
        Me.txbMaxdrehzahl.Size = New System.Drawing.Size(64, 21)
        Me.txbMaxdrehzahl.TabIndex = 16
        Me.txbMaxdrehzahl.Text = ""
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(128, 16)
        Me.Label17.TabIndex = 18
        Me.Label17.Text = "Höchstdrehzahl [U/min]"
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(8, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 16)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Nenndrehzahl [U/min]"
        '
        'gbxRad
        '
        Me.gbxRad.BackColor = System.Drawing.Color.Transparent
        Me.gbxRad.Controls.Add(Me.Label78)
        Me.gbxRad.Controls.Add(Me.Label77)
        Me.gbxRad.Controls.Add(Me.Label76)
        Me.gbxRad.Controls.Add(Me.Label75)
        Me.gbxRad.Controls.Add(Me.HoverGradientButton1)
        Me.gbxRad.Controls.Add(Me.cboSchlupf)
        Me.gbxRad.Controls.Add(Me.txbReifenquerschnitt)
        Me.gbxRad.Controls.Add(Me.Label11)
        Me.gbxRad.Controls.Add(Me.Label12)
        Me.gbxRad.Controls.Add(Me.Label13)
        Me.gbxRad.Controls.Add(Me.txbReifenbreite)
        Me.gbxRad.Controls.Add(Me.Label14)
        Me.gbxRad.Controls.Add(Me.txbRadumfang)
        Me.gbxRad.Controls.Add(Me.txbRaddurchmesser)
        Me.gbxRad.Controls.Add(Me.ckbRadumfang)
        Me.gbxRad.Controls.Add(Me.Label19)
        Me.gbxRad.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbxRad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxRad.ForeColor = System.Drawing.Color.White
        Me.gbxRad.Location = New System.Drawing.Point(8, 364)
        Me.gbxRad.Name = "gbxRad"
        Me.gbxRad.Size = New System.Drawing.Size(206, 196)
        Me.gbxRad.TabIndex = 13
        Me.gbxRad.TabStop = False
        Me.gbxRad.Text = "Hinterraddimensionen"
        '
        'Label78
        '
        Me.Label78.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(179, 113)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 16)
        Me.Label78.TabIndex = 36
        Me.Label78.Text = "mm"
        '
        'Label77
        '
        Me.Label77.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(179, 85)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(29, 16)
        Me.Label77.TabIndex = 35
        Me.Label77.Text = "%"
        '
        'Label76
        '
        Me.Label76.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(179, 57)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(29, 16)
        Me.Label76.TabIndex = 34
        Me.Label76.Text = "Zoll"
        '
        'Label75
        '
        Me.Label75.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(179, 29)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(29, 16)
        Me.Label75.TabIndex = 33
        Me.Label75.Text = "mm"
        '
        'HoverGradientButton1
        '
        Me.HoverGradientButton1.BackColor1 = System.Drawing.Color.Transparent
        Me.HoverGradientButton1.BackColor2 = System.Drawing.Color.Transparent
        Me.HoverGradientButton1.BorderSelected = False
        Me.HoverGradientButton1.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton1.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton1.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton1.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton1.Image = CType(resources.GetObject("HoverGradientButton1.Image"), System.Drawing.Image)
        Me.HoverGradientButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton1.Location = New System.Drawing.Point(184, 176)
        Me.HoverGradientButton1.Name = "HoverGradientButton1"
        Me.HoverGradientButton1.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton1.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton1.Size = New System.Drawing.Size(16, 16)
        Me.HoverGradientButton1.TabIndex = 32
        Me.HoverGradientButton1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.HoverGradientButton1.Visible = False
        '
        'cboSchlupf
        '
        Me.cboSchlupf.Location = New System.Drawing.Point(112, 136)
        Me.cboSchlupf.MaxDropDownItems = 15
        Me.cboSchlupf.Name = "cboSchlupf"
        Me.cboSchlupf.Size = New System.Drawing.Size(64, 23)
        Me.cboSchlupf.TabIndex = 14
        Me.cboSchlupf.Visible = False
        '
        'txbReifenquerschnitt
        '
        Me.txbReifenquerschnitt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbReifenquerschnitt.Location = New System.Drawing.Point(112, 80)
        Me.txbReifenquerschnitt.Name = "txbReifenquerschnitt"
        Me.txbReifenquerschnitt.Size = New System.Drawing.Size(64, 21)
        Me.txbReifenquerschnitt.TabIndex = 11
        Me.txbReifenquerschnitt.Text = ""
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(8, 82)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Reifenquerschnitt"
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Felgendurchmesser "
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 139)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(56, 16)
        Me.Label13.TabIndex = 16
        Me.Label13.Text = "Cw - Wert"
        Me.Label13.Visible = False
        '
        'txbReifenbreite
        '
        Me.txbReifenbreite.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbReifenbreite.Location = New System.Drawing.Point(112, 24)
        Me.txbReifenbreite.Name = "txbReifenbreite"
        Me.txbReifenbreite.Size = New System.Drawing.Size(64, 21)
        Me.txbReifenbreite.TabIndex = 9
        Me.txbReifenbreite.Text = ""
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 26)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Reifenbreite"
        '
        'txbRadumfang
        '
        Me.txbRadumfang.BackColor = System.Drawing.Color.LightGray
        Me.txbRadumfang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRadumfang.Location = New System.Drawing.Point(112, 108)
        Me.txbRadumfang.Name = "txbRadumfang"
        Me.txbRadumfang.ReadOnly = True
        Me.txbRadumfang.Size = New System.Drawing.Size(64, 21)
        Me.txbRadumfang.TabIndex = 13
        Me.txbRadumfang.Text = ""
        '
        'txbRaddurchmesser
        '
        Me.txbRaddurchmesser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRaddurchmesser.Location = New System.Drawing.Point(112, 52)
        Me.txbRaddurchmesser.Name = "txbRaddurchmesser"
        Me.txbRaddurchmesser.Size = New System.Drawing.Size(64, 21)
        Me.txbRaddurchmesser.TabIndex = 10
        Me.txbRaddurchmesser.Text = ""
        '
        'ckbRadumfang
        '
        Me.ckbRadumfang.BackColor1 = System.Drawing.Color.White
        Me.ckbRadumfang.BackColor2 = System.Drawing.Color.White
        Me.ckbRadumfang.BorderSelected = False
        Me.ckbRadumfang.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ckbRadumfang.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Radiobutton
        Me.ckbRadumfang.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbRadumfang.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbRadumfang.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckbRadumfang.HoverColor2 = System.Drawing.Color.DimGray
        Me.ckbRadumfang.Image = CType(resources.GetObject("ckbRadumfang.Image"), System.Drawing.Image)
        Me.ckbRadumfang.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckbRadumfang.ImageSelected = CType(resources.GetObject("ckbRadumfang.ImageSelected"), System.Drawing.Image)
        Me.ckbRadumfang.Location = New System.Drawing.Point(95, 111)
        Me.ckbRadumfang.Name = "ckbRadumfang"
        Me.ckbRadumfang.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.ckbRadumfang.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.ckbRadumfang.Size = New System.Drawing.Size(14, 14)
        Me.ckbRadumfang.TabIndex = 12
        Me.ckbRadumfang.TabStop = True
        Me.ckbRadumfang.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(8, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Radumfang"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label59)
        Me.GroupBox1.Controls.Add(Me.txbGesueb6)
        Me.GroupBox1.Controls.Add(Me.txbGesueb5)
        Me.GroupBox1.Controls.Add(Me.txbGesueb2)
        Me.GroupBox1.Controls.Add(Me.txbGesueb1)
        Me.GroupBox1.Controls.Add(Me.txbGesueb4)
        Me.GroupBox1.Controls.Add(Me.txbGesueb3)
        Me.GroupBox1.Controls.Add(Me.cboRitzel)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txbVmax6)
        Me.GroupBox1.Controls.Add(Me.txbVmax5)
        Me.GroupBox1.Controls.Add(Me.txbVmax2)
        Me.GroupBox1.Controls.Add(Me.txbVmax1)
        Me.GroupBox1.Controls.Add(Me.txbVmax4)
        Me.GroupBox1.Controls.Add(Me.txbVmax3)
        Me.GroupBox1.Controls.Add(Me.cboKettenrad)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txbGang6)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txbGang5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txbPrimaer)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txbGang2)
        Me.GroupBox1.Controls.Add(Me.txbSekundaer)
        Me.GroupBox1.Controls.Add(Me.txbGang1)
        Me.GroupBox1.Controls.Add(Me.txbGang4)
        Me.GroupBox1.Controls.Add(Me.txbGang3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 352)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Übersetzungsverhältnisse"
        '
        'Label59
        '
        Me.Label59.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(108, 144)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 24)
        Me.Label59.TabIndex = 37
        Me.Label59.Text = "Ges.-übers."
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txbGesueb6
        '
        Me.txbGesueb6.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb6.Location = New System.Drawing.Point(108, 301)
        Me.txbGesueb6.Name = "txbGesueb6"
        Me.txbGesueb6.ReadOnly = True
        Me.txbGesueb6.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb6.TabIndex = 36
        Me.txbGesueb6.TabStop = False
        Me.txbGesueb6.Text = ""
        '
        'txbGesueb5
        '
        Me.txbGesueb5.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb5.Location = New System.Drawing.Point(108, 276)
        Me.txbGesueb5.Name = "txbGesueb5"
        Me.txbGesueb5.ReadOnly = True
        Me.txbGesueb5.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb5.TabIndex = 35
        Me.txbGesueb5.TabStop = False
        Me.txbGesueb5.Text = ""
        '
        'txbGesueb2
        '
        Me.txbGesueb2.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb2.Location = New System.Drawing.Point(108, 201)
        Me.txbGesueb2.Name = "txbGesueb2"
        Me.txbGesueb2.ReadOnly = True
        Me.txbGesueb2.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb2.TabIndex = 32
        Me.txbGesueb2.TabStop = False
        Me.txbGesueb2.Text = ""
        '
        'txbGesueb1
        '
        Me.txbGesueb1.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb1.Location = New System.Drawing.Point(108, 176)
        Me.txbGesueb1.Name = "txbGesueb1"
        Me.txbGesueb1.ReadOnly = True
        Me.txbGesueb1.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb1.TabIndex = 31
        Me.txbGesueb1.TabStop = False
        Me.txbGesueb1.Text = ""
        '
        'txbGesueb4
        '
        Me.txbGesueb4.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb4.Location = New System.Drawing.Point(108, 251)
        Me.txbGesueb4.Name = "txbGesueb4"
        Me.txbGesueb4.ReadOnly = True
        Me.txbGesueb4.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb4.TabIndex = 34
        Me.txbGesueb4.TabStop = False
        Me.txbGesueb4.Text = ""
        '
        'txbGesueb3
        '
        Me.txbGesueb3.BackColor = System.Drawing.Color.LightGray
        Me.txbGesueb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGesueb3.Location = New System.Drawing.Point(108, 226)
        Me.txbGesueb3.Name = "txbGesueb3"
        Me.txbGesueb3.ReadOnly = True
        Me.txbGesueb3.Size = New System.Drawing.Size(40, 21)
        Me.txbGesueb3.TabIndex = 33
        Me.txbGesueb3.TabStop = False
        Me.txbGesueb3.Text = ""
        '
        'cboRitzel
        '
        Me.cboRitzel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRitzel.Location = New System.Drawing.Point(112, 84)
        Me.cboRitzel.MaxDropDownItems = 15
        Me.cboRitzel.Name = "cboRitzel"
        Me.cboRitzel.Size = New System.Drawing.Size(56, 23)
        Me.cboRitzel.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(160, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 16)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Vmax"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txbVmax6
        '
        Me.txbVmax6.BackColor = System.Drawing.Color.LightPink
        Me.txbVmax6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax6.Location = New System.Drawing.Point(160, 301)
        Me.txbVmax6.Name = "txbVmax6"
        Me.txbVmax6.ReadOnly = True
        Me.txbVmax6.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax6.TabIndex = 28
        Me.txbVmax6.TabStop = False
        Me.txbVmax6.Text = ""
        '
        'txbVmax5
        '
        Me.txbVmax5.BackColor = System.Drawing.Color.Chocolate
        Me.txbVmax5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax5.Location = New System.Drawing.Point(160, 276)
        Me.txbVmax5.Name = "txbVmax5"
        Me.txbVmax5.ReadOnly = True
        Me.txbVmax5.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax5.TabIndex = 27
        Me.txbVmax5.TabStop = False
        Me.txbVmax5.Text = ""
        '
        'txbVmax2
        '
        Me.txbVmax2.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.txbVmax2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax2.Location = New System.Drawing.Point(160, 201)
        Me.txbVmax2.Name = "txbVmax2"
        Me.txbVmax2.ReadOnly = True
        Me.txbVmax2.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax2.TabIndex = 24
        Me.txbVmax2.TabStop = False
        Me.txbVmax2.Text = ""
        '
        'txbVmax1
        '
        Me.txbVmax1.BackColor = System.Drawing.Color.OrangeRed
        Me.txbVmax1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax1.Location = New System.Drawing.Point(160, 176)
        Me.txbVmax1.Name = "txbVmax1"
        Me.txbVmax1.ReadOnly = True
        Me.txbVmax1.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax1.TabIndex = 23
        Me.txbVmax1.TabStop = False
        Me.txbVmax1.Text = ""
        '
        'txbVmax4
        '
        Me.txbVmax4.BackColor = System.Drawing.Color.Magenta
        Me.txbVmax4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax4.Location = New System.Drawing.Point(160, 251)
        Me.txbVmax4.Name = "txbVmax4"
        Me.txbVmax4.ReadOnly = True
        Me.txbVmax4.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax4.TabIndex = 26
        Me.txbVmax4.TabStop = False
        Me.txbVmax4.Text = ""
        '
        'txbVmax3
        '
        Me.txbVmax3.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.txbVmax3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbVmax3.Location = New System.Drawing.Point(160, 226)
        Me.txbVmax3.Name = "txbVmax3"
        Me.txbVmax3.ReadOnly = True
        Me.txbVmax3.Size = New System.Drawing.Size(40, 21)
        Me.txbVmax3.TabIndex = 25
        Me.txbVmax3.TabStop = False
        Me.txbVmax3.Text = ""
        '
        'cboKettenrad
        '
        Me.cboKettenrad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKettenrad.Location = New System.Drawing.Point(112, 57)
        Me.cboKettenrad.MaxDropDownItems = 15
        Me.cboKettenrad.Name = "cboKettenrad"
        Me.cboKettenrad.Size = New System.Drawing.Size(56, 23)
        Me.cboKettenrad.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(96, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Kettenrad (Zähne)"
        '
        'txbGang6
        '
        Me.txbGang6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang6.Location = New System.Drawing.Point(56, 301)
        Me.txbGang6.Name = "txbGang6"
        Me.txbGang6.Size = New System.Drawing.Size(40, 21)
        Me.txbGang6.TabIndex = 8
        Me.txbGang6.Text = ""
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Ritzel (Zähne)"
        '
        'txbGang5
        '
        Me.txbGang5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang5.Location = New System.Drawing.Point(56, 276)
        Me.txbGang5.Name = "txbGang5"
        Me.txbGang5.Size = New System.Drawing.Size(40, 21)
        Me.txbGang5.TabIndex = 7
        Me.txbGang5.Text = ""
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(8, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Sekundär"
        '
        'txbPrimaer
        '
        Me.txbPrimaer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbPrimaer.Location = New System.Drawing.Point(112, 32)
        Me.txbPrimaer.Name = "txbPrimaer"
        Me.txbPrimaer.Size = New System.Drawing.Size(56, 21)
        Me.txbPrimaer.TabIndex = 0
        Me.txbPrimaer.Text = ""
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Primär"
        '
        'txbGang2
        '
        Me.txbGang2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang2.Location = New System.Drawing.Point(56, 201)
        Me.txbGang2.Name = "txbGang2"
        Me.txbGang2.Size = New System.Drawing.Size(40, 21)
        Me.txbGang2.TabIndex = 4
        Me.txbGang2.Text = ""
        '
        'txbSekundaer
        '
        Me.txbSekundaer.BackColor = System.Drawing.Color.LightGray
        Me.txbSekundaer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbSekundaer.Location = New System.Drawing.Point(112, 111)
        Me.txbSekundaer.Name = "txbSekundaer"
        Me.txbSekundaer.ReadOnly = True
        Me.txbSekundaer.Size = New System.Drawing.Size(56, 21)
        Me.txbSekundaer.TabIndex = 2
        Me.txbSekundaer.TabStop = False
        Me.txbSekundaer.Text = ""
        '
        'txbGang1
        '
        Me.txbGang1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang1.Location = New System.Drawing.Point(56, 176)
        Me.txbGang1.Name = "txbGang1"
        Me.txbGang1.Size = New System.Drawing.Size(40, 21)
        Me.txbGang1.TabIndex = 3
        Me.txbGang1.Text = ""
        '
        'txbGang4
        '
        Me.txbGang4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang4.Location = New System.Drawing.Point(56, 251)
        Me.txbGang4.Name = "txbGang4"
        Me.txbGang4.Size = New System.Drawing.Size(40, 21)
        Me.txbGang4.TabIndex = 6
        Me.txbGang4.Text = ""
        '
        'txbGang3
        '
        Me.txbGang3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGang3.Location = New System.Drawing.Point(56, 226)
        Me.txbGang3.Name = "txbGang3"
        Me.txbGang3.Size = New System.Drawing.Size(40, 21)
        Me.txbGang3.TabIndex = 5
        Me.txbGang3.Text = ""
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 278)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "5. Gang"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 303)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "6. Gang"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 203)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "2. Gang"
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 253)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "4. Gang"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "1. Gang"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "3. Gang"
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(452, 488)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(72, 16)
        Me.Label58.TabIndex = 62
        Me.Label58.Text = "Kommentar :"
        '
        'gplLenkgeometrie
        '
        Me.gplLenkgeometrie.BackColor1 = System.Drawing.Color.Gray
        Me.gplLenkgeometrie.BackColor2 = System.Drawing.Color.Silver
        Me.gplLenkgeometrie.Controls.Add(Me.gbxRahmengeometrie)
        Me.gplLenkgeometrie.Controls.Add(Me.gbxVorderraddimension)
        Me.gplLenkgeometrie.Controls.Add(Me.gbxHinterraddimension)
        Me.gplLenkgeometrie.Controls.Add(Me.pbNachlauf)
        Me.gplLenkgeometrie.Gradient = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.gplLenkgeometrie.Location = New System.Drawing.Point(1, 70)
        Me.gplLenkgeometrie.Name = "gplLenkgeometrie"
        Me.gplLenkgeometrie.Size = New System.Drawing.Size(895, 562)
        Me.gplLenkgeometrie.TabIndex = 3
        Me.gplLenkgeometrie.Visible = False
        '
        'gbxRahmengeometrie
        '
        Me.gbxRahmengeometrie.BackColor = System.Drawing.Color.Transparent
        Me.gbxRahmengeometrie.Controls.Add(Me.Label74)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbSchwingenlaenge)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label73)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbSchwingenlagerhoehe)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbNachlauf)
        Me.gbxRahmengeometrie.Controls.Add(Me.HoverGradientButton4)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label60)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label64)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label63)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label61)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbRadstand)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbGabelueberstand)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbBrueckenversatz)
        Me.gbxRahmengeometrie.Controls.Add(Me.Label62)
        Me.gbxRahmengeometrie.Controls.Add(Me.txbLenkkopfwinkel)
        Me.gbxRahmengeometrie.ForeColor = System.Drawing.Color.White
        Me.gbxRahmengeometrie.Location = New System.Drawing.Point(12, 8)
        Me.gbxRahmengeometrie.Name = "gbxRahmengeometrie"
        Me.gbxRahmengeometrie.Size = New System.Drawing.Size(200, 236)
        Me.gbxRahmengeometrie.TabIndex = 44
        Me.gbxRahmengeometrie.TabStop = False
        Me.gbxRahmengeometrie.Text = "Rahmengeometrie"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(20, 94)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(96, 16)
        Me.Label74.TabIndex = 45
        Me.Label74.Text = "Schwingenlänge :"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txbSchwingenlaenge
        '
        Me.txbSchwingenlaenge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbSchwingenlaenge.Location = New System.Drawing.Point(120, 92)
        Me.txbSchwingenlaenge.Name = "txbSchwingenlaenge"
        Me.txbSchwingenlaenge.Size = New System.Drawing.Size(56, 20)
        Me.txbSchwingenlaenge.TabIndex = 44
        Me.txbSchwingenlaenge.Text = ""
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(0, 120)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(116, 16)
        Me.Label73.TabIndex = 43
        Me.Label73.Text = "Schwingenlagerhöhe :"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txbSchwingenlagerhoehe
        '
        Me.txbSchwingenlagerhoehe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbSchwingenlagerhoehe.Location = New System.Drawing.Point(120, 118)
        Me.txbSchwingenlagerhoehe.Name = "txbSchwingenlagerhoehe"
        Me.txbSchwingenlagerhoehe.Size = New System.Drawing.Size(56, 20)
        Me.txbSchwingenlagerhoehe.TabIndex = 42
        Me.txbSchwingenlagerhoehe.Text = ""
        '
        'txbNachlauf
        '
        Me.txbNachlauf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbNachlauf.Location = New System.Drawing.Point(120, 196)
        Me.txbNachlauf.Name = "txbNachlauf"
        Me.txbNachlauf.Size = New System.Drawing.Size(56, 20)
        Me.txbNachlauf.TabIndex = 38
        Me.txbNachlauf.Text = ""
        '
        'HoverGradientButton4
        '
        Me.HoverGradientButton4.BackColor = System.Drawing.Color.Transparent
        Me.HoverGradientButton4.BackColor1 = System.Drawing.Color.Transparent
        Me.HoverGradientButton4.BackColor2 = System.Drawing.Color.Transparent
        Me.HoverGradientButton4.BorderSelected = False
        Me.HoverGradientButton4.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton4.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton4.ForeColor = System.Drawing.Color.White
        Me.HoverGradientButton4.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton4.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton4.Image = CType(resources.GetObject("HoverGradientButton4.Image"), System.Drawing.Image)
        Me.HoverGradientButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton4.Location = New System.Drawing.Point(180, 216)
        Me.HoverGradientButton4.Name = "HoverGradientButton4"
        Me.HoverGradientButton4.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton4.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton4.Size = New System.Drawing.Size(16, 16)
        Me.HoverGradientButton4.TabIndex = 33
        Me.HoverGradientButton4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(28, 172)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 16)
        Me.Label60.TabIndex = 16
        Me.Label60.Text = "Lenkkopfwinkel :"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Transparent
        Me.Label64.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(24, 68)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(92, 16)
        Me.Label64.TabIndex = 41
        Me.Label64.Text = "Gabelüberstand :"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(56, 198)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(60, 16)
        Me.Label63.TabIndex = 39
        Me.Label63.Text = "Nachlauf :"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(56, 146)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 16)
        Me.Label61.TabIndex = 35
        Me.Label61.Text = "Radstand :"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txbRadstand
        '
        Me.txbRadstand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRadstand.Location = New System.Drawing.Point(120, 144)
        Me.txbRadstand.Name = "txbRadstand"
        Me.txbRadstand.Size = New System.Drawing.Size(56, 20)
        Me.txbRadstand.TabIndex = 34
        Me.txbRadstand.Text = ""
        '
        'txbGabelueberstand
        '
        Me.txbGabelueberstand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbGabelueberstand.Location = New System.Drawing.Point(120, 66)
        Me.txbGabelueberstand.Name = "txbGabelueberstand"
        Me.txbGabelueberstand.Size = New System.Drawing.Size(56, 20)
        Me.txbGabelueberstand.TabIndex = 40
        Me.txbGabelueberstand.Text = ""
        '
        'txbBrueckenversatz
        '
        Me.txbBrueckenversatz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbBrueckenversatz.Location = New System.Drawing.Point(120, 40)
        Me.txbBrueckenversatz.Name = "txbBrueckenversatz"
        Me.txbBrueckenversatz.Size = New System.Drawing.Size(56, 20)
        Me.txbBrueckenversatz.TabIndex = 36
        Me.txbBrueckenversatz.Text = ""
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(-4, 42)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(120, 16)
        Me.Label62.TabIndex = 37
        Me.Label62.Text = "Gabelbrückenversatz :"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txbLenkkopfwinkel
        '
        Me.txbLenkkopfwinkel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbLenkkopfwinkel.Location = New System.Drawing.Point(120, 170)
        Me.txbLenkkopfwinkel.Name = "txbLenkkopfwinkel"
        Me.txbLenkkopfwinkel.Size = New System.Drawing.Size(56, 20)
        Me.txbLenkkopfwinkel.TabIndex = 1
        Me.txbLenkkopfwinkel.Text = ""
        '
        'gbxVorderraddimension
        '
        Me.gbxVorderraddimension.BackColor = System.Drawing.Color.Transparent
        Me.gbxVorderraddimension.Controls.Add(Me.HoverGradientButton7)
        Me.gbxVorderraddimension.Controls.Add(Me.txbQuerschnittV)
        Me.gbxVorderraddimension.Controls.Add(Me.Label67)
        Me.gbxVorderraddimension.Controls.Add(Me.Label70)
        Me.gbxVorderraddimension.Controls.Add(Me.txbReifenbreiteV)
        Me.gbxVorderraddimension.Controls.Add(Me.Label71)
        Me.gbxVorderraddimension.Controls.Add(Me.txbRadumfangV)
        Me.gbxVorderraddimension.Controls.Add(Me.txbRaddurchmV)
        Me.gbxVorderraddimension.Controls.Add(Me.HoverGradientButton8)
        Me.gbxVorderraddimension.Controls.Add(Me.Label72)
        Me.gbxVorderraddimension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxVorderraddimension.ForeColor = System.Drawing.Color.White
        Me.gbxVorderraddimension.Location = New System.Drawing.Point(12, 276)
        Me.gbxVorderraddimension.Name = "gbxVorderraddimension"
        Me.gbxVorderraddimension.Size = New System.Drawing.Size(212, 140)
        Me.gbxVorderraddimension.TabIndex = 43
        Me.gbxVorderraddimension.TabStop = False
        Me.gbxVorderraddimension.Text = "Vorderraddimensionen"
        '
        'HoverGradientButton7
        '
        Me.HoverGradientButton7.BackColor1 = System.Drawing.Color.Transparent
        Me.HoverGradientButton7.BackColor2 = System.Drawing.Color.Transparent
        Me.HoverGradientButton7.BorderSelected = False
        Me.HoverGradientButton7.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton7.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton7.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton7.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton7.Image = CType(resources.GetObject("HoverGradientButton7.Image"), System.Drawing.Image)
        Me.HoverGradientButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton7.Location = New System.Drawing.Point(184, 110)
        Me.HoverGradientButton7.Name = "HoverGradientButton7"
        Me.HoverGradientButton7.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton7.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton7.Size = New System.Drawing.Size(16, 16)
        Me.HoverGradientButton7.TabIndex = 32
        Me.HoverGradientButton7.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txbQuerschnittV
        '
        Me.txbQuerschnittV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbQuerschnittV.Location = New System.Drawing.Point(112, 80)
        Me.txbQuerschnittV.Name = "txbQuerschnittV"
        Me.txbQuerschnittV.Size = New System.Drawing.Size(64, 21)
        Me.txbQuerschnittV.TabIndex = 11
        Me.txbQuerschnittV.Text = ""
        '
        'Label67
        '
        Me.Label67.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(8, 82)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(88, 16)
        Me.Label67.TabIndex = 20
        Me.Label67.Text = "Querschnitt [%]"
        '
        'Label70
        '
        Me.Label70.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(8, 54)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(96, 16)
        Me.Label70.TabIndex = 18
        Me.Label70.Text = "Raddurchm. [Zoll]"
        '
        'txbReifenbreiteV
        '
        Me.txbReifenbreiteV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbReifenbreiteV.Location = New System.Drawing.Point(112, 24)
        Me.txbReifenbreiteV.Name = "txbReifenbreiteV"
        Me.txbReifenbreiteV.Size = New System.Drawing.Size(64, 21)
        Me.txbReifenbreiteV.TabIndex = 9
        Me.txbReifenbreiteV.Text = ""
        '
        'Label71
        '
        Me.Label71.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(8, 26)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(96, 16)
        Me.Label71.TabIndex = 15
        Me.Label71.Text = "Reifenbreite [mm]"
        '
        'txbRadumfangV
        '
        Me.txbRadumfangV.BackColor = System.Drawing.Color.LightGray
        Me.txbRadumfangV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRadumfangV.Location = New System.Drawing.Point(112, 108)
        Me.txbRadumfangV.Name = "txbRadumfangV"
        Me.txbRadumfangV.Size = New System.Drawing.Size(64, 21)
        Me.txbRadumfangV.TabIndex = 12
        Me.txbRadumfangV.Text = ""
        '
        'txbRaddurchmV
        '
        Me.txbRaddurchmV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRaddurchmV.Location = New System.Drawing.Point(112, 52)
        Me.txbRaddurchmV.Name = "txbRaddurchmV"
        Me.txbRaddurchmV.Size = New System.Drawing.Size(64, 21)
        Me.txbRaddurchmV.TabIndex = 10
        Me.txbRaddurchmV.Text = ""
        '
        'HoverGradientButton8
        '
        Me.HoverGradientButton8.BackColor1 = System.Drawing.Color.White
        Me.HoverGradientButton8.BackColor2 = System.Drawing.Color.White
        Me.HoverGradientButton8.BorderSelected = False
        Me.HoverGradientButton8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoverGradientButton8.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Radiobutton
        Me.HoverGradientButton8.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton8.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton8.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HoverGradientButton8.HoverColor2 = System.Drawing.Color.DimGray
        Me.HoverGradientButton8.Image = CType(resources.GetObject("HoverGradientButton8.Image"), System.Drawing.Image)
        Me.HoverGradientButton8.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton8.ImageSelected = CType(resources.GetObject("HoverGradientButton8.ImageSelected"), System.Drawing.Image)
        Me.HoverGradientButton8.Location = New System.Drawing.Point(95, 111)
        Me.HoverGradientButton8.Name = "HoverGradientButton8"
        Me.HoverGradientButton8.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton8.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton8.Size = New System.Drawing.Size(14, 14)
        Me.HoverGradientButton8.TabIndex = 31
        Me.HoverGradientButton8.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label72
        '
        Me.Label72.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(8, 110)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(96, 16)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Radumfang [mm]"
        '
        'gbxHinterraddimension
        '
        Me.gbxHinterraddimension.BackColor = System.Drawing.Color.Transparent
        Me.gbxHinterraddimension.Controls.Add(Me.HoverGradientButton5)
        Me.gbxHinterraddimension.Controls.Add(Me.txbQuerschnittH)
        Me.gbxHinterraddimension.Controls.Add(Me.Label65)
        Me.gbxHinterraddimension.Controls.Add(Me.Label66)
        Me.gbxHinterraddimension.Controls.Add(Me.txbReifenbreiteH)
        Me.gbxHinterraddimension.Controls.Add(Me.Label68)
        Me.gbxHinterraddimension.Controls.Add(Me.txbRadumfangH)
        Me.gbxHinterraddimension.Controls.Add(Me.txbRaddurchmH)
        Me.gbxHinterraddimension.Controls.Add(Me.HoverGradientButton6)
        Me.gbxHinterraddimension.Controls.Add(Me.Label69)
        Me.gbxHinterraddimension.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbxHinterraddimension.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbxHinterraddimension.ForeColor = System.Drawing.Color.White
        Me.gbxHinterraddimension.Location = New System.Drawing.Point(12, 420)
        Me.gbxHinterraddimension.Name = "gbxHinterraddimension"
        Me.gbxHinterraddimension.Size = New System.Drawing.Size(212, 140)
        Me.gbxHinterraddimension.TabIndex = 42
        Me.gbxHinterraddimension.TabStop = False
        Me.gbxHinterraddimension.Text = "Hinterraddimensionen"
        '
        'HoverGradientButton5
        '
        Me.HoverGradientButton5.BackColor1 = System.Drawing.Color.Transparent
        Me.HoverGradientButton5.BackColor2 = System.Drawing.Color.Transparent
        Me.HoverGradientButton5.BorderSelected = False
        Me.HoverGradientButton5.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton5.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton5.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton5.HoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton5.Image = CType(resources.GetObject("HoverGradientButton5.Image"), System.Drawing.Image)
        Me.HoverGradientButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton5.Location = New System.Drawing.Point(184, 110)
        Me.HoverGradientButton5.Name = "HoverGradientButton5"
        Me.HoverGradientButton5.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton5.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton5.Size = New System.Drawing.Size(16, 16)
        Me.HoverGradientButton5.TabIndex = 32
        Me.HoverGradientButton5.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'txbQuerschnittH
        '
        Me.txbQuerschnittH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbQuerschnittH.Location = New System.Drawing.Point(112, 80)
        Me.txbQuerschnittH.Name = "txbQuerschnittH"
        Me.txbQuerschnittH.Size = New System.Drawing.Size(64, 21)
        Me.txbQuerschnittH.TabIndex = 11
        Me.txbQuerschnittH.Text = ""
        '
        'Label65
        '
        Me.Label65.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(8, 82)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(88, 16)
        Me.Label65.TabIndex = 20
        Me.Label65.Text = "Querschnitt [%]"
        '
        'Label66
        '
        Me.Label66.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(8, 54)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(96, 16)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "Raddurchm. [Zoll]"
        '
        'txbReifenbreiteH
        '
        Me.txbReifenbreiteH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbReifenbreiteH.Location = New System.Drawing.Point(112, 24)
        Me.txbReifenbreiteH.Name = "txbReifenbreiteH"
        Me.txbReifenbreiteH.Size = New System.Drawing.Size(64, 21)
        Me.txbReifenbreiteH.TabIndex = 9
        Me.txbReifenbreiteH.Text = ""
        '
        'Label68
        '
        Me.Label68.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(8, 26)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(96, 16)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "Reifenbreite [mm]"
        '
        'txbRadumfangH
        '
        Me.txbRadumfangH.BackColor = System.Drawing.Color.LightGray
        Me.txbRadumfangH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRadumfangH.Location = New System.Drawing.Point(112, 108)
        Me.txbRadumfangH.Name = "txbRadumfangH"
        Me.txbRadumfangH.Size = New System.Drawing.Size(64, 21)
        Me.txbRadumfangH.TabIndex = 12
        Me.txbRadumfangH.Text = ""
        '
        'txbRaddurchmH
        '
        Me.txbRaddurchmH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txbRaddurchmH.Location = New System.Drawing.Point(112, 52)
        Me.txbRaddurchmH.Name = "txbRaddurchmH"
        Me.txbRaddurchmH.Size = New System.Drawing.Size(64, 21)
        Me.txbRaddurchmH.TabIndex = 10
        Me.txbRaddurchmH.Text = ""
        '
        'HoverGradientButton6
        '
        Me.HoverGradientButton6.BackColor1 = System.Drawing.Color.White
        Me.HoverGradientButton6.BackColor2 = System.Drawing.Color.White
        Me.HoverGradientButton6.BorderSelected = False
        Me.HoverGradientButton6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HoverGradientButton6.ButtonType = Lybra.Forms.Controls.HoverGradientButton.HoverButtonType.Radiobutton
        Me.HoverGradientButton6.ClickColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton6.ClickColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton6.HoverColor1 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.HoverGradientButton6.HoverColor2 = System.Drawing.Color.DimGray
        Me.HoverGradientButton6.Image = CType(resources.GetObject("HoverGradientButton6.Image"), System.Drawing.Image)
        Me.HoverGradientButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HoverGradientButton6.ImageSelected = CType(resources.GetObject("HoverGradientButton6.ImageSelected"), System.Drawing.Image)
        Me.HoverGradientButton6.Location = New System.Drawing.Point(95, 111)
        Me.HoverGradientButton6.Name = "HoverGradientButton6"
        Me.HoverGradientButton6.SelectedHoverColor1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.HoverGradientButton6.SelectedHoverColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.HoverGradientButton6.Size = New System.Drawing.Size(14, 14)
        Me.HoverGradientButton6.TabIndex = 31
        Me.HoverGradientButton6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label69
        '
        Me.Label69.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(8, 110)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(96, 16)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "Radumfang [mm]"
        '
        'pbNachlauf
        '
        Me.pbNachlauf.BackColor = System.Drawing.Color.White
        Me.pbNachlauf.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbNachlauf.Image = CType(resources.GetObject("pbNachlauf.Image"), System.Drawing.Image)
        Me.pbNachlauf.Location = New System.Drawing.Point(276, 8)
        Me.pbNachlauf.Name = "pbNachlauf"
        Me.pbNachlauf.Size = New System.Drawing.Size(620, 400)
        Me.pbNachlauf.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbNachlauf.TabIndex = 0
        Me.pbNachlauf.TabStop = False
        '
        'PrintPreviewDialog
        '
        Me.PrintPreviewDialog.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog.Enabled = True
        Me.PrintPreviewDialog.Icon = CType(resources.GetObject("PrintPreviewDialog.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog.Location = New System.Drawing.Point(236, 19)
        Me.PrintPreviewDialog.MinimumSize = New System.Drawing.Size(375, 250)
        Me.PrintPreviewDialog.Name = "PrintPreviewDialog"
        Me.PrintPreviewDialog.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog.Visible = False
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.DefaultExt = "xml"
        Me.SaveFileDialog.Filter = "xml-Dateien|*.xml"
        Me.SaveFileDialog.Title = "Datensatz speichern"
        '
        'HelpProvider
        '
        Me.HelpProvider.HelpNamespace = ""
        '
        'BikeDesigner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(898, 612)
        Me.Controls.Add(Me.gpltransmission)
        Me.Controls.Add(Me.HoverButtonBand1)
        Me.Controls.Add(Me.gplLenkgeometrie)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BikeDesigner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BikeDesigner"
        Me.HoverButtonBand1.ResumeLayout(False)
        Me.gpltransmission.ResumeLayout(False)
        Me.pnlGangdiagramm.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.gbxRad.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gplLenkgeometrie.ResumeLayout(False)
        Me.gbxRahmengeometrie.ResumeLayout(False)
        Me.gbxVorderraddimension.ResumeLayout(False)
        Me.gbxHinterraddimension.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
