Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.lblBrackets = New System.Windows.Forms.Label()
        Me.btnBracketSqOpen = New System.Windows.Forms.Button()
        Me.btnBracketSqClose = New System.Windows.Forms.Button()
        Me.btnBracketSlash = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblShade15 = New System.Windows.Forms.Label()
        Me.lblShade14 = New System.Windows.Forms.Label()
        Me.lblShade13 = New System.Windows.Forms.Label()
        Me.lblShade12 = New System.Windows.Forms.Label()
        Me.lblShade11 = New System.Windows.Forms.Label()
        Me.lblShade10 = New System.Windows.Forms.Label()
        Me.lblShade9 = New System.Windows.Forms.Label()
        Me.lblShade8 = New System.Windows.Forms.Label()
        Me.lblShade7 = New System.Windows.Forms.Label()
        Me.lblShade6 = New System.Windows.Forms.Label()
        Me.lblShade5 = New System.Windows.Forms.Label()
        Me.lblShade3 = New System.Windows.Forms.Label()
        Me.lblNasal = New System.Windows.Forms.Label()
        Me.lblTrill = New System.Windows.Forms.Label()
        Me.lblTapFlap = New System.Windows.Forms.Label()
        Me.lblFricative = New System.Windows.Forms.Label()
        Me.lblLateralFricative = New System.Windows.Forms.Label()
        Me.lblApproximant = New System.Windows.Forms.Label()
        Me.lblLateralApproximant = New System.Windows.Forms.Label()
        Me.lblBilabial = New System.Windows.Forms.Label()
        Me.lblLabiodental = New System.Windows.Forms.Label()
        Me.lblDental = New System.Windows.Forms.Label()
        Me.lblAlveolar = New System.Windows.Forms.Label()
        Me.lblPostalveolar = New System.Windows.Forms.Label()
        Me.lblRetroflex = New System.Windows.Forms.Label()
        Me.lblPalatal = New System.Windows.Forms.Label()
        Me.lblVelar = New System.Windows.Forms.Label()
        Me.lblUvular = New System.Windows.Forms.Label()
        Me.lblPharyngeal = New System.Windows.Forms.Label()
        Me.lblGlottal = New System.Windows.Forms.Label()
        Me.btnUnvoicedBilabialPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedBilabialPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedAlveolarPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedRetroflexPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedPalatalPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedPalatalPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedVelarPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedVelarPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedUvularPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedUvularPlosive = New System.Windows.Forms.Button()
        Me.btnUnvoicedGlottalPlosive = New System.Windows.Forms.Button()
        Me.btnVoicedBilabialNasal = New System.Windows.Forms.Button()
        Me.btnVoicedLabiodentalNasal = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarNasal = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexNasal = New System.Windows.Forms.Button()
        Me.btnVoicedPalatalNasal = New System.Windows.Forms.Button()
        Me.btnVoicedVelarNasal = New System.Windows.Forms.Button()
        Me.btnVoicedUvularNasal = New System.Windows.Forms.Button()
        Me.btnVoicedBilabialTrill = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarTrill = New System.Windows.Forms.Button()
        Me.btnVoicedUvularTrill = New System.Windows.Forms.Button()
        Me.btnVoicedLabiodentalFlap = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarTap = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexFlap = New System.Windows.Forms.Button()
        Me.btnUnvoicedBilabialFricative = New System.Windows.Forms.Button()
        Me.btnVoicedBilabialFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedLabiodentalFricative = New System.Windows.Forms.Button()
        Me.btnVoicedLabiodentalFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedDentalFricative = New System.Windows.Forms.Button()
        Me.btnVoicedDentalFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedAlveolarFricative = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedPostalveolarFricative = New System.Windows.Forms.Button()
        Me.btnVoicedPostalveolarFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedRetroflexFricative = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedPalatalFricative = New System.Windows.Forms.Button()
        Me.btnVoicedPalatalFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedVelarFricative = New System.Windows.Forms.Button()
        Me.btnVoicedVelarFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedUvularFricative = New System.Windows.Forms.Button()
        Me.btnVoicedUvularFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedPharyngealFricative = New System.Windows.Forms.Button()
        Me.btnVoicedPharyngealFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedGlottalFricative = New System.Windows.Forms.Button()
        Me.btnVoicedGlottalFricative = New System.Windows.Forms.Button()
        Me.btnUnvoicedAlveolarLateralFricative = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarLateralFricative = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedLabiodentalApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedAlveolarLateralApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedRetroflexLateralApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedPalatalApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedPalatalLateralApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedVelarApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedVelarLateralApproximant = New System.Windows.Forms.Button()
        Me.lblPlosive = New System.Windows.Forms.Label()
        Me.lblShade1 = New System.Windows.Forms.Label()
        Me.lblShade4 = New System.Windows.Forms.Label()
        Me.lblShade2 = New System.Windows.Forms.Label()
        Me.lblPulmonicConsonants = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblNonPulmonicConsonants = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAlveolarFricativeEjective = New System.Windows.Forms.Button()
        Me.btnVelarEjective = New System.Windows.Forms.Button()
        Me.btnDentalAlveolarEjective = New System.Windows.Forms.Button()
        Me.lblEjectiveExample = New System.Windows.Forms.Label()
        Me.lblBilabialEjective = New System.Windows.Forms.Label()
        Me.lblDentalAlveolarEjective = New System.Windows.Forms.Label()
        Me.lblVelarEjective = New System.Windows.Forms.Label()
        Me.lblAlveolarFricativeEjective = New System.Windows.Forms.Label()
        Me.btnEjective = New System.Windows.Forms.Button()
        Me.btnBilabialEjective = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUvularVoicedImplosive = New System.Windows.Forms.Button()
        Me.btnVelarVoicedImplosive = New System.Windows.Forms.Button()
        Me.btnPalatalVoicedImplosive = New System.Windows.Forms.Button()
        Me.lblBilabialVoicedImplosive = New System.Windows.Forms.Label()
        Me.lblDentalAlveolarVoicedImplosive = New System.Windows.Forms.Label()
        Me.lblPalatalVoicedImplosive = New System.Windows.Forms.Label()
        Me.lblVelarVoicedImplosive = New System.Windows.Forms.Label()
        Me.lblUvularVoicedImplosive = New System.Windows.Forms.Label()
        Me.btnBilabialVoicedImplosive = New System.Windows.Forms.Button()
        Me.btnDentalAlveolarVoicedImplosive = New System.Windows.Forms.Button()
        Me.lblClicks = New System.Windows.Forms.Label()
        Me.lblVoicedImplosives = New System.Windows.Forms.Label()
        Me.lblEjectives = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAlveloarLateralClick = New System.Windows.Forms.Button()
        Me.btnPalatoalveolarClick = New System.Windows.Forms.Button()
        Me.btnPostAlveolarClick = New System.Windows.Forms.Button()
        Me.lblBilabialClick = New System.Windows.Forms.Label()
        Me.lblDentalClick = New System.Windows.Forms.Label()
        Me.lblPostalveolarClick = New System.Windows.Forms.Label()
        Me.lblPalatoalveolarClick = New System.Windows.Forms.Label()
        Me.lblAlveolarLateralClick = New System.Windows.Forms.Label()
        Me.btnBilabialClick = New System.Windows.Forms.Button()
        Me.btnDentalClick = New System.Windows.Forms.Button()
        Me.panVowels = New System.Windows.Forms.Panel()
        Me.btnNearOpenFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnNearCloseNearBackRoundedVowel = New System.Windows.Forms.Button()
        Me.btnNearCloseNearFrontRoundedVowel = New System.Windows.Forms.Button()
        Me.btnNearCloseNearFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnNearOpenCentralVowel = New System.Windows.Forms.Button()
        Me.btnMidCentralVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidCentralRoundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidCentralUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidCentralRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidCentralUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenFrontRoundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidFrontRoundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidFrontRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenBackRoundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenBackUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidBackRoundedVowel = New System.Windows.Forms.Button()
        Me.btnOpenMidBackUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidBackRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseMidBackUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseBackRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseBackUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseCentralRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseCentralUnroundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseFrontRoundedVowel = New System.Windows.Forms.Button()
        Me.btnCloseFrontUnroundedVowel = New System.Windows.Forms.Button()
        Me.lblBackVowels = New System.Windows.Forms.Label()
        Me.lblCentralVowels = New System.Windows.Forms.Label()
        Me.lblFrontVowels = New System.Windows.Forms.Label()
        Me.lblOpenVowels = New System.Windows.Forms.Label()
        Me.lblOpenMidVowels = New System.Windows.Forms.Label()
        Me.lblCloseMidVowels = New System.Windows.Forms.Label()
        Me.lblCloseVowels = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVowels = New System.Windows.Forms.Label()
        Me.lblOtherSymbols = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblEpiglottalPlosive = New System.Windows.Forms.Label()
        Me.lblVoicedEpiglottalFricative = New System.Windows.Forms.Label()
        Me.lblVoicelessEpiglottalFricative = New System.Windows.Forms.Label()
        Me.lblVoicedLabialPalatalApproximant = New System.Windows.Forms.Label()
        Me.lblVoicedLabialVelarApproximant = New System.Windows.Forms.Label()
        Me.lblVoicelessLabialVelarFricative = New System.Windows.Forms.Label()
        Me.btnVoicelessLabialVelarFricative = New System.Windows.Forms.Button()
        Me.btnVoicedLabialVelarApproximant = New System.Windows.Forms.Button()
        Me.btnVoicedLabialPalatalApproximant = New System.Windows.Forms.Button()
        Me.btnVoicelessEpiglottalFricative = New System.Windows.Forms.Button()
        Me.btnVoicedEpiglottalFricative = New System.Windows.Forms.Button()
        Me.btnEpiglottalPlosive = New System.Windows.Forms.Button()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnVoicedAlveolarLateralFlap = New System.Windows.Forms.Button()
        Me.btnVoicedAlveoloPalatalFricative = New System.Windows.Forms.Button()
        Me.lblVoicelessPalatalVelarFricative = New System.Windows.Forms.Label()
        Me.lblVoicedAlveolarLateralFlap = New System.Windows.Forms.Label()
        Me.lblAlveoloPalatalFricatives = New System.Windows.Forms.Label()
        Me.btnVoicelessAlveoloPalatalFricative = New System.Windows.Forms.Button()
        Me.btnVoicelessPalatalVelarFricative = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnTieBarBottom = New System.Windows.Forms.Button()
        Me.btnTopTieBar = New System.Windows.Forms.Button()
        Me.btnVoicelessAlveolarAffricate = New System.Windows.Forms.Button()
        Me.btnVoicelessLabialVelarPlosive = New System.Windows.Forms.Button()
        Me.lblAffricates = New System.Windows.Forms.Label()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblLinking = New System.Windows.Forms.Label()
        Me.lblSyllableBreak = New System.Windows.Forms.Label()
        Me.lblMajorGroup = New System.Windows.Forms.Label()
        Me.btnLinking = New System.Windows.Forms.Button()
        Me.btnSyllableBreak = New System.Windows.Forms.Button()
        Me.btnMajorGroup = New System.Windows.Forms.Button()
        Me.lblMinorGroup = New System.Windows.Forms.Label()
        Me.lblExtraShort = New System.Windows.Forms.Label()
        Me.lblHalfLong = New System.Windows.Forms.Label()
        Me.lblLong = New System.Windows.Forms.Label()
        Me.lblSecondaryStress = New System.Windows.Forms.Label()
        Me.lblPrimaryStress = New System.Windows.Forms.Label()
        Me.btnPrimaryStress = New System.Windows.Forms.Button()
        Me.btnSecondaryStress = New System.Windows.Forms.Button()
        Me.btnLong = New System.Windows.Forms.Button()
        Me.btnHalfLong = New System.Windows.Forms.Button()
        Me.btnExtraShort = New System.Windows.Forms.Button()
        Me.btnMinorGroup = New System.Windows.Forms.Button()
        Me.lblSuprasegmentals = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtTextBuffer = New System.Windows.Forms.RichTextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.btnGlobalFallSymbol = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.btnGlobalRiseSymbol = New System.Windows.Forms.Button()
        Me.btnRisingFallingDiacritic = New System.Windows.Forms.Button()
        Me.BtnLowRisingDiacritic = New System.Windows.Forms.Button()
        Me.btnHighRisingDiacritic = New System.Windows.Forms.Button()
        Me.btnFallingDiacritic = New System.Windows.Forms.Button()
        Me.btnRisingDiacritic = New System.Windows.Forms.Button()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.btnExtraLowSymbol = New System.Windows.Forms.Button()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.btnLowSymbol = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.btnMidSymbol = New System.Windows.Forms.Button()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.btnHighSymbol = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.btnExtraHighSymbol = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.btnUpstepSymbol = New System.Windows.Forms.Button()
        Me.btnDownstepSymbol = New System.Windows.Forms.Button()
        Me.btnExtraLowDiacritic = New System.Windows.Forms.Button()
        Me.btnLowDiacritic = New System.Windows.Forms.Button()
        Me.btnMidDiacritic = New System.Windows.Forms.Button()
        Me.btnHighDiacritic = New System.Windows.Forms.Button()
        Me.btnExtraHighDiacritic = New System.Windows.Forms.Button()
        Me.btnRisingSymbol = New System.Windows.Forms.Button()
        Me.btnFallingSymbol = New System.Windows.Forms.Button()
        Me.btnHighRisingSymbol = New System.Windows.Forms.Button()
        Me.btnLowRisingSymbol = New System.Windows.Forms.Button()
        Me.btnRisingFallingSymbol = New System.Windows.Forms.Button()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.btnRhoticityDiacritic = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.btnNonSyllabicDiacritic = New System.Windows.Forms.Button()
        Me.btnCreakyVoicedDiacritic = New System.Windows.Forms.Button()
        Me.btnBreathyVoicedDiacritic = New System.Windows.Forms.Button()
        Me.btnSyllabicDiacritic = New System.Windows.Forms.Button()
        Me.btnMidCentralizedDiacritic = New System.Windows.Forms.Button()
        Me.btnCentralizedDiacritic = New System.Windows.Forms.Button()
        Me.btnRetractedDiacritic = New System.Windows.Forms.Button()
        Me.btnAdvancedDiacritic = New System.Windows.Forms.Button()
        Me.btnLessRoundedDiacritic = New System.Windows.Forms.Button()
        Me.btnMoreRoundedDiacritic = New System.Windows.Forms.Button()
        Me.btnAspiratedDiacritic = New System.Windows.Forms.Button()
        Me.btnVoicedDiacritic = New System.Windows.Forms.Button()
        Me.btnVoicelessDiacritic = New System.Windows.Forms.Button()
        Me.btnLinguolabialDiacritic = New System.Windows.Forms.Button()
        Me.btnLabalizedDiacritic = New System.Windows.Forms.Button()
        Me.btnPalatizedDiacritic = New System.Windows.Forms.Button()
        Me.btnVelarizedDiacritic = New System.Windows.Forms.Button()
        Me.btnPharyngealizedDiacritic = New System.Windows.Forms.Button()
        Me.btnVelarizedPharyngealizedDiacritic = New System.Windows.Forms.Button()
        Me.btnRaisedDiacritic = New System.Windows.Forms.Button()
        Me.btnLoweredDiacritic = New System.Windows.Forms.Button()
        Me.btnDentalDiacritic = New System.Windows.Forms.Button()
        Me.btnApicalDiacritic = New System.Windows.Forms.Button()
        Me.btnLaminalDiacritic = New System.Windows.Forms.Button()
        Me.btnNasalizedDiacritic = New System.Windows.Forms.Button()
        Me.btnNasalReleaseDiacritic = New System.Windows.Forms.Button()
        Me.btnLateralReleaseDiacritic = New System.Windows.Forms.Button()
        Me.btnNoAudibleReleaseDiacritic = New System.Windows.Forms.Button()
        Me.btnAdvancedTongueRootDiacritic = New System.Windows.Forms.Button()
        Me.btnRetractedTongueRootDiacritic = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.panVowels.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.btnClear.Location = New System.Drawing.Point(374, 16)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 32)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 714)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(702, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnCopy
        '
        Me.btnCopy.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.btnCopy.Location = New System.Drawing.Point(455, 16)
        Me.btnCopy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 32)
        Me.btnCopy.TabIndex = 3
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'lblBrackets
        '
        Me.lblBrackets.AutoSize = True
        Me.lblBrackets.Font = New System.Drawing.Font("Charis SIL", 8.25!)
        Me.lblBrackets.Location = New System.Drawing.Point(536, 25)
        Me.lblBrackets.Name = "lblBrackets"
        Me.lblBrackets.Size = New System.Drawing.Size(65, 18)
        Me.lblBrackets.TabIndex = 4
        Me.lblBrackets.Text = "BRACKETS:"
        '
        'btnBracketSqOpen
        '
        Me.btnBracketSqOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBracketSqOpen.FlatAppearance.BorderSize = 0
        Me.btnBracketSqOpen.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqOpen.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqOpen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqOpen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBracketSqOpen.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBracketSqOpen.Location = New System.Drawing.Point(1, 1)
        Me.btnBracketSqOpen.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBracketSqOpen.Name = "btnBracketSqOpen"
        Me.btnBracketSqOpen.Size = New System.Drawing.Size(23, 38)
        Me.btnBracketSqOpen.TabIndex = 5
        Me.btnBracketSqOpen.Text = "["
        Me.btnBracketSqOpen.UseVisualStyleBackColor = True
        '
        'btnBracketSqClose
        '
        Me.btnBracketSqClose.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBracketSqClose.FlatAppearance.BorderSize = 0
        Me.btnBracketSqClose.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqClose.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqClose.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSqClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBracketSqClose.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBracketSqClose.Location = New System.Drawing.Point(25, 1)
        Me.btnBracketSqClose.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBracketSqClose.Name = "btnBracketSqClose"
        Me.btnBracketSqClose.Size = New System.Drawing.Size(23, 38)
        Me.btnBracketSqClose.TabIndex = 6
        Me.btnBracketSqClose.Text = "]"
        Me.btnBracketSqClose.UseVisualStyleBackColor = True
        '
        'btnBracketSlash
        '
        Me.btnBracketSlash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBracketSlash.FlatAppearance.BorderSize = 0
        Me.btnBracketSlash.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSlash.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSlash.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBracketSlash.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBracketSlash.Font = New System.Drawing.Font("Charis SIL", 11.0!)
        Me.btnBracketSlash.Location = New System.Drawing.Point(49, 1)
        Me.btnBracketSlash.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBracketSlash.Name = "btnBracketSlash"
        Me.btnBracketSlash.Size = New System.Drawing.Size(23, 38)
        Me.btnBracketSlash.TabIndex = 7
        Me.btnBracketSlash.Text = "/"
        Me.btnBracketSlash.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 23
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade15, 19, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade14, 19, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade13, 21, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade12, 21, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade11, 21, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade10, 21, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade9, 21, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade8, 21, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade7, 19, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade6, 22, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade5, 20, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade3, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNasal, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTrill, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTapFlap, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFricative, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLateralFricative, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblApproximant, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLateralApproximant, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBilabial, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblLabiodental, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDental, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAlveolar, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPostalveolar, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRetroflex, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPalatal, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVelar, 15, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUvular, 17, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPharyngeal, 19, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGlottal, 21, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedBilabialPlosive, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedBilabialPlosive, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedAlveolarPlosive, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarPlosive, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedRetroflexPlosive, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexPlosive, 12, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedPalatalPlosive, 13, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPalatalPlosive, 14, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedVelarPlosive, 15, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedVelarPlosive, 16, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedUvularPlosive, 17, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedUvularPlosive, 18, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedGlottalPlosive, 21, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedBilabialNasal, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedLabiodentalNasal, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarNasal, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexNasal, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPalatalNasal, 14, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedVelarNasal, 16, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedUvularNasal, 18, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedBilabialTrill, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarTrill, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedUvularTrill, 18, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedLabiodentalFlap, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarTap, 8, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexFlap, 12, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedBilabialFricative, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedBilabialFricative, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedLabiodentalFricative, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedLabiodentalFricative, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedDentalFricative, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedDentalFricative, 6, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedAlveolarFricative, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarFricative, 8, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedPostalveolarFricative, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPostalveolarFricative, 10, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedRetroflexFricative, 11, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexFricative, 12, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedPalatalFricative, 13, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPalatalFricative, 14, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedVelarFricative, 15, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedVelarFricative, 16, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedUvularFricative, 17, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedUvularFricative, 18, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedPharyngealFricative, 19, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPharyngealFricative, 20, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedGlottalFricative, 21, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedGlottalFricative, 22, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnUnvoicedAlveolarLateralFricative, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarLateralFricative, 8, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarApproximant, 8, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedLabiodentalApproximant, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedAlveolarLateralApproximant, 8, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexApproximant, 12, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedRetroflexLateralApproximant, 12, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPalatalApproximant, 14, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedPalatalLateralApproximant, 14, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedVelarApproximant, 16, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVoicedVelarLateralApproximant, 16, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlosive, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade1, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade4, 15, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblShade2, 15, 3)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 25)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(666, 298)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'lblShade15
        '
        Me.lblShade15.AutoSize = True
        Me.lblShade15.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade15, 2)
        Me.lblShade15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade15.Location = New System.Drawing.Point(552, 265)
        Me.lblShade15.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade15.Name = "lblShade15"
        Me.lblShade15.Size = New System.Drawing.Size(62, 32)
        Me.lblShade15.TabIndex = 79
        Me.lblShade15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade14
        '
        Me.lblShade14.AutoSize = True
        Me.lblShade14.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade14, 2)
        Me.lblShade14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade14.Location = New System.Drawing.Point(552, 199)
        Me.lblShade14.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade14.Name = "lblShade14"
        Me.lblShade14.Size = New System.Drawing.Size(62, 32)
        Me.lblShade14.TabIndex = 79
        Me.lblShade14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade13
        '
        Me.lblShade13.AutoSize = True
        Me.lblShade13.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade13, 2)
        Me.lblShade13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade13.Location = New System.Drawing.Point(615, 265)
        Me.lblShade13.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade13.Name = "lblShade13"
        Me.lblShade13.Size = New System.Drawing.Size(50, 32)
        Me.lblShade13.TabIndex = 79
        Me.lblShade13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade12
        '
        Me.lblShade12.AutoSize = True
        Me.lblShade12.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade12, 2)
        Me.lblShade12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade12.Location = New System.Drawing.Point(615, 232)
        Me.lblShade12.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade12.Name = "lblShade12"
        Me.lblShade12.Size = New System.Drawing.Size(50, 32)
        Me.lblShade12.TabIndex = 79
        Me.lblShade12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade11
        '
        Me.lblShade11.AutoSize = True
        Me.lblShade11.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade11, 2)
        Me.lblShade11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade11.Location = New System.Drawing.Point(615, 199)
        Me.lblShade11.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade11.Name = "lblShade11"
        Me.lblShade11.Size = New System.Drawing.Size(50, 32)
        Me.lblShade11.TabIndex = 79
        Me.lblShade11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade10
        '
        Me.lblShade10.AutoSize = True
        Me.lblShade10.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade10, 2)
        Me.lblShade10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade10.Location = New System.Drawing.Point(615, 133)
        Me.lblShade10.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade10.Name = "lblShade10"
        Me.lblShade10.Size = New System.Drawing.Size(50, 32)
        Me.lblShade10.TabIndex = 79
        Me.lblShade10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade9
        '
        Me.lblShade9.AutoSize = True
        Me.lblShade9.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade9, 2)
        Me.lblShade9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade9.Location = New System.Drawing.Point(615, 100)
        Me.lblShade9.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade9.Name = "lblShade9"
        Me.lblShade9.Size = New System.Drawing.Size(50, 32)
        Me.lblShade9.TabIndex = 79
        Me.lblShade9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade8
        '
        Me.lblShade8.AutoSize = True
        Me.lblShade8.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade8, 2)
        Me.lblShade8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade8.Location = New System.Drawing.Point(615, 67)
        Me.lblShade8.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade8.Name = "lblShade8"
        Me.lblShade8.Size = New System.Drawing.Size(50, 32)
        Me.lblShade8.TabIndex = 79
        Me.lblShade8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade7
        '
        Me.lblShade7.AutoSize = True
        Me.lblShade7.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade7, 2)
        Me.lblShade7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade7.Location = New System.Drawing.Point(552, 67)
        Me.lblShade7.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade7.Name = "lblShade7"
        Me.lblShade7.Size = New System.Drawing.Size(62, 32)
        Me.lblShade7.TabIndex = 79
        Me.lblShade7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade6
        '
        Me.lblShade6.AutoSize = True
        Me.lblShade6.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblShade6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade6.Location = New System.Drawing.Point(639, 34)
        Me.lblShade6.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade6.Name = "lblShade6"
        Me.lblShade6.Size = New System.Drawing.Size(26, 32)
        Me.lblShade6.TabIndex = 79
        Me.lblShade6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade5
        '
        Me.lblShade5.AutoSize = True
        Me.lblShade5.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblShade5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade5.Location = New System.Drawing.Point(576, 34)
        Me.lblShade5.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade5.Name = "lblShade5"
        Me.lblShade5.Size = New System.Drawing.Size(38, 32)
        Me.lblShade5.TabIndex = 79
        Me.lblShade5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShade3
        '
        Me.lblShade3.AutoSize = True
        Me.lblShade3.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblShade3, 2)
        Me.lblShade3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblShade3.Location = New System.Drawing.Point(84, 265)
        Me.lblShade3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShade3.Name = "lblShade3"
        Me.lblShade3.Size = New System.Drawing.Size(47, 32)
        Me.lblShade3.TabIndex = 79
        Me.lblShade3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNasal
        '
        Me.lblNasal.AutoSize = True
        Me.lblNasal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNasal.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblNasal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblNasal.Location = New System.Drawing.Point(1, 67)
        Me.lblNasal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblNasal.Name = "lblNasal"
        Me.lblNasal.Size = New System.Drawing.Size(82, 32)
        Me.lblNasal.TabIndex = 1
        Me.lblNasal.Text = "Nasal"
        Me.lblNasal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTrill
        '
        Me.lblTrill.AutoSize = True
        Me.lblTrill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTrill.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblTrill.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblTrill.Location = New System.Drawing.Point(1, 100)
        Me.lblTrill.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTrill.Name = "lblTrill"
        Me.lblTrill.Size = New System.Drawing.Size(82, 32)
        Me.lblTrill.TabIndex = 2
        Me.lblTrill.Text = "Trill"
        Me.lblTrill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTapFlap
        '
        Me.lblTapFlap.AutoSize = True
        Me.lblTapFlap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTapFlap.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblTapFlap.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblTapFlap.Location = New System.Drawing.Point(1, 133)
        Me.lblTapFlap.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTapFlap.Name = "lblTapFlap"
        Me.lblTapFlap.Size = New System.Drawing.Size(82, 32)
        Me.lblTapFlap.TabIndex = 3
        Me.lblTapFlap.Text = "Tap or Flap"
        Me.lblTapFlap.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFricative
        '
        Me.lblFricative.AutoSize = True
        Me.lblFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFricative.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblFricative.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblFricative.Location = New System.Drawing.Point(1, 166)
        Me.lblFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFricative.Name = "lblFricative"
        Me.lblFricative.Size = New System.Drawing.Size(82, 32)
        Me.lblFricative.TabIndex = 4
        Me.lblFricative.Text = "Fricative"
        Me.lblFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLateralFricative
        '
        Me.lblLateralFricative.AutoSize = True
        Me.lblLateralFricative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLateralFricative.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblLateralFricative.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblLateralFricative.Location = New System.Drawing.Point(1, 199)
        Me.lblLateralFricative.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLateralFricative.Name = "lblLateralFricative"
        Me.lblLateralFricative.Size = New System.Drawing.Size(82, 32)
        Me.lblLateralFricative.TabIndex = 5
        Me.lblLateralFricative.Text = "Lateral fricative"
        Me.lblLateralFricative.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblApproximant
        '
        Me.lblApproximant.AutoSize = True
        Me.lblApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApproximant.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblApproximant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblApproximant.Location = New System.Drawing.Point(1, 232)
        Me.lblApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.lblApproximant.Name = "lblApproximant"
        Me.lblApproximant.Size = New System.Drawing.Size(82, 32)
        Me.lblApproximant.TabIndex = 6
        Me.lblApproximant.Text = "Approximant"
        Me.lblApproximant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLateralApproximant
        '
        Me.lblLateralApproximant.AutoSize = True
        Me.lblLateralApproximant.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLateralApproximant.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblLateralApproximant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblLateralApproximant.Location = New System.Drawing.Point(1, 265)
        Me.lblLateralApproximant.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLateralApproximant.Name = "lblLateralApproximant"
        Me.lblLateralApproximant.Size = New System.Drawing.Size(82, 32)
        Me.lblLateralApproximant.TabIndex = 7
        Me.lblLateralApproximant.Text = "Lateral approx."
        Me.lblLateralApproximant.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBilabial
        '
        Me.lblBilabial.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblBilabial, 2)
        Me.lblBilabial.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBilabial.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblBilabial.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblBilabial.Location = New System.Drawing.Point(84, 1)
        Me.lblBilabial.Margin = New System.Windows.Forms.Padding(0)
        Me.lblBilabial.Name = "lblBilabial"
        Me.lblBilabial.Size = New System.Drawing.Size(47, 32)
        Me.lblBilabial.TabIndex = 8
        Me.lblBilabial.Text = "Bilabial"
        Me.lblBilabial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLabiodental
        '
        Me.lblLabiodental.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblLabiodental, 2)
        Me.lblLabiodental.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblLabiodental.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.lblLabiodental.ForeColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.lblLabiodental.Location = New System.Drawing.Point(132, 1)
        Me.lblLabiodental.Margin = New System.Windows.Forms.Padding(0)
        Me.lblLabiodental.Name = "lblLabiodental"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()

    End Sub

End Class
