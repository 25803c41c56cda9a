Partial Class reglages
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(reglages))
        Me.ComboBanque = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SommeLet1Longueur = New System.Windows.Forms.NumericUpDown()
        Me.SommeLet1Haut = New System.Windows.Forms.NumericUpDown()
        Me.SommeLet1Gauche = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SommeLet2Haut = New System.Windows.Forms.NumericUpDown()
        Me.SommeLet2Gauche = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SommeChiffresHaut = New System.Windows.Forms.NumericUpDown()
        Me.SommeChiffresGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DestinataireHaut = New System.Windows.Forms.NumericUpDown()
        Me.DestinataireGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LieuHaut = New System.Windows.Forms.NumericUpDown()
        Me.LieuGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.DateHaut = New System.Windows.Forms.NumericUpDown()
        Me.DateGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.SignatureEch = New System.Windows.Forms.NumericUpDown()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.SignatureHaut = New System.Windows.Forms.NumericUpDown()
        Me.SignatureGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.CheckBoxImpressionLettreCheque = New System.Windows.Forms.CheckBox()
        Me.NumericUpDecalH = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDecalV = New System.Windows.Forms.NumericUpDown()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.NumeroCompteGauche = New System.Windows.Forms.NumericUpDown()
        Me.NumeroCompteHaut = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TitulaireHaut = New System.Windows.Forms.NumericUpDown()
        Me.TitulaireGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.SignatureDosHaut = New System.Windows.Forms.NumericUpDown()
        Me.SignatureDosGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Comment1Haut = New System.Windows.Forms.NumericUpDown()
        Me.Comment1Gauche = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.DateDosHaut = New System.Windows.Forms.NumericUpDown()
        Me.DateDosGauche = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Comment2Haut = New System.Windows.Forms.NumericUpDown()
        Me.Comment2Gauche = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckLaserEnveloppes = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.EnvVert = New System.Windows.Forms.RadioButton()
        Me.EnvHoriz = New System.Windows.Forms.RadioButton()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.logoEch = New System.Windows.Forms.NumericUpDown()
        Me.LogoHeight = New System.Windows.Forms.NumericUpDown()
        Me.Logog = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.ExpEsp = New System.Windows.Forms.NumericUpDown()
        Me.Exp1g = New System.Windows.Forms.NumericUpDown()
        Me.Exp1h = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.DestEsp = New System.Windows.Forms.NumericUpDown()
        Me.Dest1h = New System.Windows.Forms.NumericUpDown()
        Me.Dest1g = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.CheckLaserImprPersos = New System.Windows.Forms.CheckBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown25 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown26 = New System.Windows.Forms.NumericUpDown()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown20 = New System.Windows.Forms.NumericUpDown()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown28 = New System.Windows.Forms.NumericUpDown()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.NumericUpDown27 = New System.Windows.Forms.NumericUpDown()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextcarLim = New System.Windows.Forms.TextBox()
        Me.TextSymboleMonaie = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.CheckLaser = New System.Windows.Forms.CheckBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.cboPrinter = New System.Windows.Forms.ComboBox()
        Me.ComboPrintResolution = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextCentimePluriel = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextMonnaiePluriel = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextCentimeSing = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextMonnaieSing = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SommeLet1Longueur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SommeLet1Haut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SommeLet1Gauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.SommeLet2Haut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SommeLet2Gauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.SommeChiffresHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SommeChiffresGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DestinataireHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DestinataireGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.LieuHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LieuGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.DateHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.SignatureEch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.NumericUpDecalH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDecalV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.NumeroCompteGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumeroCompteHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.TitulaireHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TitulaireGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.SignatureDosHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SignatureDosGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.Comment1Haut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment1Gauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.DateDosHaut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateDosGauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.Comment2Haut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Comment2Gauche, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        CType(Me.logoEch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.ExpEsp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Exp1g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Exp1h, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.DestEsp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dest1h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dest1g, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'ComboBanque
        '
        Me.ComboBanque.AccessibleName = "Banque"
        Me.ComboBanque.BackColor = System.Drawing.Color.White
        Me.ComboBanque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBanque.FormattingEnabled = True
        Me.ComboBanque.Items.AddRange(New Object() {"Caisse d'épargne", "La Banque Postale", "Crédit Agricole", "LCL", "BNP PARIBAS", "Socièté Générale", "Crédit Mutuel", "CIC", "Banque Populaire", "Banque Courtois", "CESU (emp. service)", "Format adaptable 1", "Format adaptable 2"})
        Me.ComboBanque.Location = New System.Drawing.Point(238, 25)
        Me.ComboBanque.Name = "ComboBanque"
        Me.ComboBanque.Size = New System.Drawing.Size(221, 24)
        Me.ComboBanque.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox1.Controls.Add(Me.SommeLet1Longueur)
        Me.GroupBox1.Controls.Add(Me.SommeLet1Haut)
        Me.GroupBox1.Controls.Add(Me.SommeLet1Gauche)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(11, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(221, 197)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Somme en Lettres (Ligne 1)"
        '
        'SommeLet1Longueur
        '
        Me.SommeLet1Longueur.AccessibleName = "Longueur du champ ""Somme en lettres ( ligne 1)"""
        Me.SommeLet1Longueur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SommeLet1Longueur.Location = New System.Drawing.Point(19, 157)
        Me.SommeLet1Longueur.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.SommeLet1Longueur.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.SommeLet1Longueur.Name = "SommeLet1Longueur"
        Me.SommeLet1Longueur.Size = New System.Drawing.Size(63, 21)
        Me.SommeLet1Longueur.TabIndex = 6
        Me.SommeLet1Longueur.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'SommeLet1Haut
        '
        Me.SommeLet1Haut.AccessibleName = "Distance entre le bord haut et le champ  ""Somme en lettres (ligne 1)"""
        Me.SommeLet1Haut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SommeLet1Haut.Location = New System.Drawing.Point(19, 99)
        Me.SommeLet1Haut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SommeLet1Haut.Name = "SommeLet1Haut"
        Me.SommeLet1Haut.Size = New System.Drawing.Size(63, 21)
        Me.SommeLet1Haut.TabIndex = 2
        Me.SommeLet1Haut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SommeLet1Gauche
        '
        Me.SommeLet1Gauche.AccessibleName = "Distance entre le bord gauche et le champ "" Somme en lettres (ligne 1)"" en mill" & _
    "imètres"
        Me.SommeLet1Gauche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SommeLet1Gauche.Location = New System.Drawing.Point(19, 44)
        Me.SommeLet1Gauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.SommeLet1Gauche.Name = "SommeLet1Gauche"
        Me.SommeLet1Gauche.Size = New System.Drawing.Size(63, 21)
        Me.SommeLet1Gauche.TabIndex = 0
        Me.SommeLet1Gauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(100, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "mm"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Longueur"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(100, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(100, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "mm"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Distance du bord haut"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Distance du bord gauche"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SommeLet2Haut)
        Me.GroupBox2.Controls.Add(Me.SommeLet2Gauche)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(238, 83)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(221, 141)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Somme en Lettres (Ligne 2)"
        '
        'SommeLet2Haut
        '
        Me.SommeLet2Haut.AccessibleName = "Distance bord haut Somme en lettres (ligne 2)"
        Me.SommeLet2Haut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SommeLet2Haut.Location = New System.Drawing.Point(23, 99)
        Me.SommeLet2Haut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SommeLet2Haut.Name = "SommeLet2Haut"
        Me.SommeLet2Haut.Size = New System.Drawing.Size(63, 21)
        Me.SommeLet2Haut.TabIndex = 2
        Me.SommeLet2Haut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SommeLet2Gauche
        '
        Me.SommeLet2Gauche.AccessibleName = "Distance bord gauche Somme en lettres (ligne 2)"
        Me.SommeLet2Gauche.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SommeLet2Gauche.Location = New System.Drawing.Point(23, 45)
        Me.SommeLet2Gauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.SommeLet2Gauche.Name = "SommeLet2Gauche"
        Me.SommeLet2Gauche.Size = New System.Drawing.Size(63, 21)
        Me.SommeLet2Gauche.TabIndex = 0
        Me.SommeLet2Gauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(105, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(105, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 15)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "mm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 15)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Distance du bord haut"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Distance du bord gauche"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.SommeChiffresHaut)
        Me.GroupBox3.Controls.Add(Me.SommeChiffresGauche)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(465, 83)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(193, 141)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Somme en chiffres"
        '
        'SommeChiffresHaut
        '
        Me.SommeChiffresHaut.AccessibleName = "Distance bord haut somme en chiffre"
        Me.SommeChiffresHaut.Location = New System.Drawing.Point(19, 99)
        Me.SommeChiffresHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SommeChiffresHaut.Name = "SommeChiffresHaut"
        Me.SommeChiffresHaut.Size = New System.Drawing.Size(63, 21)
        Me.SommeChiffresHaut.TabIndex = 2
        Me.SommeChiffresHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SommeChiffresGauche
        '
        Me.SommeChiffresGauche.AccessibleName = "Distance bord gauche somme en chiffre"
        Me.SommeChiffresGauche.Location = New System.Drawing.Point(19, 44)
        Me.SommeChiffresGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.SommeChiffresGauche.Name = "SommeChiffresGauche"
        Me.SommeChiffresGauche.Size = New System.Drawing.Size(63, 21)
        Me.SommeChiffresGauche.TabIndex = 0
        Me.SommeChiffresGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(100, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 15)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "mm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(100, 102)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 15)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(127, 15)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Distance du bord haut"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(9, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 15)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Distance du bord gauche"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DestinataireHaut)
        Me.GroupBox4.Controls.Add(Me.DestinataireGauche)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(11, 234)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(221, 141)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Destinataire"
        '
        'DestinataireHaut
        '
        Me.DestinataireHaut.AccessibleName = "Distance bord haut destinataire"
        Me.DestinataireHaut.Location = New System.Drawing.Point(17, 99)
        Me.DestinataireHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DestinataireHaut.Name = "DestinataireHaut"
        Me.DestinataireHaut.Size = New System.Drawing.Size(63, 21)
        Me.DestinataireHaut.TabIndex = 2
        Me.DestinataireHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DestinataireGauche
        '
        Me.DestinataireGauche.AccessibleName = "Distance bord gauche destinataire"
        Me.DestinataireGauche.Location = New System.Drawing.Point(17, 44)
        Me.DestinataireGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.DestinataireGauche.Name = "DestinataireGauche"
        Me.DestinataireGauche.Size = New System.Drawing.Size(63, 21)
        Me.DestinataireGauche.TabIndex = 0
        Me.DestinataireGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(99, 46)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 15)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "mm"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(99, 102)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 15)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 15)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Distance du bord haut"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 23)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 15)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Distance du bord gauche"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LieuHaut)
        Me.GroupBox5.Controls.Add(Me.LieuGauche)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(238, 234)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(221, 141)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Lieu"
        '
        'LieuHaut
        '
        Me.LieuHaut.AccessibleName = "Distance bord haut lieu"
        Me.LieuHaut.Location = New System.Drawing.Point(24, 99)
        Me.LieuHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.LieuHaut.Name = "LieuHaut"
        Me.LieuHaut.Size = New System.Drawing.Size(63, 21)
        Me.LieuHaut.TabIndex = 2
        Me.LieuHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LieuGauche
        '
        Me.LieuGauche.AccessibleName = "Distance bord gauche lieu"
        Me.LieuGauche.Location = New System.Drawing.Point(24, 45)
        Me.LieuGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.LieuGauche.Name = "LieuGauche"
        Me.LieuGauche.Size = New System.Drawing.Size(63, 21)
        Me.LieuGauche.TabIndex = 0
        Me.LieuGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(106, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 15)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "mm"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(106, 102)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 15)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "mm"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(127, 15)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "Distance du bord haut"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(9, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(144, 15)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Distance du bord gauche"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DateHaut)
        Me.GroupBox6.Controls.Add(Me.DateGauche)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(465, 234)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(193, 141)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Date"
        '
        'DateHaut
        '
        Me.DateHaut.AccessibleName = "Distance bord haut date"
        Me.DateHaut.Location = New System.Drawing.Point(21, 99)
        Me.DateHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DateHaut.Name = "DateHaut"
        Me.DateHaut.Size = New System.Drawing.Size(63, 21)
        Me.DateHaut.TabIndex = 2
        Me.DateHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateGauche
        '
        Me.DateGauche.AccessibleName = "Distance bord gauche date"
        Me.DateGauche.Location = New System.Drawing.Point(21, 44)
        Me.DateGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.DateGauche.Name = "DateGauche"
        Me.DateGauche.Size = New System.Drawing.Size(63, 21)
        Me.DateGauche.TabIndex = 0
        Me.DateGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(103, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 15)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "mm"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(103, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 15)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "mm"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 80)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(127, 15)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Distance du bord haut"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(144, 15)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Distance du bord gauche"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label137)
        Me.GroupBox7.Controls.Add(Me.SignatureEch)
        Me.GroupBox7.Controls.Add(Me.Label136)
        Me.GroupBox7.Controls.Add(Me.SignatureHaut)
        Me.GroupBox7.Controls.Add(Me.SignatureGauche)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(11, 385)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(282, 141)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Signature"
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.Location = New System.Drawing.Point(166, 66)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(15, 15)
        Me.Label137.TabIndex = 10
        Me.Label137.Text = "X"
        '
        'SignatureEch
        '
        Me.SignatureEch.AccessibleName = "Echelle signature"
        Me.SignatureEch.DecimalPlaces = 2
        Me.SignatureEch.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SignatureEch.Location = New System.Drawing.Point(183, 64)
        Me.SignatureEch.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.SignatureEch.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.SignatureEch.Name = "SignatureEch"
        Me.SignatureEch.Size = New System.Drawing.Size(63, 21)
        Me.SignatureEch.TabIndex = 8
        Me.SignatureEch.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label136.Location = New System.Drawing.Point(165, 46)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(91, 15)
        Me.Label136.TabIndex = 9
        Me.Label136.Text = "Taille signature"
        '
        'SignatureHaut
        '
        Me.SignatureHaut.AccessibleName = "Distance bord haut signature"
        Me.SignatureHaut.Location = New System.Drawing.Point(19, 99)
        Me.SignatureHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SignatureHaut.Name = "SignatureHaut"
        Me.SignatureHaut.Size = New System.Drawing.Size(63, 21)
        Me.SignatureHaut.TabIndex = 2
        Me.SignatureHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SignatureGauche
        '
        Me.SignatureGauche.AccessibleName = "Distance bord gauche signature"
        Me.SignatureGauche.Location = New System.Drawing.Point(19, 44)
        Me.SignatureGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.SignatureGauche.Name = "SignatureGauche"
        Me.SignatureGauche.Size = New System.Drawing.Size(63, 21)
        Me.SignatureGauche.TabIndex = 0
        Me.SignatureGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(100, 46)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 15)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "mm"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(100, 102)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 15)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "mm"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(127, 15)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Distance du bord haut"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(7, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(144, 15)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Distance du bord gauche"
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = "Rétablir les valeurs par défaut"
        Me.Button1.AccessibleName = "Rétablir les valeurs par défaut"
        Me.Button1.Location = New System.Drawing.Point(310, 484)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(222, 39)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "&Rétablir les valeurs par défaut"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = "Valider les changements"
        Me.Button2.AccessibleName = "Valider les changements"
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(539, 484)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 40)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "&Ok"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleName = "Valider les changements"
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.TabControl1.Location = New System.Drawing.Point(3, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(675, 561)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleName = "Réglages Chèque"
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Button20)
        Me.TabPage1.Controls.Add(Me.Button19)
        Me.TabPage1.Controls.Add(Me.GroupBox36)
        Me.TabPage1.Controls.Add(Me.PictureBox21)
        Me.TabPage1.Controls.Add(Me.PictureBox17)
        Me.TabPage1.Controls.Add(Me.PictureBox19)
        Me.TabPage1.Controls.Add(Me.PictureBox18)
        Me.TabPage1.Controls.Add(Me.PictureBox16)
        Me.TabPage1.Controls.Add(Me.PictureBox15)
        Me.TabPage1.Controls.Add(Me.PictureBox14)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.PictureBox12)
        Me.TabPage1.Controls.Add(Me.PictureBox11)
        Me.TabPage1.Controls.Add(Me.PictureBox10)
        Me.TabPage1.Controls.Add(Me.PictureBox9)
        Me.TabPage1.Controls.Add(Me.PictureBox8)
        Me.TabPage1.Controls.Add(Me.ComboBanque)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label130)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(667, 532)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Chèque"
        '
        'Button20
        '
        Me.Button20.AccessibleDescription = "Importer les réglages"
        Me.Button20.AccessibleName = "Importer les réglages"
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(584, 45)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 23)
        Me.Button20.TabIndex = 105
        Me.Button20.Text = "Importer <<"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.AccessibleDescription = "Exporter les réglages"
        Me.Button19.AccessibleName = "Exporter les réglages"
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(584, 16)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 23)
        Me.Button19.TabIndex = 106
        Me.Button19.Text = "Exporter >>"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label142)
        Me.GroupBox36.Controls.Add(Me.CheckBoxImpressionLettreCheque)
        Me.GroupBox36.Controls.Add(Me.NumericUpDecalH)
        Me.GroupBox36.Controls.Add(Me.NumericUpDecalV)
        Me.GroupBox36.Controls.Add(Me.Label138)
        Me.GroupBox36.Controls.Add(Me.Label139)
        Me.GroupBox36.Controls.Add(Me.Label140)
        Me.GroupBox36.Controls.Add(Me.Label141)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.Location = New System.Drawing.Point(310, 385)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(348, 95)
        Me.GroupBox36.TabIndex = 9
        Me.GroupBox36.TabStop = False
        '
        'Label142
        '
        Me.Label142.AccessibleDescription = "Position du chèque sur la lettre"
        Me.Label142.AccessibleName = "Position du chèque sur la lettre"
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(13, 21)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(181, 15)
        Me.Label142.TabIndex = 98
        Me.Label142.Text = "Position du chèque sur la lettre :"
        '
        'CheckBoxImpressionLettreCheque
        '
        Me.CheckBoxImpressionLettreCheque.AccessibleDescription = "Impression de lettre-chèque"
        Me.CheckBoxImpressionLettreCheque.AccessibleName = "Impression de lettre-chèque"
        Me.CheckBoxImpressionLettreCheque.AutoSize = True
        Me.CheckBoxImpressionLettreCheque.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxImpressionLettreCheque.ForeColor = System.Drawing.Color.Brown
        Me.CheckBoxImpressionLettreCheque.Location = New System.Drawing.Point(0, 0)
        Me.CheckBoxImpressionLettreCheque.Name = "CheckBoxImpressionLettreCheque"
        Me.CheckBoxImpressionLettreCheque.Size = New System.Drawing.Size(197, 19)
        Me.CheckBoxImpressionLettreCheque.TabIndex = 8
        Me.CheckBoxImpressionLettreCheque.Text = "Impression de Lettres-Chèques"
        Me.CheckBoxImpressionLettreCheque.UseVisualStyleBackColor = True
        '
        'NumericUpDecalH
        '
        Me.NumericUpDecalH.AccessibleDescription = "Distance au bord droit"
        Me.NumericUpDecalH.AccessibleName = "Distance au bord droit"
        Me.NumericUpDecalH.Location = New System.Drawing.Point(176, 65)
        Me.NumericUpDecalH.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.NumericUpDecalH.Name = "NumericUpDecalH"
        Me.NumericUpDecalH.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDecalH.TabIndex = 11
        Me.NumericUpDecalH.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'NumericUpDecalV
        '
        Me.NumericUpDecalV.AccessibleDescription = "Distance au bord haut"
        Me.NumericUpDecalV.AccessibleName = "Distance au bord haut"
        Me.NumericUpDecalV.Location = New System.Drawing.Point(25, 65)
        Me.NumericUpDecalV.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDecalV.Name = "NumericUpDecalV"
        Me.NumericUpDecalV.Size = New System.Drawing.Size(63, 21)
        Me.NumericUpDecalV.TabIndex = 10
        Me.NumericUpDecalV.Value = New Decimal(New Integer() {216, 0, 0, 0})
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(94, 67)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(29, 15)
        Me.Label138.TabIndex = 4
        Me.Label138.Text = "mm"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(245, 71)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(29, 15)
        Me.Label139.TabIndex = 5
        Me.Label139.Text = "mm"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(169, 44)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(98, 15)
        Me.Label140.TabIndex = 3
        Me.Label140.Text = "Horizontalement"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(13, 44)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(82, 15)
        Me.Label141.TabIndex = 1
        Me.Label141.Text = "Verticalement"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(472, 6)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(94, 67)
        Me.PictureBox21.TabIndex = 104
        Me.PictureBox21.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(481, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(79, 72)
        Me.PictureBox17.TabIndex = 101
        Me.PictureBox17.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(481, 10)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(80, 58)
        Me.PictureBox19.TabIndex = 103
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(481, 1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(79, 76)
        Me.PictureBox18.TabIndex = 102
        Me.PictureBox18.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(485, 17)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(67, 34)
        Me.PictureBox16.TabIndex = 100
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(487, 5)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(58, 59)
        Me.PictureBox15.TabIndex = 99
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(461, 23)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(123, 31)
        Me.PictureBox14.TabIndex = 98
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(485, 10)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(47, 50)
        Me.PictureBox13.TabIndex = 97
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(472, 10)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(106, 48)
        Me.PictureBox12.TabIndex = 96
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(481, 16)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(63, 48)
        Me.PictureBox11.TabIndex = 95
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(485, 17)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(59, 43)
        Me.PictureBox10.TabIndex = 94
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(485, 20)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(67, 67)
        Me.PictureBox9.TabIndex = 93
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(487, 13)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(57, 56)
        Me.PictureBox8.TabIndex = 92
        Me.PictureBox8.TabStop = False
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(238, 4)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(54, 16)
        Me.Label130.TabIndex = 10
        Me.Label130.Text = "Banque"
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleName = "Réglages Dos de chèque"
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox16)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(667, 532)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dos du chèque"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton2)
        Me.GroupBox8.Controls.Add(Me.RadioButton1)
        Me.GroupBox8.Location = New System.Drawing.Point(138, 360)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(348, 100)
        Me.GroupBox8.TabIndex = 9
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Orientation du chèque dans l'imprimante"
        '
        'RadioButton2
        '
        Me.RadioButton2.AccessibleName = "Orientation verticale"
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(22, 60)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(78, 20)
        Me.RadioButton2.TabIndex = 58
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Verticale"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AccessibleName = "Orientation horizontale"
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(22, 25)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(93, 20)
        Me.RadioButton1.TabIndex = 57
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Horizontale"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.AccessibleName = "Valider les changements"
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(328, 490)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(307, 36)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "&Ok"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.NumeroCompteGauche)
        Me.GroupBox11.Controls.Add(Me.NumeroCompteHaut)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.Label43)
        Me.GroupBox11.Location = New System.Drawing.Point(14, 27)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(202, 141)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Numéro de compte"
        '
        'NumeroCompteGauche
        '
        Me.NumeroCompteGauche.AccessibleName = "Distance entre bord gauche et champ ""numéro de compte"" en millimètres"
        Me.NumeroCompteGauche.Location = New System.Drawing.Point(17, 40)
        Me.NumeroCompteGauche.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NumeroCompteGauche.Name = "NumeroCompteGauche"
        Me.NumeroCompteGauche.Size = New System.Drawing.Size(63, 22)
        Me.NumeroCompteGauche.TabIndex = 2
        Me.NumeroCompteGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumeroCompteHaut
        '
        Me.NumeroCompteHaut.AccessibleName = "Distance entre le bord haut et le champ ""numéro de compte"""
        Me.NumeroCompteHaut.Location = New System.Drawing.Point(19, 99)
        Me.NumeroCompteHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NumeroCompteHaut.Name = "NumeroCompteHaut"
        Me.NumeroCompteHaut.Size = New System.Drawing.Size(63, 22)
        Me.NumeroCompteHaut.TabIndex = 3
        Me.NumeroCompteHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(100, 46)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(29, 16)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "mm"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(100, 102)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(29, 16)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "mm"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(4, 80)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(137, 16)
        Me.Label42.TabIndex = 3
        Me.Label42.Text = "Distance du bord haut"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(4, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 16)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Distance du bord gauche"
        '
        'Button7
        '
        Me.Button7.AccessibleName = "Rétablir les valeurs par défaut"
        Me.Button7.Location = New System.Drawing.Point(28, 490)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(287, 36)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "&Rétablir les valeurs par défaut"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TitulaireHaut)
        Me.GroupBox12.Controls.Add(Me.TitulaireGauche)
        Me.GroupBox12.Controls.Add(Me.Label44)
        Me.GroupBox12.Controls.Add(Me.Label45)
        Me.GroupBox12.Controls.Add(Me.Label46)
        Me.GroupBox12.Controls.Add(Me.Label47)
        Me.GroupBox12.Location = New System.Drawing.Point(222, 27)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(207, 141)
        Me.GroupBox12.TabIndex = 4
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Titulaire"
        '
        'TitulaireHaut
        '
        Me.TitulaireHaut.AccessibleName = "Distance entre bord haut et champ ""titulaire"""
        Me.TitulaireHaut.Location = New System.Drawing.Point(23, 99)
        Me.TitulaireHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.TitulaireHaut.Name = "TitulaireHaut"
        Me.TitulaireHaut.Size = New System.Drawing.Size(63, 22)
        Me.TitulaireHaut.TabIndex = 2
        Me.TitulaireHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TitulaireGauche
        '
        Me.TitulaireGauche.AccessibleName = "Distance entre bord gauche et champ ""titulaire"""
        Me.TitulaireGauche.Location = New System.Drawing.Point(23, 45)
        Me.TitulaireGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.TitulaireGauche.Name = "TitulaireGauche"
        Me.TitulaireGauche.Size = New System.Drawing.Size(63, 22)
        Me.TitulaireGauche.TabIndex = 0
        Me.TitulaireGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(105, 47)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 16)
        Me.Label44.TabIndex = 4
        Me.Label44.Text = "mm"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(105, 102)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 16)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "mm"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(9, 80)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(137, 16)
        Me.Label46.TabIndex = 3
        Me.Label46.Text = "Distance du bord haut"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(9, 24)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(157, 16)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Distance du bord gauche"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.SignatureDosHaut)
        Me.GroupBox13.Controls.Add(Me.SignatureDosGauche)
        Me.GroupBox13.Controls.Add(Me.Label48)
        Me.GroupBox13.Controls.Add(Me.Label49)
        Me.GroupBox13.Controls.Add(Me.Label50)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Location = New System.Drawing.Point(435, 188)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(210, 141)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Signature"
        '
        'SignatureDosHaut
        '
        Me.SignatureDosHaut.AccessibleName = "Distance entre bord haut et la signature"
        Me.SignatureDosHaut.Location = New System.Drawing.Point(19, 99)
        Me.SignatureDosHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.SignatureDosHaut.Name = "SignatureDosHaut"
        Me.SignatureDosHaut.Size = New System.Drawing.Size(63, 22)
        Me.SignatureDosHaut.TabIndex = 2
        Me.SignatureDosHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'SignatureDosGauche
        '
        Me.SignatureDosGauche.AccessibleName = "Distance entre bord gauche et la signature"
        Me.SignatureDosGauche.Location = New System.Drawing.Point(19, 44)
        Me.SignatureDosGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.SignatureDosGauche.Name = "SignatureDosGauche"
        Me.SignatureDosGauche.Size = New System.Drawing.Size(63, 22)
        Me.SignatureDosGauche.TabIndex = 0
        Me.SignatureDosGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(100, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 16)
        Me.Label48.TabIndex = 4
        Me.Label48.Text = "mm"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(100, 102)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 16)
        Me.Label49.TabIndex = 5
        Me.Label49.Text = "mm"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(4, 80)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(137, 16)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "Distance du bord haut"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(4, 23)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(157, 16)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = "Distance du bord gauche"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Comment1Haut)
        Me.GroupBox14.Controls.Add(Me.Comment1Gauche)
        Me.GroupBox14.Controls.Add(Me.Label52)
        Me.GroupBox14.Controls.Add(Me.Label53)
        Me.GroupBox14.Controls.Add(Me.Label54)
        Me.GroupBox14.Controls.Add(Me.Label55)
        Me.GroupBox14.Location = New System.Drawing.Point(14, 188)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(205, 141)
        Me.GroupBox14.TabIndex = 6
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Commentaire 1"
        '
        'Comment1Haut
        '
        Me.Comment1Haut.AccessibleName = "Distance entre bord haut et champ ""commentaire 1"""
        Me.Comment1Haut.Location = New System.Drawing.Point(17, 99)
        Me.Comment1Haut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.Comment1Haut.Name = "Comment1Haut"
        Me.Comment1Haut.Size = New System.Drawing.Size(63, 22)
        Me.Comment1Haut.TabIndex = 2
        Me.Comment1Haut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Comment1Gauche
        '
        Me.Comment1Gauche.AccessibleName = "Distance entre bord gauche et champ ""commentaire 1"""
        Me.Comment1Gauche.Location = New System.Drawing.Point(17, 44)
        Me.Comment1Gauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.Comment1Gauche.Name = "Comment1Gauche"
        Me.Comment1Gauche.Size = New System.Drawing.Size(63, 22)
        Me.Comment1Gauche.TabIndex = 0
        Me.Comment1Gauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(99, 46)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(29, 16)
        Me.Label52.TabIndex = 4
        Me.Label52.Text = "mm"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(99, 102)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 16)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "mm"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(3, 80)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(137, 16)
        Me.Label54.TabIndex = 3
        Me.Label54.Text = "Distance du bord haut"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(3, 23)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(157, 16)
        Me.Label55.TabIndex = 1
        Me.Label55.Text = "Distance du bord gauche"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.DateDosHaut)
        Me.GroupBox15.Controls.Add(Me.DateDosGauche)
        Me.GroupBox15.Controls.Add(Me.Label56)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Controls.Add(Me.Label58)
        Me.GroupBox15.Controls.Add(Me.Label59)
        Me.GroupBox15.Location = New System.Drawing.Point(435, 27)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(210, 141)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Date"
        '
        'DateDosHaut
        '
        Me.DateDosHaut.AccessibleName = "Distance entre haut gauche et champ ""date"""
        Me.DateDosHaut.Location = New System.Drawing.Point(21, 99)
        Me.DateDosHaut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.DateDosHaut.Name = "DateDosHaut"
        Me.DateDosHaut.Size = New System.Drawing.Size(63, 22)
        Me.DateDosHaut.TabIndex = 2
        Me.DateDosHaut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DateDosGauche
        '
        Me.DateDosGauche.AccessibleName = "Distance entre bord gauche et champ ""date"""
        Me.DateDosGauche.Location = New System.Drawing.Point(21, 44)
        Me.DateDosGauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.DateDosGauche.Name = "DateDosGauche"
        Me.DateDosGauche.Size = New System.Drawing.Size(63, 22)
        Me.DateDosGauche.TabIndex = 0
        Me.DateDosGauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(103, 46)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(29, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "mm"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(103, 102)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 16)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "mm"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(6, 80)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(137, 16)
        Me.Label58.TabIndex = 3
        Me.Label58.Text = "Distance du bord haut"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(6, 23)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(157, 16)
        Me.Label59.TabIndex = 1
        Me.Label59.Text = "Distance du bord gauche"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Comment2Haut)
        Me.GroupBox16.Controls.Add(Me.Comment2Gauche)
        Me.GroupBox16.Controls.Add(Me.Label60)
        Me.GroupBox16.Controls.Add(Me.Label61)
        Me.GroupBox16.Controls.Add(Me.Label62)
        Me.GroupBox16.Controls.Add(Me.Label63)
        Me.GroupBox16.Location = New System.Drawing.Point(222, 188)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(207, 141)
        Me.GroupBox16.TabIndex = 7
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Commentaire 2"
        '
        'Comment2Haut
        '
        Me.Comment2Haut.AccessibleName = "Distance entre bord haut et champ ""commentaire 2"""
        Me.Comment2Haut.Location = New System.Drawing.Point(24, 99)
        Me.Comment2Haut.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.Comment2Haut.Name = "Comment2Haut"
        Me.Comment2Haut.Size = New System.Drawing.Size(63, 22)
        Me.Comment2Haut.TabIndex = 2
        Me.Comment2Haut.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Comment2Gauche
        '
        Me.Comment2Gauche.AccessibleName = "Distance entre bord gauche et champ ""commentaire 2"""
        Me.Comment2Gauche.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Comment2Gauche.Location = New System.Drawing.Point(24, 45)
        Me.Comment2Gauche.Maximum = New Decimal(New Integer() {175, 0, 0, 0})
        Me.Comment2Gauche.Name = "Comment2Gauche"
        Me.Comment2Gauche.Size = New System.Drawing.Size(63, 22)
        Me.Comment2Gauche.TabIndex = 0
        Me.Comment2Gauche.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(106, 47)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 16)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "mm"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(106, 102)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(29, 16)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "mm"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 80)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(137, 16)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "Distance du bord haut"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 23)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(157, 16)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Distance du bord gauche"
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleName = "Réglages enveloppe"
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.CheckLaserEnveloppes)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(667, 532)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Enveloppe"
        '
        'CheckLaserEnveloppes
        '
        Me.CheckLaserEnveloppes.AccessibleDescription = "Imprimante laser à chargement central pour les enveloppes"
        Me.CheckLaserEnveloppes.AccessibleName = "Imprimante laser à chargement central pour les enveloppes"
        Me.CheckLaserEnveloppes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLaserEnveloppes.ForeColor = System.Drawing.Color.Brown
        Me.CheckLaserEnveloppes.Location = New System.Drawing.Point(339, 423)
        Me.CheckLaserEnveloppes.Name = "CheckLaserEnveloppes"
        Me.CheckLaserEnveloppes.Size = New System.Drawing.Size(287, 39)
        Me.CheckLaserEnveloppes.TabIndex = 97
        Me.CheckLaserEnveloppes.Text = "Appliquer le décalage ""Imprimante laser à chargement central"" pour les enveloppes"
        Me.CheckLaserEnveloppes.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.EnvVert)
        Me.GroupBox18.Controls.Add(Me.EnvHoriz)
        Me.GroupBox18.Location = New System.Drawing.Point(339, 249)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(287, 154)
        Me.GroupBox18.TabIndex = 5
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Orientation dans l'imprimante"
        '
        'EnvVert
        '
        Me.EnvVert.AccessibleName = "Orientation verticale"
        Me.EnvVert.AutoSize = True
        Me.EnvVert.Location = New System.Drawing.Point(24, 77)
        Me.EnvVert.Name = "EnvVert"
        Me.EnvVert.Size = New System.Drawing.Size(78, 20)
        Me.EnvVert.TabIndex = 58
        Me.EnvVert.TabStop = True
        Me.EnvVert.Text = "Verticale"
        Me.EnvVert.UseVisualStyleBackColor = True
        '
        'EnvHoriz
        '
        Me.EnvHoriz.AccessibleName = "Orientation horizontale"
        Me.EnvHoriz.AutoSize = True
        Me.EnvHoriz.Location = New System.Drawing.Point(24, 42)
        Me.EnvHoriz.Name = "EnvHoriz"
        Me.EnvHoriz.Size = New System.Drawing.Size(93, 20)
        Me.EnvHoriz.TabIndex = 57
        Me.EnvHoriz.TabStop = True
        Me.EnvHoriz.Text = "Horizontale"
        Me.EnvHoriz.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.logoEch)
        Me.GroupBox24.Controls.Add(Me.LogoHeight)
        Me.GroupBox24.Controls.Add(Me.Logog)
        Me.GroupBox24.Controls.Add(Me.Label95)
        Me.GroupBox24.Controls.Add(Me.Label90)
        Me.GroupBox24.Controls.Add(Me.Label91)
        Me.GroupBox24.Controls.Add(Me.Label92)
        Me.GroupBox24.Controls.Add(Me.Label93)
        Me.GroupBox24.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox24.Location = New System.Drawing.Point(339, 31)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(287, 198)
        Me.GroupBox24.TabIndex = 3
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Logo"
        '
        'logoEch
        '
        Me.logoEch.AccessibleName = "Echelle logo"
        Me.logoEch.DecimalPlaces = 2
        Me.logoEch.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.logoEch.Location = New System.Drawing.Point(26, 157)
        Me.logoEch.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.logoEch.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.logoEch.Name = "logoEch"
        Me.logoEch.Size = New System.Drawing.Size(63, 22)
        Me.logoEch.TabIndex = 6
        Me.logoEch.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LogoHeight
        '
        Me.LogoHeight.AccessibleName = "Distance entre bord haut et logo"
        Me.LogoHeight.Location = New System.Drawing.Point(24, 99)
        Me.LogoHeight.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.LogoHeight.Name = "LogoHeight"
        Me.LogoHeight.Size = New System.Drawing.Size(63, 22)
        Me.LogoHeight.TabIndex = 2
        Me.LogoHeight.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Logog
        '
        Me.Logog.AccessibleName = "Distance entre bord gauche et logo"
        Me.Logog.Location = New System.Drawing.Point(24, 45)
        Me.Logog.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Logog.Name = "Logog"
        Me.Logog.Size = New System.Drawing.Size(63, 22)
        Me.Logog.TabIndex = 0
        Me.Logog.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(21, 137)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(82, 16)
        Me.Label95.TabIndex = 7
        Me.Label95.Text = "Echelle logo"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(106, 47)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(29, 16)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "mm"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(106, 102)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(29, 16)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "mm"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(21, 80)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(137, 16)
        Me.Label92.TabIndex = 3
        Me.Label92.Text = "Distance du bord haut"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(21, 23)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(157, 16)
        Me.Label93.TabIndex = 1
        Me.Label93.Text = "Distance du bord gauche"
        '
        'Button8
        '
        Me.Button8.AccessibleName = "Valider les changements"
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(339, 490)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(299, 36)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "&Ok"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.ExpEsp)
        Me.GroupBox17.Controls.Add(Me.Exp1g)
        Me.GroupBox17.Controls.Add(Me.Exp1h)
        Me.GroupBox17.Controls.Add(Me.Label96)
        Me.GroupBox17.Controls.Add(Me.Label94)
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.Label39)
        Me.GroupBox17.Controls.Add(Me.Label64)
        Me.GroupBox17.Controls.Add(Me.Label65)
        Me.GroupBox17.Location = New System.Drawing.Point(46, 31)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(253, 198)
        Me.GroupBox17.TabIndex = 2
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Bloc Expéditeur"
        '
        'ExpEsp
        '
        Me.ExpEsp.AccessibleName = "Espacement entre les lignes du bloc expéditeur"
        Me.ExpEsp.Location = New System.Drawing.Point(19, 157)
        Me.ExpEsp.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.ExpEsp.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.ExpEsp.Name = "ExpEsp"
        Me.ExpEsp.Size = New System.Drawing.Size(63, 22)
        Me.ExpEsp.TabIndex = 3
        Me.ExpEsp.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Exp1g
        '
        Me.Exp1g.AccessibleName = "Distance entre bord gauche et bloc expéditeur en millimètres"
        Me.Exp1g.Location = New System.Drawing.Point(17, 40)
        Me.Exp1g.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Exp1g.Name = "Exp1g"
        Me.Exp1g.Size = New System.Drawing.Size(63, 22)
        Me.Exp1g.TabIndex = 1
        Me.Exp1g.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Exp1h
        '
        Me.Exp1h.AccessibleName = "Distance entre bord haut et bloc expéditeur"
        Me.Exp1h.Location = New System.Drawing.Point(19, 99)
        Me.Exp1h.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Exp1h.Name = "Exp1h"
        Me.Exp1h.Size = New System.Drawing.Size(63, 22)
        Me.Exp1h.TabIndex = 2
        Me.Exp1h.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(15, 137)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(176, 16)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "Espacement entre les lignes"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(100, 159)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(29, 16)
        Me.Label94.TabIndex = 8
        Me.Label94.Text = "mm"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(100, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(29, 16)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "mm"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(100, 102)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(29, 16)
        Me.Label39.TabIndex = 5
        Me.Label39.Text = "mm"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(15, 80)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(137, 16)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Distance du bord haut"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(15, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(157, 16)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Distance du bord gauche"
        '
        'Button9
        '
        Me.Button9.AccessibleName = "Rétablir les valeurs par défaut"
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button9.Location = New System.Drawing.Point(29, 490)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(286, 36)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "&Rétablir les valeurs par défaut"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.DestEsp)
        Me.GroupBox21.Controls.Add(Me.Dest1h)
        Me.GroupBox21.Controls.Add(Me.Dest1g)
        Me.GroupBox21.Controls.Add(Me.Label66)
        Me.GroupBox21.Controls.Add(Me.Label67)
        Me.GroupBox21.Controls.Add(Me.Label78)
        Me.GroupBox21.Controls.Add(Me.Label79)
        Me.GroupBox21.Controls.Add(Me.Label80)
        Me.GroupBox21.Controls.Add(Me.Label81)
        Me.GroupBox21.ForeColor = System.Drawing.Color.Red
        Me.GroupBox21.Location = New System.Drawing.Point(42, 249)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(257, 204)
        Me.GroupBox21.TabIndex = 4
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Bloc destinataire"
        '
        'DestEsp
        '
        Me.DestEsp.AccessibleName = "Espacement entre les lignes du bloc destinataire"
        Me.DestEsp.Location = New System.Drawing.Point(20, 158)
        Me.DestEsp.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.DestEsp.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.DestEsp.Name = "DestEsp"
        Me.DestEsp.Size = New System.Drawing.Size(63, 22)
        Me.DestEsp.TabIndex = 10
        Me.DestEsp.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Dest1h
        '
        Me.Dest1h.AccessibleName = "Distance entre bord haut et bloc destinataire"
        Me.Dest1h.Location = New System.Drawing.Point(21, 99)
        Me.Dest1h.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Dest1h.Name = "Dest1h"
        Me.Dest1h.Size = New System.Drawing.Size(63, 22)
        Me.Dest1h.TabIndex = 2
        Me.Dest1h.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Dest1g
        '
        Me.Dest1g.AccessibleName = "Distance entre bord gauche et bloc destinataire"
        Me.Dest1g.Location = New System.Drawing.Point(21, 44)
        Me.Dest1g.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.Dest1g.Name = "Dest1g"
        Me.Dest1g.Size = New System.Drawing.Size(63, 22)
        Me.Dest1g.TabIndex = 0
        Me.Dest1g.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(17, 138)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(176, 16)
        Me.Label66.TabIndex = 12
        Me.Label66.Text = "Espacement entre les lignes"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(103, 160)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(29, 16)
        Me.Label67.TabIndex = 11
        Me.Label67.Text = "mm"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(103, 46)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(29, 16)
        Me.Label78.TabIndex = 4
        Me.Label78.Text = "mm"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(103, 102)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(29, 16)
        Me.Label79.TabIndex = 5
        Me.Label79.Text = "mm"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(17, 80)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(137, 16)
        Me.Label80.TabIndex = 3
        Me.Label80.Text = "Distance du bord haut"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(17, 23)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(157, 16)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "Distance du bord gauche"
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = "Réglages impression personnalisée"
        Me.TabPage5.AccessibleName = "Réglages impression personnalisée"
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.CheckLaserImprPersos)
        Me.TabPage5.Controls.Add(Me.GroupBox32)
        Me.TabPage5.Controls.Add(Me.GroupBox31)
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.GroupBox30)
        Me.TabPage5.Controls.Add(Me.GroupBox29)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Controls.Add(Me.GroupBox26)
        Me.TabPage5.Controls.Add(Me.GroupBox25)
        Me.TabPage5.Controls.Add(Me.GroupBox23)
        Me.TabPage5.Controls.Add(Me.GroupBox22)
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(667, 532)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Imp. Personnalisée"
        '
        'CheckLaserImprPersos
        '
        Me.CheckLaserImprPersos.AccessibleDescription = "Imprimante laser à chargement central pour les enveloppes"
        Me.CheckLaserImprPersos.AccessibleName = "Imprimante laser à chargement central pour les enveloppes"
        Me.CheckLaserImprPersos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLaserImprPersos.ForeColor = System.Drawing.Color.Brown
        Me.CheckLaserImprPersos.Location = New System.Drawing.Point(28, 435)
        Me.CheckLaserImprPersos.Name = "CheckLaserImprPersos"
        Me.CheckLaserImprPersos.Size = New System.Drawing.Size(287, 39)
        Me.CheckLaserImprPersos.TabIndex = 98
        Me.CheckLaserImprPersos.Text = "Appliquer le décalage ""Imprimante laser à chargement central"""
        Me.CheckLaserImprPersos.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.NumericUpDown24)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown25)
        Me.GroupBox32.Controls.Add(Me.NumericUpDown26)
        Me.GroupBox32.Controls.Add(Me.Label125)
        Me.GroupBox32.Controls.Add(Me.Label126)
        Me.GroupBox32.Controls.Add(Me.Label127)
        Me.GroupBox32.Controls.Add(Me.Label128)
        Me.GroupBox32.Controls.Add(Me.Label129)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox32.Location = New System.Drawing.Point(502, 289)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(162, 193)
        Me.GroupBox32.TabIndex = 39
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Logo 2"
        '
        'NumericUpDown24
        '
        Me.NumericUpDown24.AccessibleName = "Echelle logo 2"
        Me.NumericUpDown24.DecimalPlaces = 2
        Me.NumericUpDown24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Location = New System.Drawing.Point(10, 157)
        Me.NumericUpDown24.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown24.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown24.Name = "NumericUpDown24"
        Me.NumericUpDown24.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown24.TabIndex = 6
        Me.NumericUpDown24.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown25
        '
        Me.NumericUpDown25.AccessibleName = "Distance entre bord haut et logo 2 "
        Me.NumericUpDown25.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown25.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown25.Name = "NumericUpDown25"
        Me.NumericUpDown25.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown25.TabIndex = 2
        Me.NumericUpDown25.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown26
        '
        Me.NumericUpDown26.AccessibleName = "Distance entre bord gauche et logo 2 "
        Me.NumericUpDown26.Location = New System.Drawing.Point(10, 45)
        Me.NumericUpDown26.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown26.Name = "NumericUpDown26"
        Me.NumericUpDown26.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown26.TabIndex = 0
        Me.NumericUpDown26.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Red
        Me.Label125.Location = New System.Drawing.Point(8, 137)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(74, 13)
        Me.Label125.TabIndex = 7
        Me.Label125.Text = "Echelle logo 2"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label126.Location = New System.Drawing.Point(91, 47)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(23, 13)
        Me.Label126.TabIndex = 4
        Me.Label126.Text = "mm"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label127.Location = New System.Drawing.Point(91, 102)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(23, 13)
        Me.Label127.TabIndex = 5
        Me.Label127.Text = "mm"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label128.Location = New System.Drawing.Point(2, 80)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(112, 13)
        Me.Label128.TabIndex = 3
        Me.Label128.Text = "Distance du bord haut"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label129.Location = New System.Drawing.Point(3, 23)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(127, 13)
        Me.Label129.TabIndex = 1
        Me.Label129.Text = "Distance du bord gauche"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox31.Controls.Add(Me.NumericUpDown22)
        Me.GroupBox31.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox31.Controls.Add(Me.Label120)
        Me.GroupBox31.Controls.Add(Me.Label121)
        Me.GroupBox31.Controls.Add(Me.Label122)
        Me.GroupBox31.Controls.Add(Me.Label123)
        Me.GroupBox31.Controls.Add(Me.Label124)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox31.Location = New System.Drawing.Point(334, 289)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(164, 193)
        Me.GroupBox31.TabIndex = 38
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Logo 1"
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.AccessibleName = "Echelle logo 1"
        Me.NumericUpDown21.DecimalPlaces = 2
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(10, 157)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown21.TabIndex = 6
        Me.NumericUpDown21.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.AccessibleName = "Distance entre bord haut et logo 1 "
        Me.NumericUpDown22.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown22.TabIndex = 2
        Me.NumericUpDown22.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.AccessibleName = "Distance entre bord gauche et logo 1 "
        Me.NumericUpDown23.Location = New System.Drawing.Point(10, 45)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown23.TabIndex = 1
        Me.NumericUpDown23.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.ForeColor = System.Drawing.Color.Red
        Me.Label120.Location = New System.Drawing.Point(7, 137)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(74, 13)
        Me.Label120.TabIndex = 7
        Me.Label120.Text = "Echelle logo 1"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label121.Location = New System.Drawing.Point(91, 47)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(23, 13)
        Me.Label121.TabIndex = 4
        Me.Label121.Text = "mm"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label122.Location = New System.Drawing.Point(91, 102)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(23, 13)
        Me.Label122.TabIndex = 5
        Me.Label122.Text = "mm"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label123.Location = New System.Drawing.Point(2, 80)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(112, 13)
        Me.Label123.TabIndex = 3
        Me.Label123.Text = "Distance du bord haut"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label124.Location = New System.Drawing.Point(3, 23)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(127, 13)
        Me.Label124.TabIndex = 1
        Me.Label124.Text = "Distance du bord gauche"
        '
        'Button10
        '
        Me.Button10.AccessibleName = "Valider les changements"
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(346, 490)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(307, 36)
        Me.Button10.TabIndex = 44
        Me.Button10.Text = "&Ok"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.AccessibleName = "Rétablir les valeurs par défaut"
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(28, 490)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(287, 36)
        Me.Button11.TabIndex = 43
        Me.Button11.Text = "&Rétablir les valeurs par défaut"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.NumericUpDown19)
        Me.GroupBox30.Controls.Add(Me.NumericUpDown20)
        Me.GroupBox30.Controls.Add(Me.Label116)
        Me.GroupBox30.Controls.Add(Me.Label117)
        Me.GroupBox30.Controls.Add(Me.Label118)
        Me.GroupBox30.Controls.Add(Me.Label119)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(168, 289)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox30.TabIndex = 37
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "champ 10"
        '
        'NumericUpDown19
        '
        Me.NumericUpDown19.AccessibleName = "Distance entre bord gauche et champ 10 "
        Me.NumericUpDown19.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown19.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown19.Name = "NumericUpDown19"
        Me.NumericUpDown19.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown19.TabIndex = 1
        Me.NumericUpDown19.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown20
        '
        Me.NumericUpDown20.AccessibleName = "Distance entre bord haut et champ 10 "
        Me.NumericUpDown20.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown20.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown20.Name = "NumericUpDown20"
        Me.NumericUpDown20.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown20.TabIndex = 2
        Me.NumericUpDown20.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(91, 46)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(23, 13)
        Me.Label116.TabIndex = 4
        Me.Label116.Text = "mm"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(91, 102)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 13)
        Me.Label117.TabIndex = 5
        Me.Label117.Text = "mm"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(3, 80)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(112, 13)
        Me.Label118.TabIndex = 3
        Me.Label118.Text = "Distance du bord haut"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(2, 23)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(127, 13)
        Me.Label119.TabIndex = 1
        Me.Label119.Text = "Distance du bord gauche"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox29.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox29.Controls.Add(Me.Label112)
        Me.GroupBox29.Controls.Add(Me.Label113)
        Me.GroupBox29.Controls.Add(Me.Label114)
        Me.GroupBox29.Controls.Add(Me.Label115)
        Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox29.Location = New System.Drawing.Point(0, 289)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox29.TabIndex = 36
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "champ 9"
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.AccessibleName = "Distance entre bord gauche et champ 9"
        Me.NumericUpDown17.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown17.TabIndex = 1
        Me.NumericUpDown17.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.AccessibleName = "Distance entre bord haut et champ 9"
        Me.NumericUpDown18.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown18.TabIndex = 2
        Me.NumericUpDown18.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(91, 46)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(23, 13)
        Me.Label112.TabIndex = 4
        Me.Label112.Text = "mm"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(91, 102)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(23, 13)
        Me.Label113.TabIndex = 5
        Me.Label113.Text = "mm"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(2, 80)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(112, 13)
        Me.Label114.TabIndex = 3
        Me.Label114.Text = "Distance du bord haut"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.Location = New System.Drawing.Point(1, 23)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(127, 13)
        Me.Label115.TabIndex = 1
        Me.Label115.Text = "Distance du bord gauche"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox28.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox28.Controls.Add(Me.Label108)
        Me.GroupBox28.Controls.Add(Me.Label109)
        Me.GroupBox28.Controls.Add(Me.Label110)
        Me.GroupBox28.Controls.Add(Me.Label111)
        Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox28.Location = New System.Drawing.Point(502, 147)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox28.TabIndex = 35
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "champ 8"
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.AccessibleName = "Distance entre bord gauche et champ 8 "
        Me.NumericUpDown15.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown15.TabIndex = 1
        Me.NumericUpDown15.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.AccessibleName = "Distance entre bord haut et champ 8 "
        Me.NumericUpDown16.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown16.TabIndex = 2
        Me.NumericUpDown16.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(91, 46)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(23, 13)
        Me.Label108.TabIndex = 4
        Me.Label108.Text = "mm"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(91, 102)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(23, 13)
        Me.Label109.TabIndex = 5
        Me.Label109.Text = "mm"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(3, 80)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(112, 13)
        Me.Label110.TabIndex = 3
        Me.Label110.Text = "Distance du bord haut"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(2, 23)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(127, 13)
        Me.Label111.TabIndex = 1
        Me.Label111.Text = "Distance du bord gauche"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox27.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox27.Controls.Add(Me.Label104)
        Me.GroupBox27.Controls.Add(Me.Label105)
        Me.GroupBox27.Controls.Add(Me.Label106)
        Me.GroupBox27.Controls.Add(Me.Label107)
        Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox27.Location = New System.Drawing.Point(334, 147)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox27.TabIndex = 34
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "champ 7"
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.AccessibleName = "Distance entre bord gauche et champ 7 "
        Me.NumericUpDown13.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown13.TabIndex = 1
        Me.NumericUpDown13.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.AccessibleName = "Distance entre bord haut et champ 7"
        Me.NumericUpDown14.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown14.TabIndex = 2
        Me.NumericUpDown14.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(91, 46)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(23, 13)
        Me.Label104.TabIndex = 4
        Me.Label104.Text = "mm"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(91, 102)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(23, 13)
        Me.Label105.TabIndex = 5
        Me.Label105.Text = "mm"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(3, 80)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(112, 13)
        Me.Label106.TabIndex = 3
        Me.Label106.Text = "Distance du bord haut"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(3, 23)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(127, 13)
        Me.Label107.TabIndex = 1
        Me.Label107.Text = "Distance du bord gauche"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.NumericUpDown11)
        Me.GroupBox26.Controls.Add(Me.NumericUpDown12)
        Me.GroupBox26.Controls.Add(Me.Label100)
        Me.GroupBox26.Controls.Add(Me.Label101)
        Me.GroupBox26.Controls.Add(Me.Label102)
        Me.GroupBox26.Controls.Add(Me.Label103)
        Me.GroupBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox26.Location = New System.Drawing.Point(167, 147)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox26.TabIndex = 33
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "champ 6"
        '
        'NumericUpDown11
        '
        Me.NumericUpDown11.AccessibleName = "Distance entre bord gauche et champ 6 "
        Me.NumericUpDown11.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown11.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown11.Name = "NumericUpDown11"
        Me.NumericUpDown11.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown11.TabIndex = 1
        Me.NumericUpDown11.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown12
        '
        Me.NumericUpDown12.AccessibleName = "Distance entre bord haut et champ 6 "
        Me.NumericUpDown12.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown12.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown12.Name = "NumericUpDown12"
        Me.NumericUpDown12.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown12.TabIndex = 2
        Me.NumericUpDown12.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(91, 46)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(23, 13)
        Me.Label100.TabIndex = 4
        Me.Label100.Text = "mm"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(91, 102)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(23, 13)
        Me.Label101.TabIndex = 5
        Me.Label101.Text = "mm"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(5, 80)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(112, 13)
        Me.Label102.TabIndex = 3
        Me.Label102.Text = "Distance du bord haut"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(3, 23)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(127, 13)
        Me.Label103.TabIndex = 1
        Me.Label103.Text = "Distance du bord gauche"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox25.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox25.Controls.Add(Me.Label89)
        Me.GroupBox25.Controls.Add(Me.Label97)
        Me.GroupBox25.Controls.Add(Me.Label98)
        Me.GroupBox25.Controls.Add(Me.Label99)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(0, 147)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox25.TabIndex = 32
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "champ 5"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.AccessibleName = "Distance entre bord gauche et champ 5 "
        Me.NumericUpDown9.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown9.TabIndex = 1
        Me.NumericUpDown9.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.AccessibleName = "Distance entre bord haut et champ 5 "
        Me.NumericUpDown10.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown10.TabIndex = 2
        Me.NumericUpDown10.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(91, 46)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(23, 13)
        Me.Label89.TabIndex = 4
        Me.Label89.Text = "mm"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(91, 102)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(23, 13)
        Me.Label97.TabIndex = 5
        Me.Label97.Text = "mm"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(3, 80)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(112, 13)
        Me.Label98.TabIndex = 3
        Me.Label98.Text = "Distance du bord haut"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(2, 23)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(127, 13)
        Me.Label99.TabIndex = 1
        Me.Label99.Text = "Distance du bord gauche"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox23.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox23.Controls.Add(Me.Label85)
        Me.GroupBox23.Controls.Add(Me.Label86)
        Me.GroupBox23.Controls.Add(Me.Label87)
        Me.GroupBox23.Controls.Add(Me.Label88)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(501, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox23.TabIndex = 31
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "champ 4"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.AccessibleName = "Distance entre bord gauche et champ 4 "
        Me.NumericUpDown7.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown7.TabIndex = 1
        Me.NumericUpDown7.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.AccessibleName = "Distance entre bord haut et champ 4 "
        Me.NumericUpDown8.Location = New System.Drawing.Point(12, 99)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown8.TabIndex = 2
        Me.NumericUpDown8.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(93, 46)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(23, 13)
        Me.Label85.TabIndex = 4
        Me.Label85.Text = "mm"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(93, 102)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(23, 13)
        Me.Label86.TabIndex = 5
        Me.Label86.Text = "mm"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(3, 80)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(112, 13)
        Me.Label87.TabIndex = 3
        Me.Label87.Text = "Distance du bord haut"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(2, 23)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(127, 13)
        Me.Label88.TabIndex = 1
        Me.Label88.Text = "Distance du bord gauche"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox22.Controls.Add(Me.Label77)
        Me.GroupBox22.Controls.Add(Me.Label82)
        Me.GroupBox22.Controls.Add(Me.Label83)
        Me.GroupBox22.Controls.Add(Me.Label84)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(334, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox22.TabIndex = 30
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "champ 3"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.AccessibleName = "Distance entre bord gauche et champ 3 "
        Me.NumericUpDown5.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown5.TabIndex = 1
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.AccessibleName = "Distance entre bord haut et champ 3 "
        Me.NumericUpDown6.Location = New System.Drawing.Point(12, 99)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown6.TabIndex = 2
        Me.NumericUpDown6.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(93, 46)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(23, 13)
        Me.Label77.TabIndex = 4
        Me.Label77.Text = "mm"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(93, 102)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(23, 13)
        Me.Label82.TabIndex = 5
        Me.Label82.Text = "mm"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(3, 80)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(112, 13)
        Me.Label83.TabIndex = 3
        Me.Label83.Text = "Distance du bord haut"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(2, 23)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(127, 13)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "Distance du bord gauche"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.NumericUpDown3)
        Me.GroupBox20.Controls.Add(Me.NumericUpDown4)
        Me.GroupBox20.Controls.Add(Me.Label73)
        Me.GroupBox20.Controls.Add(Me.Label74)
        Me.GroupBox20.Controls.Add(Me.Label75)
        Me.GroupBox20.Controls.Add(Me.Label76)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(167, 5)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox20.TabIndex = 29
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "champ 2"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.AccessibleName = "Distance entre bord gauche et champ 2"
        Me.NumericUpDown3.Location = New System.Drawing.Point(12, 44)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown3.TabIndex = 1
        Me.NumericUpDown3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.AccessibleName = "Distance entre bord haut et champ 2 "
        Me.NumericUpDown4.Location = New System.Drawing.Point(12, 99)
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown4.TabIndex = 2
        Me.NumericUpDown4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(93, 46)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(23, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "mm"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(93, 102)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 13)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "mm"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(1, 80)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(112, 13)
        Me.Label75.TabIndex = 3
        Me.Label75.Text = "Distance du bord haut"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(2, 23)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(127, 13)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Distance du bord gauche"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown2)
        Me.GroupBox19.Controls.Add(Me.Label69)
        Me.GroupBox19.Controls.Add(Me.Label70)
        Me.GroupBox19.Controls.Add(Me.Label71)
        Me.GroupBox19.Controls.Add(Me.Label72)
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(1, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(164, 133)
        Me.GroupBox19.TabIndex = 28
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "champ 1"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.AccessibleName = "Distance entre bord gauche et champ 1 en millimètres"
        Me.NumericUpDown1.Location = New System.Drawing.Point(10, 44)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown1.TabIndex = 1
        Me.NumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.AccessibleName = "Distance entre bord haut et champ 1 "
        Me.NumericUpDown2.Location = New System.Drawing.Point(10, 99)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown2.TabIndex = 2
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(91, 46)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(23, 13)
        Me.Label69.TabIndex = 4
        Me.Label69.Text = "mm"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(91, 102)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(23, 13)
        Me.Label70.TabIndex = 5
        Me.Label70.Text = "mm"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(7, 80)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(112, 13)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "Distance du bord haut"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(3, 23)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(127, 13)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "Distance du bord gauche"
        '
        'TabPage4
        '
        Me.TabPage4.AccessibleName = "Configuration générale"
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.Button17)
        Me.TabPage4.Controls.Add(Me.GroupBox35)
        Me.TabPage4.Controls.Add(Me.GroupBox34)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox33)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(667, 532)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Général"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.NumericUpDown28)
        Me.GroupBox35.Controls.Add(Me.Button16)
        Me.GroupBox35.Controls.Add(Me.NumericUpDown27)
        Me.GroupBox35.Controls.Add(Me.Label132)
        Me.GroupBox35.Controls.Add(Me.Label133)
        Me.GroupBox35.Controls.Add(Me.Label135)
        Me.GroupBox35.Controls.Add(Me.Label134)
        Me.GroupBox35.Location = New System.Drawing.Point(343, 359)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(285, 113)
        Me.GroupBox35.TabIndex = 6
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Décalage général"
        '
        'NumericUpDown28
        '
        Me.NumericUpDown28.AccessibleName = "Décalage vertical"
        Me.NumericUpDown28.Location = New System.Drawing.Point(148, 58)
        Me.NumericUpDown28.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown28.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.NumericUpDown28.Name = "NumericUpDown28"
        Me.NumericUpDown28.Size = New System.Drawing.Size(63, 22)
        Me.NumericUpDown28.TabIndex = 11
        '
        'Button16
        '
        Me.Button16.AccessibleName = "Rétablir décalage horizontal et vertical de zéro."
        Me.Button16.Location = New System.Drawing.Point(216, 90)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(69, 23)
        Me.Button16.TabIndex = 50
        Me.Button16.Text = "Défaut"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'NumericUpDown27
        '
        Me.NumericUpDown27.AccessibleName = "Décalage horizontal à appliquer à tous les champs, en millimétres (positif ou né" & _
    "gatif)"
        Me.NumericUpDown27.Location = New System.Drawing.Point(148, 23)
        Me.NumericUpDown27.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown27.Minimum = New Decimal(New Integer() {150, 0, 0, -2147483648})
        Me.NumericUpDown27.Name = "NumericUpDown27"
        Me.NumericUpDown27.Size = New System.Drawing.Size(63, 22)
        Me.NumericUpDown27.TabIndex = 10
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(217, 25)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(29, 16)
        Me.Label132.TabIndex = 8
        Me.Label132.Text = "mm"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(217, 61)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(29, 16)
        Me.Label133.TabIndex = 9
        Me.Label133.Text = "mm"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(68, 60)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(52, 16)
        Me.Label135.TabIndex = 64
        Me.Label135.Text = "Vertical"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(56, 23)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(67, 16)
        Me.Label134.TabIndex = 63
        Me.Label134.Text = "Horizontal"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Button14)
        Me.GroupBox34.Controls.Add(Me.TextcarLim)
        Me.GroupBox34.Controls.Add(Me.TextSymboleMonaie)
        Me.GroupBox34.Controls.Add(Me.Label33)
        Me.GroupBox34.Controls.Add(Me.Label32)
        Me.GroupBox34.Location = New System.Drawing.Point(343, 239)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(283, 114)
        Me.GroupBox34.TabIndex = 5
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Caractères spéciaux"
        '
        'Button14
        '
        Me.Button14.AccessibleName = "Rétablir symbole monétaire et caractère de limitation par défaut."
        Me.Button14.Location = New System.Drawing.Point(215, 91)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(69, 23)
        Me.Button14.TabIndex = 77
        Me.Button14.Text = "Défaut"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextcarLim
        '
        Me.TextcarLim.AccessibleName = "Caractères de limitation encadrant les sommes sur les chèques"
        Me.TextcarLim.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextcarLim.Location = New System.Drawing.Point(218, 62)
        Me.TextcarLim.MaxLength = 3
        Me.TextcarLim.Name = "TextcarLim"
        Me.TextcarLim.Size = New System.Drawing.Size(46, 22)
        Me.TextcarLim.TabIndex = 63
        Me.TextcarLim.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextSymboleMonaie
        '
        Me.TextSymboleMonaie.AccessibleName = "Symbole monétaire"
        Me.TextSymboleMonaie.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSymboleMonaie.Location = New System.Drawing.Point(218, 21)
        Me.TextSymboleMonaie.MaxLength = 5
        Me.TextSymboleMonaie.Name = "TextSymboleMonaie"
        Me.TextSymboleMonaie.Size = New System.Drawing.Size(46, 22)
        Me.TextSymboleMonaie.TabIndex = 61
        Me.TextSymboleMonaie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(43, 66)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(147, 16)
        Me.Label33.TabIndex = 62
        Me.Label33.Text = "Caractères de limitation"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(65, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(124, 16)
        Me.Label32.TabIndex = 60
        Me.Label32.Text = "Symbole monétaire"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.CheckLaser)
        Me.GroupBox10.Controls.Add(Me.Button12)
        Me.GroupBox10.Controls.Add(Me.cboPrinter)
        Me.GroupBox10.Controls.Add(Me.ComboPrintResolution)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Location = New System.Drawing.Point(28, 45)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(284, 182)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Impression"
        '
        'CheckLaser
        '
        Me.CheckLaser.AccessibleDescription = "Imprimante laser à chargement central"
        Me.CheckLaser.AccessibleName = "Imprimante laser à chargement central"
        Me.CheckLaser.AutoSize = True
        Me.CheckLaser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckLaser.ForeColor = System.Drawing.Color.Brown
        Me.CheckLaser.Location = New System.Drawing.Point(21, 134)
        Me.CheckLaser.Name = "CheckLaser"
        Me.CheckLaser.Size = New System.Drawing.Size(238, 19)
        Me.CheckLaser.TabIndex = 96
        Me.CheckLaser.Text = "Imprimante laser à chargement central"
        Me.CheckLaser.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AccessibleName = "rétablir imprimante par défaut et qualité d'impression supérieure"
        Me.Button12.Location = New System.Drawing.Point(216, 159)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(69, 23)
        Me.Button12.TabIndex = 71
        Me.Button12.Text = "Défaut"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'cboPrinter
        '
        Me.cboPrinter.AccessibleName = "Choix de l'imprimante"
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(21, 43)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(225, 24)
        Me.cboPrinter.TabIndex = 56
        '
        'ComboPrintResolution
        '
        Me.ComboPrintResolution.AccessibleName = "Choix de la qualité d'impression"
        Me.ComboPrintResolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrintResolution.FormattingEnabled = True
        Me.ComboPrintResolution.Items.AddRange(New Object() {"Supérieure", "Normale", "Brouillon"})
        Me.ComboPrintResolution.Location = New System.Drawing.Point(23, 100)
        Me.ComboPrintResolution.Name = "ComboPrintResolution"
        Me.ComboPrintResolution.Size = New System.Drawing.Size(223, 24)
        Me.ComboPrintResolution.TabIndex = 70
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(20, 81)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(129, 16)
        Me.Label68.TabIndex = 69
        Me.Label68.Text = "Qualité d'impression"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(20, 24)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(145, 16)
        Me.Label31.TabIndex = 59
        Me.Label31.Text = "Choix d'une imprimante"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Button13)
        Me.GroupBox33.Controls.Add(Me.TextBox1)
        Me.GroupBox33.Controls.Add(Me.Label131)
        Me.GroupBox33.Controls.Add(Me.Button3)
        Me.GroupBox33.Location = New System.Drawing.Point(343, 45)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(284, 182)
        Me.GroupBox33.TabIndex = 3
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Police pour l'impression"
        '
        'Button13
        '
        Me.Button13.AccessibleName = "Rétablir police par défaut"
        Me.Button13.Location = New System.Drawing.Point(215, 159)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(69, 23)
        Me.Button13.TabIndex = 75
        Me.Button13.Text = "Défaut"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(19, 111)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(243, 25)
        Me.TextBox1.TabIndex = 73
        Me.TextBox1.Text = "Cent cinquante euros - 150 €"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(16, 90)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(50, 16)
        Me.Label131.TabIndex = 74
        Me.Label131.Text = "Aperçu"
        '
        'Button3
        '
        Me.Button3.AccessibleName = "Choix de la police"
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(19, 30)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(243, 35)
        Me.Button3.TabIndex = 72
        Me.Button3.Text = "Choisir ..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleName = "Valider les changements"
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(336, 490)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(301, 36)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "&Ok"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AccessibleName = "Rétablir les valeurs par défaut"
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.Button4.Location = New System.Drawing.Point(28, 490)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(284, 36)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "&Rétablir les valeurs par défaut"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button15)
        Me.GroupBox9.Controls.Add(Me.TextCentimePluriel)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.TextMonnaiePluriel)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.TextCentimeSing)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.TextMonnaieSing)
        Me.GroupBox9.Controls.Add(Me.Label34)
        Me.GroupBox9.Location = New System.Drawing.Point(28, 239)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(284, 233)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Format monétaire"
        '
        'Button15
        '
        Me.Button15.AccessibleName = "Rétablir le format monétaire par défaut : euros et centimes."
        Me.Button15.Location = New System.Drawing.Point(216, 210)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(69, 23)
        Me.Button15.TabIndex = 77
        Me.Button15.Text = "Défaut"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextCentimePluriel
        '
        Me.TextCentimePluriel.AccessibleName = "Centime, au pluriel"
        Me.TextCentimePluriel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCentimePluriel.Location = New System.Drawing.Point(145, 151)
        Me.TextCentimePluriel.MaxLength = 15
        Me.TextCentimePluriel.Name = "TextCentimePluriel"
        Me.TextCentimePluriel.Size = New System.Drawing.Size(107, 22)
        Me.TextCentimePluriel.TabIndex = 69
        Me.TextCentimePluriel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(6, 157)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 16)
        Me.Label36.TabIndex = 68
        Me.Label36.Text = "Centime pluriel"
        '
        'TextMonnaiePluriel
        '
        Me.TextMonnaiePluriel.AccessibleName = "Monnaie, au pluriel"
        Me.TextMonnaiePluriel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMonnaiePluriel.Location = New System.Drawing.Point(145, 110)
        Me.TextMonnaiePluriel.MaxLength = 15
        Me.TextMonnaiePluriel.Name = "TextMonnaiePluriel"
        Me.TextMonnaiePluriel.Size = New System.Drawing.Size(107, 22)
        Me.TextMonnaiePluriel.TabIndex = 67
        Me.TextMonnaiePluriel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(6, 116)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(98, 16)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "Monnaie pluriel"
        '
        'TextCentimeSing
        '
        Me.TextCentimeSing.AccessibleName = "Centime, au singulier"
        Me.TextCentimeSing.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextCentimeSing.Location = New System.Drawing.Point(145, 71)
        Me.TextCentimeSing.MaxLength = 15
        Me.TextCentimeSing.Name = "TextCentimeSing"
        Me.TextCentimeSing.Size = New System.Drawing.Size(107, 22)
        Me.TextCentimeSing.TabIndex = 65
        Me.TextCentimeSing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(4, 77)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(109, 16)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "Centime singulier"
        '
        'TextMonnaieSing
        '
        Me.TextMonnaieSing.AccessibleName = "Monnaie, au singulier, (utilisé pour remplir les chèques)  "
        Me.TextMonnaieSing.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextMonnaieSing.Location = New System.Drawing.Point(145, 31)
        Me.TextMonnaieSing.MaxLength = 15
        Me.TextMonnaieSing.Name = "TextMonnaieSing"
        Me.TextMonnaieSing.Size = New System.Drawing.Size(107, 22)
        Me.TextMonnaieSing.TabIndex = 63
        Me.TextMonnaieSing.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(4, 37)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(112, 16)
        Me.Label34.TabIndex = 62
        Me.Label34.Text = "Monnaie singulier"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(102, 8)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(441, 30)
        Me.Button17.TabIndex = 9
        Me.Button17.Text = "Exporter / Importer l'ensemble des données"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'reglages
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(681, 561)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "reglages"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "reglages"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SommeLet1Longueur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SommeLet1Haut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SommeLet1Gauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.SommeLet2Haut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SommeLet2Gauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.SommeChiffresHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SommeChiffresGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DestinataireHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DestinataireGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.LieuHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LieuGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.DateHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.SignatureEch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.NumericUpDecalH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDecalV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.NumeroCompteGauche, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumeroCompteHaut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.TitulaireHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TitulaireGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.SignatureDosHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SignatureDosGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.Comment1Haut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment1Gauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.DateDosHaut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateDosGauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.Comment2Haut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Comment2Gauche, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.logoEch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.ExpEsp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Exp1g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Exp1h, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.DestEsp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dest1h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dest1g, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
