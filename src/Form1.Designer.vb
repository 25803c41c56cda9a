Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxVert As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHoriz As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonVert As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHoriz As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelDevise As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents CBNomTitulaire As System.Windows.Forms.ComboBox
    Friend WithEvents CBNumCompte As System.Windows.Forms.ComboBox
    Friend WithEvents LBNumCompte As System.Windows.Forms.TextBox
    Friend WithEvents CBNbCopies As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PrintDocumentDosDeChequePaysage As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocumentDosdeChequePortrait As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox4b As System.Windows.Forms.PictureBox
    Friend WithEvents CBNbCopies2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PrintPreviewControl2 As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label26 As System.Windows.Forms.Label

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FichierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NouveauToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OuvrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.EnregistrerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImprimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AperçuavantimpressionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéglageChèqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RèglagesDosDeChèquesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RèglagesEnveloppesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RéglagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PersonnaliserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoriqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoriqueDesChèquesImprimésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupprimerLhistoriqueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExporterImporterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImpressionEnMasseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SommaireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommanderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VersionComplèteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DévérToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContacterLauteurToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀproposdeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBanque = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextChiffre = New System.Windows.Forms.TextBox()
        Me.LabelDevise = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxSommeChiffre = New System.Windows.Forms.TextBox()
        Me.LabelOrdre = New System.Windows.Forms.Label()
        Me.ComboOrdre = New System.Windows.Forms.ComboBox()
        Me.LabelLieu = New System.Windows.Forms.Label()
        Me.ComboLieu = New System.Windows.Forms.ComboBox()
        Me.LabelDate = New System.Windows.Forms.Label()
        Me.TextDate = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Charger = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonVert = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHoriz = New System.Windows.Forms.RadioButton()
        Me.PictureBoxVert = New System.Windows.Forms.PictureBox()
        Me.PictureBoxHoriz = New System.Windows.Forms.PictureBox()
        Me.Aperçu = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.LBNumCompte = New System.Windows.Forms.TextBox()
        Me.CBNumCompte = New System.Windows.Forms.ComboBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.LBNomTitulaire = New System.Windows.Forms.TextBox()
        Me.CBNomTitulaire = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.LBDate = New System.Windows.Forms.TextBox()
        Me.TBDate = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.LBCommentaire1 = New System.Windows.Forms.TextBox()
        Me.TBComment1 = New System.Windows.Forms.TextBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.LBCommentaire2 = New System.Windows.Forms.TextBox()
        Me.TBComment2 = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4b = New System.Windows.Forms.PictureBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CBNbCopies = New System.Windows.Forms.NumericUpDown()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox10a = New System.Windows.Forms.CheckBox()
        Me.Label7b = New System.Windows.Forms.Label()
        Me.ComboBox2a = New System.Windows.Forms.ComboBox()
        Me.CheckBox10b = New System.Windows.Forms.CheckBox()
        Me.Label7c = New System.Windows.Forms.Label()
        Me.ComboBox2b = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboDest1 = New System.Windows.Forms.ComboBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboDest2 = New System.Windows.Forms.ComboBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboDest3 = New System.Windows.Forms.ComboBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboDest4 = New System.Windows.Forms.ComboBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboDest5 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBNbCopies2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5b = New System.Windows.Forms.PictureBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.PrintPreviewControl2 = New System.Windows.Forms.PrintPreviewControl()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.CheckBox21 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.CheckBox22 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.CheckBox23 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.CheckBox24 = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.CheckBox25 = New System.Windows.Forms.CheckBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.CheckBox26 = New System.Windows.Forms.CheckBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6b = New System.Windows.Forms.PictureBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.CheckBox27 = New System.Windows.Forms.CheckBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7b = New System.Windows.Forms.PictureBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CBNbCopies3 = New System.Windows.Forms.NumericUpDown()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.PrintPreviewControl1 = New System.Windows.Forms.PrintPreviewControl()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDocumentPaysage = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocumentPortrait = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocumentDosDeChequePaysage = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocumentDosdeChequePortrait = New System.Drawing.Printing.PrintDocument()
        Me.PrintEnveloppePaysage = New System.Drawing.Printing.PrintDocument()
        Me.PrintEnveloppePortrait = New System.Drawing.Printing.PrintDocument()
        Me.PrintPersonnalise = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxVert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxHoriz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBNbCopies, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBNbCopies2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CBNbCopies3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FichierToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HistoriqueToolStripMenuItem, Me.AideToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(860, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FichierToolStripMenuItem
        '
        Me.FichierToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NouveauToolStripMenuItem, Me.OuvrirToolStripMenuItem, Me.toolStripSeparator, Me.EnregistrerToolStripMenuItem, Me.toolStripSeparator1, Me.ImprimerToolStripMenuItem, Me.AperçuavantimpressionToolStripMenuItem, Me.toolStripSeparator2, Me.QuitterToolStripMenuItem})
        Me.FichierToolStripMenuItem.Name = "FichierToolStripMenuItem"
        Me.FichierToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.FichierToolStripMenuItem.Text = "&Fichier"
        '
        'NouveauToolStripMenuItem
        '
        Me.NouveauToolStripMenuItem.Name = "NouveauToolStripMenuItem"
        Me.NouveauToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NouveauToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.NouveauToolStripMenuItem.Text = "&Nouveau"
        '
        'OuvrirToolStripMenuItem
        '
        Me.OuvrirToolStripMenuItem.Name = "OuvrirToolStripMenuItem"
        Me.OuvrirToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OuvrirToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.OuvrirToolStripMenuItem.Text = "&Ouvrir..."
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(257, 6)
        '
        'EnregistrerToolStripMenuItem
        '
        Me.EnregistrerToolStripMenuItem.Name = "EnregistrerToolStripMenuItem"
        Me.EnregistrerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.EnregistrerToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.EnregistrerToolStripMenuItem.Text = "&Enregistrer..."
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(257, 6)
        '
        'ImprimerToolStripMenuItem
        '
        Me.ImprimerToolStripMenuItem.Name = "ImprimerToolStripMenuItem"
        Me.ImprimerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ImprimerToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ImprimerToolStripMenuItem.Text = "&Imprimer"
        '
        'AperçuavantimpressionToolStripMenuItem
        '
        Me.AperçuavantimpressionToolStripMenuItem.Name = "AperçuavantimpressionToolStripMenuItem"
        Me.AperçuavantimpressionToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AperçuavantimpressionToolStripMenuItem.Text = "Aperçu a&vant impression"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(257, 6)
        '
        'QuitterToolStripMenuItem
        '
        Me.QuitterToolStripMenuItem.Name = "QuitterToolStripMenuItem"
        Me.QuitterToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.QuitterToolStripMenuItem.Text = "&Quitter"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RéglageChèqueToolStripMenuItem, Me.RèglagesDosDeChèquesToolStripMenuItem, Me.RèglagesEnveloppesToolStripMenuItem, Me.RéglagesToolStripMenuItem, Me.ToolStripMenuItem3, Me.PersonnaliserToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'RéglageChèqueToolStripMenuItem
        '
        Me.RéglageChèqueToolStripMenuItem.Name = "RéglageChèqueToolStripMenuItem"
        Me.RéglageChèqueToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RéglageChèqueToolStripMenuItem.Text = "Réglages du chèque..."
        '
        'RèglagesDosDeChèquesToolStripMenuItem
        '
        Me.RèglagesDosDeChèquesToolStripMenuItem.Name = "RèglagesDosDeChèquesToolStripMenuItem"
        Me.RèglagesDosDeChèquesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RèglagesDosDeChèquesToolStripMenuItem.Text = "Réglages du dos de chèque..."
        '
        'RèglagesEnveloppesToolStripMenuItem
        '
        Me.RèglagesEnveloppesToolStripMenuItem.Name = "RèglagesEnveloppesToolStripMenuItem"
        Me.RèglagesEnveloppesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RèglagesEnveloppesToolStripMenuItem.Text = "Réglages des enveloppes..."
        '
        'RéglagesToolStripMenuItem
        '
        Me.RéglagesToolStripMenuItem.Name = "RéglagesToolStripMenuItem"
        Me.RéglagesToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RéglagesToolStripMenuItem.Text = "Réglages généraux..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(257, 6)
        '
        'PersonnaliserToolStripMenuItem
        '
        Me.PersonnaliserToolStripMenuItem.Name = "PersonnaliserToolStripMenuItem"
        Me.PersonnaliserToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PersonnaliserToolStripMenuItem.Text = "&Personnaliser"
        '
        'HistoriqueToolStripMenuItem
        '
        Me.HistoriqueToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HistoriqueDesChèquesImprimésToolStripMenuItem, Me.SupprimerLhistoriqueToolStripMenuItem, Me.ToolStripSeparator3, Me.ExporterImporterToolStripMenuItem, Me.ToolStripMenuItem1, Me.ImpressionEnMasseToolStripMenuItem})
        Me.HistoriqueToolStripMenuItem.Name = "HistoriqueToolStripMenuItem"
        Me.HistoriqueToolStripMenuItem.Size = New System.Drawing.Size(87, 20)
        Me.HistoriqueToolStripMenuItem.Text = "&Historique"
        '
        'HistoriqueDesChèquesImprimésToolStripMenuItem
        '
        Me.HistoriqueDesChèquesImprimésToolStripMenuItem.Name = "HistoriqueDesChèquesImprimésToolStripMenuItem"
        Me.HistoriqueDesChèquesImprimésToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.HistoriqueDesChèquesImprimésToolStripMenuItem.Text = "Historique des chèques imprimés..."
        '
        'SupprimerLhistoriqueToolStripMenuItem
        '
        Me.SupprimerLhistoriqueToolStripMenuItem.Name = "SupprimerLhistoriqueToolStripMenuItem"
        Me.SupprimerLhistoriqueToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SupprimerLhistoriqueToolStripMenuItem.Text = "Supprimer l'historique"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(257, 6)
        '
        'ExporterImporterToolStripMenuItem
        '
        Me.ExporterImporterToolStripMenuItem.Name = "ExporterImporterToolStripMenuItem"
        Me.ExporterImporterToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ExporterImporterToolStripMenuItem.Text = "Exporter / Importer..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(257, 6)
        '
        'ImpressionEnMasseToolStripMenuItem
        '
        Me.ImpressionEnMasseToolStripMenuItem.Name = "ImpressionEnMasseToolStripMenuItem"
        Me.ImpressionEnMasseToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ImpressionEnMasseToolStripMenuItem.Text = "Impression en masse..."
        '
        'AideToolStripMenuItem
        '
        Me.AideToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SommaireToolStripMenuItem, Me.CommanderToolStripMenuItem, Me.VersionComplèteToolStripMenuItem, Me.DévérToolStripMenuItem, Me.ContacterLauteurToolStripMenuItem, Me.ToolStripMenuItem2, Me.toolStripSeparator5, Me.ÀproposdeToolStripMenuItem})
        Me.AideToolStripMenuItem.Name = "AideToolStripMenuItem"
        Me.AideToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.AideToolStripMenuItem.Text = "&Aide"
        '
        'SommaireToolStripMenuItem
        '
        Me.SommaireToolStripMenuItem.Name = "SommaireToolStripMenuItem"
        Me.SommaireToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SommaireToolStripMenuItem.Text = "&Sommaire"
        '
        'CommanderToolStripMenuItem
        '
        Me.CommanderToolStripMenuItem.Name = "CommanderToolStripMenuItem"
        Me.CommanderToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CommanderToolStripMenuItem.Text = "Commander"
        '
        'VersionComplèteToolStripMenuItem
        '
        Me.VersionComplèteToolStripMenuItem.Name = "VersionComplèteToolStripMenuItem"
        Me.VersionComplèteToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.VersionComplèteToolStripMenuItem.Text = "Version complète"
        '
        'DévérToolStripMenuItem
        '
        Me.DévérToolStripMenuItem.Name = "DévérToolStripMenuItem"
        Me.DévérToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.DévérToolStripMenuItem.Text = "Déverrouiller..."
        '
        'ContacterLauteurToolStripMenuItem
        '
        Me.ContacterLauteurToolStripMenuItem.Name = "ContacterLauteurToolStripMenuItem"
        Me.ContacterLauteurToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ContacterLauteurToolStripMenuItem.Text = "Contacter l'auteur"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(260, 22)
        Me.ToolStripMenuItem2.Text = "Site internet"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(257, 6)
        '
        'ÀproposdeToolStripMenuItem
        '
        Me.ÀproposdeToolStripMenuItem.Name = "ÀproposdeToolStripMenuItem"
        Me.ÀproposdeToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ÀproposdeToolStripMenuItem.Text = "À &propos de..."
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(6, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(848, 362)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBanque)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.TextChiffre)
        Me.TabPage1.Controls.Add(Me.LabelDevise)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.TextBoxSommeChiffre)
        Me.TabPage1.Controls.Add(Me.LabelOrdre)
        Me.TabPage1.Controls.Add(Me.ComboOrdre)
        Me.TabPage1.Controls.Add(Me.LabelLieu)
        Me.TabPage1.Controls.Add(Me.ComboLieu)
        Me.TabPage1.Controls.Add(Me.LabelDate)
        Me.TabPage1.Controls.Add(Me.TextDate)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Charger)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.Aperçu)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button23)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button5)
        Me.TabPage1.Controls.Add(Me.Button6)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(840, 336)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Chèque"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.LBNumCompte)
        Me.TabPage2.Controls.Add(Me.CBNumCompte)
        Me.TabPage2.Controls.Add(Me.CheckBox3)
        Me.TabPage2.Controls.Add(Me.LBNomTitulaire)
        Me.TabPage2.Controls.Add(Me.CBNomTitulaire)
        Me.TabPage2.Controls.Add(Me.CheckBox4)
        Me.TabPage2.Controls.Add(Me.LBDate)
        Me.TabPage2.Controls.Add(Me.TBDate)
        Me.TabPage2.Controls.Add(Me.CheckBox5)
        Me.TabPage2.Controls.Add(Me.LBCommentaire1)
        Me.TabPage2.Controls.Add(Me.TBComment1)
        Me.TabPage2.Controls.Add(Me.CheckBox6)
        Me.TabPage2.Controls.Add(Me.LBCommentaire2)
        Me.TabPage2.Controls.Add(Me.TBComment2)
        Me.TabPage2.Controls.Add(Me.CheckBox7)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Controls.Add(Me.PictureBox4b)
        Me.TabPage2.Controls.Add(Me.Button8)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.CBNbCopies)
        Me.TabPage2.Controls.Add(Me.Button9)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.Button7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(840, 336)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dos du chèque"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.ComboBox3)
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.CBNbCopies2)
        Me.TabPage3.Controls.Add(Me.CheckBox8)
        Me.TabPage3.Controls.Add(Me.PictureBox5)
        Me.TabPage3.Controls.Add(Me.PictureBox5b)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Button11)
        Me.TabPage3.Controls.Add(Me.Button14)
        Me.TabPage3.Controls.Add(Me.PrintPreviewControl2)
        Me.TabPage3.Controls.Add(Me.Button16)
        Me.TabPage3.Controls.Add(Me.Button17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(840, 336)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Enveloppe"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.CheckBox26)
        Me.TabPage4.Controls.Add(Me.PictureBox6)
        Me.TabPage4.Controls.Add(Me.PictureBox6b)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.CheckBox27)
        Me.TabPage4.Controls.Add(Me.PictureBox7)
        Me.TabPage4.Controls.Add(Me.PictureBox7b)
        Me.TabPage4.Controls.Add(Me.Button18)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.NumericUpDown1)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.CBNbCopies3)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Button19)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(840, 336)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Imp. personnalisée"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Banque :"
        '
        'ComboBanque
        '
        Me.ComboBanque.Items.AddRange(New Object() {"Caisse d'épargne", "La Banque Postale", "Crédit Agricole", "LCL", "BNP PARIBAS", "Socièté Générale", "Crédit Mutuel", "CIC", "Banque Populaire", "Banque Courtois", "CESU (emp. service)", "Format adaptable 1", "Format adaptable 2"})
        Me.ComboBanque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBanque.FormattingEnabled = True
        Me.ComboBanque.Location = New System.Drawing.Point(130, 15)
        Me.ComboBanque.Name = "ComboBanque"
        Me.ComboBanque.Size = New System.Drawing.Size(230, 21)
        Me.ComboBanque.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Montant :"
        '
        'TextChiffre
        '
        Me.TextChiffre.Location = New System.Drawing.Point(130, 47)
        Me.TextChiffre.Name = "TextChiffre"
        Me.TextChiffre.Size = New System.Drawing.Size(120, 20)
        Me.TextChiffre.TabIndex = 3
        Me.TextChiffre.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelDevise
        '
        Me.LabelDevise.AutoSize = True
        Me.LabelDevise.Location = New System.Drawing.Point(256, 50)
        Me.LabelDevise.Name = "LabelDevise"
        Me.LabelDevise.TabIndex = 4
        Me.LabelDevise.Text = "€"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Somme en lettres :"
        '
        'TextBoxSommeChiffre
        '
        Me.TextBoxSommeChiffre.Location = New System.Drawing.Point(130, 77)
        Me.TextBoxSommeChiffre.Multiline = True
        Me.TextBoxSommeChiffre.Name = "TextBoxSommeChiffre"
        Me.TextBoxSommeChiffre.ReadOnly = True
        Me.TextBoxSommeChiffre.Size = New System.Drawing.Size(380, 46)
        Me.TextBoxSommeChiffre.TabIndex = 6
        Me.TextBoxSommeChiffre.TabStop = False
        '
        'LabelOrdre
        '
        Me.LabelOrdre.AutoSize = True
        Me.LabelOrdre.Location = New System.Drawing.Point(15, 137)
        Me.LabelOrdre.Name = "LabelOrdre"
        Me.LabelOrdre.TabIndex = 7
        Me.LabelOrdre.Text = "À l'ordre de :"
        '
        'ComboOrdre
        '
        Me.ComboOrdre.FormattingEnabled = True
        Me.ComboOrdre.Location = New System.Drawing.Point(130, 134)
        Me.ComboOrdre.Name = "ComboOrdre"
        Me.ComboOrdre.Size = New System.Drawing.Size(380, 21)
        Me.ComboOrdre.TabIndex = 8
        '
        'LabelLieu
        '
        Me.LabelLieu.AutoSize = True
        Me.LabelLieu.Location = New System.Drawing.Point(15, 169)
        Me.LabelLieu.Name = "LabelLieu"
        Me.LabelLieu.TabIndex = 9
        Me.LabelLieu.Text = "Lieu :"
        '
        'ComboLieu
        '
        Me.ComboLieu.FormattingEnabled = True
        Me.ComboLieu.Location = New System.Drawing.Point(130, 166)
        Me.ComboLieu.Name = "ComboLieu"
        Me.ComboLieu.Size = New System.Drawing.Size(230, 21)
        Me.ComboLieu.TabIndex = 10
        '
        'LabelDate
        '
        Me.LabelDate.AutoSize = True
        Me.LabelDate.Location = New System.Drawing.Point(15, 201)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.TabIndex = 11
        Me.LabelDate.Text = "Date :"
        '
        'TextDate
        '
        Me.TextDate.Location = New System.Drawing.Point(130, 198)
        Me.TextDate.Name = "TextDate"
        Me.TextDate.Size = New System.Drawing.Size(230, 20)
        Me.TextDate.TabIndex = 12
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(530, 15)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 13
        Me.CheckBox1.Text = "Imprimer la signature"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(530, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Signature imprimée sur le chèque")
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(530, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 90)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Charger
        '
        Me.Charger.Location = New System.Drawing.Point(530, 136)
        Me.Charger.Name = "Charger"
        Me.Charger.Size = New System.Drawing.Size(200, 26)
        Me.Charger.TabIndex = 16
        Me.Charger.Text = "Charger une signature..."
        Me.Charger.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButtonVert)
        Me.GroupBox8.Controls.Add(Me.RadioButtonHoriz)
        Me.GroupBox8.Controls.Add(Me.PictureBoxVert)
        Me.GroupBox8.Controls.Add(Me.PictureBoxHoriz)
        Me.GroupBox8.Location = New System.Drawing.Point(530, 172)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(290, 80)
        Me.GroupBox8.TabIndex = 17
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Sens d'impression du chèque"
        '
        'RadioButtonVert
        '
        Me.RadioButtonVert.AutoSize = True
        Me.RadioButtonVert.Location = New System.Drawing.Point(14, 24)
        Me.RadioButtonVert.Name = "RadioButtonVert"
        Me.RadioButtonVert.TabIndex = 0
        Me.RadioButtonVert.Text = "Verticale"
        Me.RadioButtonVert.UseVisualStyleBackColor = True
        '
        'RadioButtonHoriz
        '
        Me.RadioButtonHoriz.AutoSize = True
        Me.RadioButtonHoriz.Location = New System.Drawing.Point(14, 50)
        Me.RadioButtonHoriz.Name = "RadioButtonHoriz"
        Me.RadioButtonHoriz.TabIndex = 1
        Me.RadioButtonHoriz.Text = "Horizontale"
        Me.RadioButtonHoriz.UseVisualStyleBackColor = True
        '
        'PictureBoxVert
        '
        Me.PictureBoxVert.BackColor = System.Drawing.Color.White
        Me.PictureBoxVert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxVert.Location = New System.Drawing.Point(210, 18)
        Me.PictureBoxVert.Name = "PictureBoxVert"
        Me.PictureBoxVert.Size = New System.Drawing.Size(34, 54)
        Me.PictureBoxVert.TabIndex = 2
        Me.PictureBoxVert.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxVert, "Chèque imprimé verticalement")
        '
        'PictureBoxHoriz
        '
        Me.PictureBoxHoriz.BackColor = System.Drawing.Color.White
        Me.PictureBoxHoriz.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxHoriz.Location = New System.Drawing.Point(200, 28)
        Me.PictureBoxHoriz.Name = "PictureBoxHoriz"
        Me.PictureBoxHoriz.Size = New System.Drawing.Size(54, 34)
        Me.PictureBoxHoriz.TabIndex = 3
        Me.PictureBoxHoriz.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxHoriz, "Chèque imprimé horizontalement")
        '
        'Aperçu
        '
        Me.Aperçu.Location = New System.Drawing.Point(15, 290)
        Me.Aperçu.Name = "Aperçu"
        Me.Aperçu.Size = New System.Drawing.Size(145, 30)
        Me.Aperçu.TabIndex = 18
        Me.Aperçu.Text = "Aperçu du chèque"
        Me.Aperçu.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(168, 290)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(145, 30)
        Me.Button4.TabIndex = 19
        Me.Button4.Text = "Imprimer le chèque"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(321, 290)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(145, 30)
        Me.Button3.TabIndex = 20
        Me.Button3.Text = "Actualiser l'aperçu"
        Me.Button3.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Button3, "Montrer le chèque dans l'aperçu ci-dessous")
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(474, 290)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(180, 30)
        Me.Button23.TabIndex = 21
        Me.Button23.Text = "Enregistrer dans l'historique"
        Me.Button23.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Button23, "Ajouter ce chèque à l'historique sans l'imprimer")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(662, 290)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 30)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Réglages du chèque..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(15, 255)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(95, 255)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 24
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(175, 255)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 25
        Me.Button6.Text = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(255, 255)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(15, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox2, "Imprimer cette ligne")
        '
        'LBNumCompte
        '
        Me.LBNumCompte.Location = New System.Drawing.Point(40, 15)
        Me.LBNumCompte.Name = "LBNumCompte"
        Me.LBNumCompte.Size = New System.Drawing.Size(170, 20)
        Me.LBNumCompte.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.LBNumCompte, "Libellé imprimé devant la valeur")
        '
        'CBNumCompte
        '
        Me.CBNumCompte.FormattingEnabled = True
        Me.CBNumCompte.Location = New System.Drawing.Point(220, 15)
        Me.CBNumCompte.Name = "CBNumCompte"
        Me.CBNumCompte.Size = New System.Drawing.Size(290, 21)
        Me.CBNumCompte.TabIndex = 2
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(15, 50)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 3
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox3, "Imprimer cette ligne")
        '
        'LBNomTitulaire
        '
        Me.LBNomTitulaire.Location = New System.Drawing.Point(40, 47)
        Me.LBNomTitulaire.Name = "LBNomTitulaire"
        Me.LBNomTitulaire.Size = New System.Drawing.Size(170, 20)
        Me.LBNomTitulaire.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.LBNomTitulaire, "Libellé imprimé devant la valeur")
        '
        'CBNomTitulaire
        '
        Me.CBNomTitulaire.FormattingEnabled = True
        Me.CBNomTitulaire.Location = New System.Drawing.Point(220, 47)
        Me.CBNomTitulaire.Name = "CBNomTitulaire"
        Me.CBNomTitulaire.Size = New System.Drawing.Size(290, 21)
        Me.CBNomTitulaire.TabIndex = 5
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(15, 82)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox4, "Imprimer cette ligne")
        '
        'LBDate
        '
        Me.LBDate.Location = New System.Drawing.Point(40, 79)
        Me.LBDate.Name = "LBDate"
        Me.LBDate.Size = New System.Drawing.Size(170, 20)
        Me.LBDate.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.LBDate, "Libellé imprimé devant la valeur")
        '
        'TBDate
        '
        Me.TBDate.Location = New System.Drawing.Point(220, 79)
        Me.TBDate.Name = "TBDate"
        Me.TBDate.Size = New System.Drawing.Size(290, 20)
        Me.TBDate.TabIndex = 8
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(15, 114)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 9
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox5, "Imprimer cette ligne")
        '
        'LBCommentaire1
        '
        Me.LBCommentaire1.Location = New System.Drawing.Point(40, 111)
        Me.LBCommentaire1.Name = "LBCommentaire1"
        Me.LBCommentaire1.Size = New System.Drawing.Size(170, 20)
        Me.LBCommentaire1.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.LBCommentaire1, "Libellé imprimé devant la valeur")
        '
        'TBComment1
        '
        Me.TBComment1.Location = New System.Drawing.Point(220, 111)
        Me.TBComment1.Name = "TBComment1"
        Me.TBComment1.Size = New System.Drawing.Size(290, 20)
        Me.TBComment1.TabIndex = 11
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(15, 146)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox6.TabIndex = 12
        Me.CheckBox6.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox6, "Imprimer cette ligne")
        '
        'LBCommentaire2
        '
        Me.LBCommentaire2.Location = New System.Drawing.Point(40, 143)
        Me.LBCommentaire2.Name = "LBCommentaire2"
        Me.LBCommentaire2.Size = New System.Drawing.Size(170, 20)
        Me.LBCommentaire2.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.LBCommentaire2, "Libellé imprimé devant la valeur")
        '
        'TBComment2
        '
        Me.TBComment2.Location = New System.Drawing.Point(220, 143)
        Me.TBComment2.Name = "TBComment2"
        Me.TBComment2.Size = New System.Drawing.Size(290, 20)
        Me.TBComment2.TabIndex = 14
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(15, 180)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 15
        Me.CheckBox7.Text = "Imprimer la signature"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(530, 15)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(200, 90)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox4, "Signature imprimée au dos")
        '
        'PictureBox4b
        '
        Me.PictureBox4b.Location = New System.Drawing.Point(530, 15)
        Me.PictureBox4b.Name = "PictureBox4b"
        Me.PictureBox4b.Size = New System.Drawing.Size(200, 90)
        Me.PictureBox4b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4b.TabIndex = 17
        Me.PictureBox4b.TabStop = False
        Me.PictureBox4b.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(530, 111)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(200, 26)
        Me.Button8.TabIndex = 18
        Me.Button8.Text = "Charger une signature..."
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(530, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Nombre d'exemplaires :"
        '
        'CBNbCopies
        '
        Me.CBNbCopies.Location = New System.Drawing.Point(670, 152)
        Me.CBNbCopies.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.CBNbCopies.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CBNbCopies.Name = "CBNbCopies"
        Me.CBNbCopies.Size = New System.Drawing.Size(60, 20)
        Me.CBNbCopies.TabIndex = 20
        Me.CBNbCopies.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(15, 290)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(145, 30)
        Me.Button9.TabIndex = 21
        Me.Button9.Text = "Aperçu du dos"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(168, 290)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(145, 30)
        Me.Button10.TabIndex = 22
        Me.Button10.Text = "Imprimer le dos"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(662, 290)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(160, 30)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "Réglages du dos..."
        Me.Button7.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox10a)
        Me.GroupBox1.Controls.Add(Me.Label7b)
        Me.GroupBox1.Controls.Add(Me.ComboBox2a)
        Me.GroupBox1.Controls.Add(Me.CheckBox10b)
        Me.GroupBox1.Controls.Add(Me.Label7c)
        Me.GroupBox1.Controls.Add(Me.ComboBox2b)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 142)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Expéditeur"
        '
        'CheckBox9
        '
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(12, 23)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox9.TabIndex = 0
        Me.CheckBox9.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox9, "Imprimer cette ligne")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(32, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Ligne 1"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(90, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(315, 21)
        Me.ComboBox1.TabIndex = 2
        '
        'CheckBox10
        '
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(12, 53)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox10, "Imprimer cette ligne")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(32, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Ligne 2"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(90, 50)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(315, 21)
        Me.ComboBox2.TabIndex = 5
        '
        'CheckBox10a
        '
        Me.CheckBox10a.Checked = True
        Me.CheckBox10a.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10a.Location = New System.Drawing.Point(12, 83)
        Me.CheckBox10a.Name = "CheckBox10a"
        Me.CheckBox10a.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10a.TabIndex = 6
        Me.CheckBox10a.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox10a, "Imprimer cette ligne")
        '
        'Label7b
        '
        Me.Label7b.AutoSize = True
        Me.Label7b.Location = New System.Drawing.Point(32, 83)
        Me.Label7b.Name = "Label7b"
        Me.Label7b.TabIndex = 7
        Me.Label7b.Text = "Ligne 3"
        '
        'ComboBox2a
        '
        Me.ComboBox2a.FormattingEnabled = True
        Me.ComboBox2a.Location = New System.Drawing.Point(90, 80)
        Me.ComboBox2a.Name = "ComboBox2a"
        Me.ComboBox2a.Size = New System.Drawing.Size(315, 21)
        Me.ComboBox2a.TabIndex = 8
        '
        'CheckBox10b
        '
        Me.CheckBox10b.Checked = True
        Me.CheckBox10b.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10b.Location = New System.Drawing.Point(12, 113)
        Me.CheckBox10b.Name = "CheckBox10b"
        Me.CheckBox10b.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox10b.TabIndex = 9
        Me.CheckBox10b.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox10b, "Imprimer cette ligne")
        '
        'Label7c
        '
        Me.Label7c.AutoSize = True
        Me.Label7c.Location = New System.Drawing.Point(32, 113)
        Me.Label7c.Name = "Label7c"
        Me.Label7c.TabIndex = 10
        Me.Label7c.Text = "Ligne 4"
        '
        'ComboBox2b
        '
        Me.ComboBox2b.FormattingEnabled = True
        Me.ComboBox2b.Location = New System.Drawing.Point(90, 110)
        Me.ComboBox2b.Name = "ComboBox2b"
        Me.ComboBox2b.Size = New System.Drawing.Size(315, 21)
        Me.ComboBox2b.TabIndex = 11
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ComboDest1)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.ComboDest2)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.ComboDest3)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ComboDest4)
        Me.GroupBox2.Controls.Add(Me.CheckBox15)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ComboDest5)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 152)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 172)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Destinataire"
        '
        'CheckBox11
        '
        Me.CheckBox11.Checked = True
        Me.CheckBox11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11.Location = New System.Drawing.Point(12, 23)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox11.TabIndex = 0
        Me.CheckBox11.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox11, "Imprimer cette ligne")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(32, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Ligne 1"
        '
        'ComboDest1
        '
        Me.ComboDest1.FormattingEnabled = True
        Me.ComboDest1.Location = New System.Drawing.Point(90, 20)
        Me.ComboDest1.Name = "ComboDest1"
        Me.ComboDest1.Size = New System.Drawing.Size(315, 21)
        Me.ComboDest1.TabIndex = 2
        '
        'CheckBox12
        '
        Me.CheckBox12.Checked = True
        Me.CheckBox12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12.Location = New System.Drawing.Point(12, 53)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox12.TabIndex = 3
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox12, "Imprimer cette ligne")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(32, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Ligne 2"
        '
        'ComboDest2
        '
        Me.ComboDest2.FormattingEnabled = True
        Me.ComboDest2.Location = New System.Drawing.Point(90, 50)
        Me.ComboDest2.Name = "ComboDest2"
        Me.ComboDest2.Size = New System.Drawing.Size(315, 21)
        Me.ComboDest2.TabIndex = 5
        '
        'CheckBox13
        '
        Me.CheckBox13.Checked = True
        Me.CheckBox13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox13.Location = New System.Drawing.Point(12, 83)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox13.TabIndex = 6
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox13, "Imprimer cette ligne")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(32, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Ligne 3"
        '
        'ComboDest3
        '
        Me.ComboDest3.FormattingEnabled = True
        Me.ComboDest3.Location = New System.Drawing.Point(90, 80)
        Me.ComboDest3.Name = "ComboDest3"
        Me.ComboDest3.Size = New System.Drawing.Size(315, 21)
        Me.ComboDest3.TabIndex = 8
        '
        'CheckBox14
        '
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(12, 113)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox14.TabIndex = 9
        Me.CheckBox14.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox14, "Imprimer cette ligne")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(32, 113)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Ligne 4"
        '
        'ComboDest4
        '
        Me.ComboDest4.FormattingEnabled = True
        Me.ComboDest4.Location = New System.Drawing.Point(90, 110)
        Me.ComboDest4.Name = "ComboDest4"
        Me.ComboDest4.Size = New System.Drawing.Size(315, 21)
        Me.ComboDest4.TabIndex = 11
        '
        'CheckBox15
        '
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(12, 143)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox15.TabIndex = 12
        Me.CheckBox15.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox15, "Imprimer cette ligne")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 143)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Ligne 5"
        '
        'ComboDest5
        '
        Me.ComboDest5.FormattingEnabled = True
        Me.ComboDest5.Location = New System.Drawing.Point(90, 140)
        Me.ComboDest5.Name = "ComboDest5"
        Me.ComboDest5.Size = New System.Drawing.Size(315, 21)
        Me.ComboDest5.TabIndex = 14
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(445, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Format :"
        '
        'ComboBox3
        '
        Me.ComboBox3.Items.AddRange(New Object() {"DL (220 x 110 mm)", "C6 (162 x 114 mm)", "C5 (229 x 162 mm)", "C4 (324 x 229 mm)", "C6/C5 (229 x 114 mm)"})
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(500, 9)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(165, 21)
        Me.ComboBox3.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(675, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Exemplaires :"
        '
        'CBNbCopies2
        '
        Me.CBNbCopies2.Location = New System.Drawing.Point(760, 9)
        Me.CBNbCopies2.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.CBNbCopies2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CBNbCopies2.Name = "CBNbCopies2"
        Me.CBNbCopies2.Size = New System.Drawing.Size(60, 20)
        Me.CBNbCopies2.TabIndex = 5
        Me.CBNbCopies2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(445, 40)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 6
        Me.CheckBox8.Text = "Imprimer le logo (cliquer sur le cadre pour le choisir)"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Location = New System.Drawing.Point(445, 64)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(125, 70)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 7
        Me.PictureBox5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox5, "Cliquer pour choisir le logo")
        '
        'PictureBox5b
        '
        Me.PictureBox5b.Location = New System.Drawing.Point(445, 64)
        Me.PictureBox5b.Name = "PictureBox5b"
        Me.PictureBox5b.Size = New System.Drawing.Size(125, 70)
        Me.PictureBox5b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5b.TabIndex = 8
        Me.PictureBox5b.TabStop = False
        Me.PictureBox5b.Visible = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(578, 64)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(122, 30)
        Me.Button13.TabIndex = 9
        Me.Button13.Text = "Aperçu de l'enveloppe"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(703, 64)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(122, 30)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Imprimer l'enveloppe"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(578, 100)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(122, 30)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "Actualiser l'aperçu"
        Me.Button11.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.Button11, "Montrer l'enveloppe dans l'aperçu ci-dessous")
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(703, 100)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(122, 30)
        Me.Button14.TabIndex = 12
        Me.Button14.Text = "Réglages enveloppe..."
        Me.Button14.UseVisualStyleBackColor = True
        '
        'PrintPreviewControl2
        '
        Me.PrintPreviewControl2.AutoZoom = True
        Me.PrintPreviewControl2.Location = New System.Drawing.Point(445, 140)
        Me.PrintPreviewControl2.Name = "PrintPreviewControl2"
        Me.PrintPreviewControl2.Size = New System.Drawing.Size(380, 184)
        Me.PrintPreviewControl2.TabIndex = 13
        Me.PrintPreviewControl2.TabStop = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(445, 300)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 14
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(525, 300)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 15
        Me.Button17.Text = "Button17"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox16)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox6)
        Me.GroupBox3.Controls.Add(Me.CheckBox17)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBox7)
        Me.GroupBox3.Controls.Add(Me.CheckBox18)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.CheckBox19)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.TextBox9)
        Me.GroupBox3.Controls.Add(Me.CheckBox20)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.TextBox10)
        Me.GroupBox3.Controls.Add(Me.CheckBox21)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.CheckBox22)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.CheckBox23)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.CheckBox24)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.CheckBox25)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(580, 196)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Champs du document"
        '
        'CheckBox16
        '
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(12, 25)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox16.TabIndex = 0
        Me.CheckBox16.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox16, "Imprimer ce champ")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(32, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Champ 1"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(92, 22)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(190, 20)
        Me.TextBox6.TabIndex = 2
        '
        'CheckBox17
        '
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(295, 25)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 3
        Me.CheckBox17.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox17, "Imprimer ce champ")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(315, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "Champ 2"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(375, 22)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(190, 20)
        Me.TextBox7.TabIndex = 5
        '
        'CheckBox18
        '
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(12, 59)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 6
        Me.CheckBox18.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox18, "Imprimer ce champ")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(32, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Champ 3"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(92, 56)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(190, 20)
        Me.TextBox8.TabIndex = 8
        '
        'CheckBox19
        '
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(295, 59)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox19.TabIndex = 9
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox19, "Imprimer ce champ")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(315, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "Champ 4"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(375, 56)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(190, 20)
        Me.TextBox9.TabIndex = 11
        '
        'CheckBox20
        '
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(12, 93)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox20.TabIndex = 12
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox20, "Imprimer ce champ")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(32, 93)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Champ 5"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(92, 90)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(190, 20)
        Me.TextBox10.TabIndex = 14
        '
        'CheckBox21
        '
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(295, 93)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox21.TabIndex = 15
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox21, "Imprimer ce champ")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(315, 93)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "Champ 6"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(375, 90)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(190, 20)
        Me.TextBox11.TabIndex = 17
        '
        'CheckBox22
        '
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(12, 127)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox22.TabIndex = 18
        Me.CheckBox22.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox22, "Imprimer ce champ")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(32, 127)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "Champ 7"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(92, 124)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(190, 20)
        Me.TextBox12.TabIndex = 20
        '
        'CheckBox23
        '
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(295, 127)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox23.TabIndex = 21
        Me.CheckBox23.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox23, "Imprimer ce champ")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(315, 127)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Champ 8"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(375, 124)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(190, 20)
        Me.TextBox13.TabIndex = 23
        '
        'CheckBox24
        '
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Location = New System.Drawing.Point(12, 161)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox24.TabIndex = 24
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox24, "Imprimer ce champ")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(32, 161)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 25
        Me.Label22.Text = "Champ 9"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(92, 158)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(190, 20)
        Me.TextBox14.TabIndex = 26
        '
        'CheckBox25
        '
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Location = New System.Drawing.Point(295, 161)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox25.TabIndex = 27
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.ToolTip1.SetToolTip(Me.CheckBox25, "Imprimer ce champ")
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(315, 161)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 28
        Me.Label23.Text = "Champ 10"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(375, 158)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(190, 20)
        Me.TextBox15.TabIndex = 29
        '
        'CheckBox26
        '
        Me.CheckBox26.AutoSize = True
        Me.CheckBox26.Location = New System.Drawing.Point(12, 212)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.TabIndex = 1
        Me.CheckBox26.Text = "Imprimer le logo 1"
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(12, 234)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(130, 70)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox6, "Logo 1")
        '
        'PictureBox6b
        '
        Me.PictureBox6b.Location = New System.Drawing.Point(12, 234)
        Me.PictureBox6b.Name = "PictureBox6b"
        Me.PictureBox6b.Size = New System.Drawing.Size(130, 70)
        Me.PictureBox6b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6b.TabIndex = 3
        Me.PictureBox6b.TabStop = False
        Me.PictureBox6b.Visible = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(150, 234)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(140, 26)
        Me.Button12.TabIndex = 4
        Me.Button12.Text = "Choisir le logo 1..."
        Me.Button12.UseVisualStyleBackColor = True
        '
        'CheckBox27
        '
        Me.CheckBox27.AutoSize = True
        Me.CheckBox27.Location = New System.Drawing.Point(295, 212)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.TabIndex = 5
        Me.CheckBox27.Text = "Imprimer le logo 2"
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(295, 234)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(130, 70)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox7, "Logo 2")
        '
        'PictureBox7b
        '
        Me.PictureBox7b.Location = New System.Drawing.Point(295, 234)
        Me.PictureBox7b.Name = "PictureBox7b"
        Me.PictureBox7b.Size = New System.Drawing.Size(130, 70)
        Me.PictureBox7b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7b.TabIndex = 7
        Me.PictureBox7b.TabStop = False
        Me.PictureBox7b.Visible = False
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(433, 234)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(140, 26)
        Me.Button18.TabIndex = 8
        Me.Button18.Text = "Choisir le logo 2..."
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(605, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Hauteur (mm) :"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(725, 11)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown1.TabIndex = 10
        Me.NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.ToolTip1.SetToolTip(Me.NumericUpDown1, "Hauteur de la feuille en millimètres")
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(605, 44)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "Largeur (mm) :"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(725, 41)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDown2.TabIndex = 12
        Me.NumericUpDown2.Value = New Decimal(New Integer() {150, 0, 0, 0})
        Me.ToolTip1.SetToolTip(Me.NumericUpDown2, "Largeur de la feuille en millimètres")
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(605, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 13
        Me.Label27.Text = "Exemplaires :"
        '
        'CBNbCopies3
        '
        Me.CBNbCopies3.Location = New System.Drawing.Point(725, 71)
        Me.CBNbCopies3.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.CBNbCopies3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CBNbCopies3.Name = "CBNbCopies3"
        Me.CBNbCopies3.Size = New System.Drawing.Size(70, 20)
        Me.CBNbCopies3.TabIndex = 14
        Me.CBNbCopies3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(605, 110)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(220, 30)
        Me.Button21.TabIndex = 15
        Me.Button21.Text = "Aperçu du document"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(605, 146)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(220, 30)
        Me.Button22.TabIndex = 16
        Me.Button22.Text = "Imprimer le document"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(605, 182)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(220, 30)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "Réglages du document..."
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(605, 300)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 23)
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Visible = False
        '
        'PrintPreviewControl1
        '
        Me.PrintPreviewControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintPreviewControl1.AutoZoom = True
        Me.PrintPreviewControl1.Location = New System.Drawing.Point(6, 398)
        Me.PrintPreviewControl1.Name = "PrintPreviewControl1"
        Me.PrintPreviewControl1.Size = New System.Drawing.Size(600, 236)
        Me.PrintPreviewControl1.TabIndex = 2
        Me.PrintPreviewControl1.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox23.BackColor = System.Drawing.Color.White
        Me.PictureBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Location = New System.Drawing.Point(624, 410)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(100, 70)
        Me.PictureBox23.TabIndex = 3
        Me.PictureBox23.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox23, "Impression en masse")
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.Location = New System.Drawing.Point(618, 484)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 30)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Impression en masse"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox20
        '
        Me.PictureBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox20.BackColor = System.Drawing.Color.White
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Location = New System.Drawing.Point(744, 410)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(100, 70)
        Me.PictureBox20.TabIndex = 5
        Me.PictureBox20.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox20, "Commander la version complète")
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.Location = New System.Drawing.Point(738, 484)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(112, 30)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Version complète"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox8
        '
        Me.PictureBox8.Location = New System.Drawing.Point(624, 600)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(642, 600)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox9.TabIndex = 8
        Me.PictureBox9.TabStop = False
        Me.PictureBox9.Visible = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(660, 600)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox10.TabIndex = 9
        Me.PictureBox10.TabStop = False
        Me.PictureBox10.Visible = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Location = New System.Drawing.Point(678, 600)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox11.TabIndex = 10
        Me.PictureBox11.TabStop = False
        Me.PictureBox11.Visible = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(696, 600)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox12.TabIndex = 11
        Me.PictureBox12.TabStop = False
        Me.PictureBox12.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(714, 600)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox13.TabIndex = 12
        Me.PictureBox13.TabStop = False
        Me.PictureBox13.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(732, 600)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox14.TabIndex = 13
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(750, 600)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox15.TabIndex = 14
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Location = New System.Drawing.Point(768, 600)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox16.TabIndex = 15
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(786, 600)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox17.TabIndex = 16
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(804, 600)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox18.TabIndex = 17
        Me.PictureBox18.TabStop = False
        Me.PictureBox18.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(822, 600)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox19.TabIndex = 18
        Me.PictureBox19.TabStop = False
        Me.PictureBox19.Visible = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(624, 600)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox21.TabIndex = 19
        Me.PictureBox21.TabStop = False
        Me.PictureBox21.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        Me.OpenFileDialog1.Filter = "Images|*.bmp;*.jpg;*.jpeg;*.gif;*.png|Tous les fichiers|*.*"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = ""
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 640)
        Me.Controls.Add(Me.PictureBox21)
        Me.Controls.Add(Me.PictureBox19)
        Me.Controls.Add(Me.PictureBox18)
        Me.Controls.Add(Me.PictureBox17)
        Me.Controls.Add(Me.PictureBox16)
        Me.Controls.Add(Me.PictureBox15)
        Me.Controls.Add(Me.PictureBox14)
        Me.Controls.Add(Me.PictureBox13)
        Me.Controls.Add(Me.PictureBox12)
        Me.Controls.Add(Me.PictureBox11)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.PictureBox20)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.PictureBox23)
        Me.Controls.Add(Me.PrintPreviewControl1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chèque Express"
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBNbCopies3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBNbCopies2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CBNbCopies, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxHoriz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxVert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
