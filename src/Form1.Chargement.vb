' Prepares the main window at startup. It first checks the licence and trial state, then restores
' the user's saved choices from per-user settings (GetSetting) into the combo boxes, check boxes,
' pictures, print options, printer and font. On first run it copies the bundled cheque-batch
' folder and the history database into the local application data folder. The load handler also
' sets class-level values used outside the method: STATUTLICENCE (1 at start, 3 when licensed, 2
' when the trial has expired), the currency words, the print offsets, IMPRIMANTE, FONTCHOISIE and
' the database connection string CNXSTRING. Button3 formats the cheque in landscape and hands that
' document to the preview control.
Imports System.IO
Imports System.Net
Imports System.Web
Imports Newtonsoft.Json
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form loads, before it is shown, so every control it fills already exists
    ''' but nothing has been drawn yet.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Sets the protocol process-wide, so any web request made later in the session, including
        ' one made from this handler, negotiates TLS 1.2.
        Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

        Dim ecran800x600_X As Long
        Dim ecran800x600_Y As Long

        ecran800x600_X = Screen.PrimaryScreen.Bounds.Width
        ecran800x600_Y = Screen.PrimaryScreen.Bounds.Height

        ' Only an exact 800x600 primary screen triggers this: the form is stretched to the full
        ' screen height and pinned to the top edge at x = 36, so it fits without scrolling.
        If ecran800x600_X = 800 And ecran800x600_Y = 600 Then
            Me.Height = Screen.PrimaryScreen.Bounds.Height
            Me.Location = New Point(36, 0)
        End If

        Dim AppData1 As String
        AppData1 = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

        ' The bundled LotsDeCheques folder is copied only when the destination folder is missing,
        ' so batches the user has already saved are never overwritten; CopyDirectory is called
        ' with overwrite set to False.
        If Not My.Computer.FileSystem.DirectoryExists(AppData1 & "\Cheque-Express\LotsDeCheques") Then
            My.Computer.FileSystem.CopyDirectory(My.Application.Info.DirectoryPath & "\LotsDeCheques", AppData1 & "\Cheque-Express\LotsDeCheques", False)
        End If
        Dim ENREGISTREMENT_CHEQUES_DIR As String
        ENREGISTREMENT_CHEQUES_DIR = AR

        Dim numLICENCE1 As String
        Dim numLICENCE2 As String = ""
        Dim COMPTEUR_FIC As String = ""
        STATUTLICENCE = 1
        Dim monFichier As Short

        Dim appdata2 As String
        monFichier = FreeFile()
        appdata2 = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        Dim repertoire As String
        If Not My.Computer.FileSystem.DirectoryExists(appdata2 & "\System") Then
            Dim dossierSysteme As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(appdata2)
            dossierSysteme.CreateSubdirectory("System")
        End If
        repertoire = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\System"
        ' Assembly.ini is opened as a random-access file with 15-byte records. Record 4 holds the
        ' licence number and record 6 holds a load counter; an empty or missing file leaves both
        ' strings empty.
        numLICENCE1 = repertoire & "\Assembly.ini"

        FileOpen(monFichier, numLICENCE1, OpenMode.Random, , , 15)
        If Not EOF(monFichier) Then
            FileGet(monFichier, numLICENCE2, 4)
            FileGet(monFichier, COMPTEUR_FIC, 6)
        End If
        FileClose(monFichier)

        Dim INCREMENTATION_JOURS As Double
        Dim DIVISE As Short

        Dim SAVENUMLICENCE_APPSETTINGS As String
        Dim SAVEINCREMENTATIONJOUR_APPSETTINGS As String
        ' FLC holds the machine number that the licence number is checked against. It stays "0"
        ' until the trial branch below generates it.
        SAVENUMLICENCE_APPSETTINGS = GetSetting("ListView", "Process", "FLC", "0")

        SAVEINCREMENTATIONJOUR_APPSETTINGS = GetSetting("ListView", "Process", "TFT", "0")

        DIVISE = 138
        ' Each load adds 138 to the stored TFT value, so TFT divided by 138 equals the number of
        ' loads so far. For example, a stored 276 becomes 414, which gives a third load.
        INCREMENTATION_JOURS = Val(SAVEINCREMENTATIONJOUR_APPSETTINGS) + DIVISE
        SaveSetting("ListView", "Process", "TFT", INCREMENTATION_JOURS)

        Q2 = 27

        monFichier = FreeFile()
        FileOpen(monFichier, numLICENCE1, OpenMode.Random, , , 15)

        ' The file counter grows by 27 on each load, so COMPTEURFIC_NUM / 27 also counts loads. It
        ' is kept in step with the TFT count and later compared with it. An empty record 6 gives
        ' Val("") = 0, so the first load yields 27.
        COMPTEURFIC_NUM = Val(COMPTEUR_FIC) + Q2

        ' The new counter is written as record 6 with the same 15-byte record layout it was read
        ' from.
        FilePut(1, CStr(COMPTEURFIC_NUM), 6)
        FileClose(monFichier)

        Dim COMPUTING_LICENCEDEUX As Double
        ' The expected licence number is derived from FLC alone: the absolute integer parts of
        ' cos(FLC) and sin(FLC), each scaled by 1,000,000, plus the constant 28401586. It
        ' therefore changes whenever FLC changes.
        COMPUTING_LICENCEDEUX = Math.Abs(Int(Math.Cos(Val(SAVENUMLICENCE_APPSETTINGS)) * 1000000)) + Math.Abs(Int(Math.Sin(Val(SAVENUMLICENCE_APPSETTINGS)) * 1000000)) + 28401586

        Dim NUMLICENCE1CALCUL2 As Double
        Dim DRIVE_NAME As String
        Dim BASEBOARD_NAME As String
        Dim BASEBOARD_NAME_TRANS As String
        Dim DRIVE_NAME_TRANS As String

        ' A match between record 4 of Assembly.ini and the derived number switches the window to
        ' the full version. Any other value, including an empty record, falls into the trial
        ' branch.
        If Val(numLICENCE2) = COMPUTING_LICENCEDEUX Then

            ComboBanque.Tag = 1


            Me.Text = "Chèque Express - Version Complète"
            DévérToolStripMenuItem.Enabled = False
            STATUTLICENCE = 3


            If VCOMP = True Then

            Else
                ' EnvoyerPHP_END is called only when VCOMP is not True. When VCOMP is True,
                ' nothing further happens here.
                EnvoyerPHP_END()

            End If
        Else
            'Else on num alea
            If Val(SAVENUMLICENCE_APPSETTINGS) = 0 Then
                ' FLC is generated only once, when still 0. The sources are tried in order: the
                ' cleaned baseboard serial if it is longer than 4 characters, else the cleaned
                ' drive serial if it is longer than 4, else a random number. FDD records which
                ' source was used, with the prefix "Bi:" or "Di:", or the value "A".
                BASEBOARD_NAME = GetBaseBoardSerialNumber()
                BASEBOARD_NAME = Trim(BASEBOARD_NAME)
                BASEBOARD_NAME = Replace(BASEBOARD_NAME, " ", "")
                BASEBOARD_NAME = Replace(BASEBOARD_NAME, "_", "")
                ' The placeholder "SystemSerialNumber" is blanked, so it fails the length test and
                ' the drive serial is used instead.
                If BASEBOARD_NAME = "SystemSerialNumber" Then BASEBOARD_NAME = ""
                If BASEBOARD_NAME?.Length > 4 Then
                    SaveSetting("ListView", "Process", "FDD", "Bi:" & BASEBOARD_NAME)
                    BASEBOARD_NAME_TRANS = transform(BASEBOARD_NAME)
                    NUMLICENCE1CALCUL2 = Val(BASEBOARD_NAME_TRANS)
                Else
                    DRIVE_NAME = GetDriveSerialNumber()
                    DRIVE_NAME = Trim(DRIVE_NAME)
                    DRIVE_NAME = Replace(DRIVE_NAME, " ", "")
                    DRIVE_NAME = Replace(DRIVE_NAME, "_", "")
                    If DRIVE_NAME?.Length > 4 Then
                        SaveSetting("ListView", "Process", "FDD", "Di:" & DRIVE_NAME)
                        DRIVE_NAME_TRANS = transformDD(DRIVE_NAME)
                        NUMLICENCE1CALCUL2 = Val(DRIVE_NAME_TRANS)
                    Else
                        SaveSetting("ListView", "Process", "FDD", "A")
                        Randomize()
                        ' Rnd() lies in [0, 1), so the fallback is an eight-digit value from
                        ' 10000000 to 99999998.
                        NUMLICENCE1CALCUL2 = 10000000 + Int((89999999 * Rnd()))

                    End If
                End If

                SaveSetting("ListView", "Process", "FLC", NUMLICENCE1CALCUL2)
                ' These four settings only receive random values here; nothing in this handler
                ' reads them back.
                SaveSetting("ListView", "Process", "DRR", 1000000 + Int(8999999 * Rnd()))
                SaveSetting("ListView", "Process", "FRT", 100000000 + Int(899999 * Rnd()))
                SaveSetting("ListView", "Process", "GER", 20000000 + Int(899999 * Rnd()))
                SaveSetting("ListView", "Process", "FLL", 10000000 + Int(899999 * Rnd()))
            End If
            If CStr(11 - (INCREMENTATION_JOURS / DIVISE)) > 1 Then
                ' Remaining trials are 11 minus the load count. For example, a third load (TFT =
                ' 414, 414 / 138 = 3) shows "8 essais restants", and the singular form is used
                ' once the count is no longer above 1.
                Me.Text = "Chèque Express - Version d'évaluation - " & 11 - (INCREMENTATION_JOURS / DIVISE) & " essais restants"
            Else
                Me.Text = "Chèque Express - Version d'évaluation - " & 11 - (INCREMENTATION_JOURS / DIVISE) & " essai restant"

            End If
            ComboBanque.Tag = "0"

            ' The file counter and the settings counter must report the same number of loads. If
            ' either one is reset or edited on its own, the ratios differ and the trial is marked
            ' expired, with STATUTLICENCE = 2.
            If COMPTEURFIC_NUM / Q2 = INCREMENTATION_JOURS / DIVISE Then


            Else
                Me.Text = "Chèque Express -  période d'essai expirée"
                STATUTLICENCE = 2
            End If


            ' Independently of the match above, more than 10 loads by the file counter also
            ' expires the trial, which happens from the eleventh load on.
            If COMPTEURFIC_NUM / Q2 > 10 Then

                Me.Text = "Chèque Express -  période d'essai expirée"

                STATUTLICENCE = 2
            End If
        End If

        Dim numeroBanque As Short 'numéro de la banque

        ' The saved bank index defaults to 2. Assigning an index outside ComboBanque's item range
        ' makes SelectedIndex throw.
        numeroBanque = GetSetting("AppNames", "nsect", "BQ", "2")

        ComboBanque.SelectedIndex = numeroBanque


        Dim DateAujourdhui As Date  'déclaration de le variable date
        DateAujourdhui = DateTime.Now ' affectation de la date en question

        ' Both date fields get today's date in the current culture's long month form, for example
        ' "5 mars 2024" under French settings.
        TextDate.Text = DateAujourdhui.ToString("d MMMM yyyy")
        TBDate.Text = DateAujourdhui.ToString("d MMMM yyyy")


        Dim I As Integer
        Dim VEC_ORDRE(100) As String

        For I = 1 To 100

            ' Str() puts a leading space before a positive number, so the stored keys are " 1" to
            ' " 100". Empty slots are skipped, so gaps in the saved list produce no blank items.
            ' The "Last" key then restores the text that was last used, whether or not it is in
            ' the list.
            VEC_ORDRE(I) = GetSetting("AppNames", "nor", Str(I), "")
            If VEC_ORDRE(I) <> "" Then
                ComboOrdre.Items.Add(VEC_ORDRE(I))
            End If
        Next
        ComboOrdre.Text = GetSetting("AppNames", "nor", "Last", "")

        Dim VEC_LIEU(30) As String

        For I = 1 To 30

            ' The place list works the same way as the payee list but has only 30 slots.
            VEC_LIEU(I) = GetSetting("AppNames", "nli", Str(I), "")
            If VEC_LIEU(I) <> "" Then
                ComboLieu.Items.Add(VEC_LIEU(I))
            End If
        Next
        ComboLieu.Text = GetSetting("AppNames", "nli", "Last", "")

        Dim cheminImage As String

        cheminImage = GetSetting("AppNames", "ima", "ima", "")

        ' A saved logo path that no longer exists or is not a readable image is ignored silently,
        ' and both picture boxes keep whatever they held before.
        If cheminImage <> "" Then
            Try
                PictureBox1.Image = Image.FromFile(cheminImage)

                PictureBox4.Image = Image.FromFile(cheminImage)
            Catch ex As Exception
            End Try

        End If
        Dim CBimage As String

        CBimage = GetSetting("AppNames", "ima", "impima", "")
        If CBimage = "1" Then CheckBox1.Checked = True

        ' The currency symbol and the singular and plural unit words default to euro and centime;
        ' they are loaded here so they are available once the form is shown.
        SYMBOLEMONNAIE = GetSetting("AppNames", "gen", "sm", "€")
        LabelDevise.Text = SYMBOLEMONNAIE


        CARLIMITATION = GetSetting("AppNames", "gen", "cl", "***")

        MONNAIESING = GetSetting("AppNames", "gen", "mos", "euro")

        CENTIMESING = GetSetting("AppNames", "gen", "ces", "centime")

        MONNAIEPLUR = GetSetting("AppNames", "gen", "mop", "euros")
        CENTIMEPLUR = GetSetting("AppNames", "gen", "cep", "centimes")


        DECX = Val(GetSetting("AppNames", "gen", "decx", "0"))
        DECY = Val(GetSetting("AppNames", "gen", "decy", "0"))

        Dim LETCHEQVALUE As String = ""
        LETCHEQVALUE = GetSetting("AppNames", "gen", "LetCheq", "0")

        ' The extra cheque-letter offsets apply only when the LetCheq flag is "1". Otherwise they
        ' are forced to 0, so stale offsets from an earlier setup have no effect.
        If LETCHEQVALUE = "1" Then
            DECX_LETTRE_CHEQUE = Val(GetSetting("AppNames", "gen", "LetCheq-H", "0"))
            DECY_LETTRE_CHEQUE = Val(GetSetting("AppNames", "gen", "LetCheq-V", "0"))
        Else
            DECX_LETTRE_CHEQUE = 0
            DECY_LETTRE_CHEQUE = 0
        End If


        ' Vertical printing is the default. Exactly one of the two orientation pictures is
        ' visible, and its radio button is checked.
        IMPRESSIONVERTICALE = GetSetting("AppNames", "gen", "impv", "1")
        If IMPRESSIONVERTICALE = "1" Then
            PictureBoxVert.Visible = True
            PictureBoxHoriz.Visible = False
            RadioButtonVert.Checked = True
        Else
            PictureBoxVert.Visible = False
            PictureBoxHoriz.Visible = True
            RadioButtonHoriz.Checked = True
        End If


        Dim CPT As Integer
        Dim VEC_NUM_COMPTE(30) As String

        For CPT = 1 To 30

            ' Keys here are "nc 1" to "nc 30" because Str() inserts the leading space; the
            ' holder-name loop below uses "nomc 1" and so on in the same way.
            VEC_NUM_COMPTE(CPT) = GetSetting("AppNames", "dosc", "nc" & Str(CPT), "")
            If VEC_NUM_COMPTE(CPT) <> "" Then
                CBNumCompte.Items.Add(VEC_NUM_COMPTE(CPT))
            End If
        Next

        CBNumCompte.Text = GetSetting("AppNames", "dosc", "ncLast", "")

        Dim CPTT As Integer
        Dim VEC_NOM_TITULAIRE(30) As String

        For CPTT = 1 To 30

            VEC_NOM_TITULAIRE(CPTT) = GetSetting("AppNames", "dosc", "nomc" & Str(CPTT), "")
            If VEC_NOM_TITULAIRE(CPTT) <> "" Then
                CBNomTitulaire.Items.Add(VEC_NOM_TITULAIRE(CPTT))
            End If
        Next

        CBNomTitulaire.Text = GetSetting("AppNames", "dosc", "nomcLast", "")


        ' The caption labels can be renamed by the user; the French defaults apply until a custom
        ' caption is saved.
        LBNomTitulaire.Text = GetSetting("AppNames", "dosc", "lbnomc", "Titulaire :")
        LBNumCompte.Text = GetSetting("AppNames", "dosc", "lbnc", "Numéro de compte :")
        LBDate.Text = GetSetting("AppNames", "dosc", "lbdat", "Date :")
        LBCommentaire1.Text = GetSetting("AppNames", "dosc", "lbc1", "Commentaire 1 :")
        LBCommentaire2.Text = GetSetting("AppNames", "dosc", "lbc2", "Commentaire 2 :")


        Dim CASECOCHEE As String
        ' The account number, holder and date boxes default to checked ("1"); the two comments and
        ' the signature box default to unchecked.
        CASECOCHEE = GetSetting("AppNames", "dosc", "cbnumc", "1")
        If CASECOCHEE = "1" Then CheckBox2.Checked = True
        CASECOCHEE = GetSetting("AppNames", "dosc", "cbnomc", "1")
        If CASECOCHEE = "1" Then CheckBox3.Checked = True

        CASECOCHEE = GetSetting("AppNames", "dosc", "cbdat", "1")
        If CASECOCHEE = "1" Then CheckBox4.Checked = True

        CASECOCHEE = GetSetting("AppNames", "dosc", "cbc1", "0")
        If CASECOCHEE = "1" Then CheckBox5.Checked = True

        CASECOCHEE = GetSetting("AppNames", "dosc", "cbc2", "0")
        If CASECOCHEE = "1" Then CheckBox6.Checked = True

        CASECOCHEE = GetSetting("AppNames", "dosc", "cbsing", "0")
        If CASECOCHEE = "1" Then CheckBox7.Checked = True


        Dim numeroFormat As Short 'numéro du format d'enveloppe

        ' The envelope format index defaults to 0 and, like the bank index, throws if it lies
        ' outside ComboBox3's items.
        numeroFormat = GetSetting("AppNames", "PersoEnv", "for", "0")

        ComboBox3.SelectedIndex = numeroFormat
        Dim CPT4 As Integer
        Dim VECTCP1(30) As String
        Dim VECTCP2(30) As String
        Dim VECTCP2a(30) As String
        Dim VECTCP2b(30) As String
        Dim VECTDEST1(100) As String
        Dim VECTDEST2(100) As String
        Dim VECTDEST3(100) As String
        Dim VECTDEST4(100) As String
        Dim VECTDEST5(100) As String


        ' Four sender lists of 30 slots and five recipient lists of 100 slots are filled. The key
        ' is the prefix followed by Str(n), and empty slots are skipped.
        For CPT4 = 1 To 30

            VECTCP1(CPT4) = GetSetting("AppNames", "PersoEnv", "exp1" & Str(CPT4), "")
            If VECTCP1(CPT4) <> "" Then
                ComboBox1.Items.Add(VECTCP1(CPT4))
            End If

            VECTCP2(CPT4) = GetSetting("AppNames", "PersoEnv", "exp2" & Str(CPT4), "")
            If VECTCP2(CPT4) <> "" Then
                ComboBox2.Items.Add(VECTCP2(CPT4))
            End If

            VECTCP2a(CPT4) = GetSetting("AppNames", "PersoEnv", "exp3" & Str(CPT4), "")
            If VECTCP2a(CPT4) <> "" Then
                ComboBox2a.Items.Add(VECTCP2a(CPT4))
            End If

            VECTCP2b(CPT4) = GetSetting("AppNames", "PersoEnv", "exp4" & Str(CPT4), "")
            If VECTCP2b(CPT4) <> "" Then
                ComboBox2b.Items.Add(VECTCP2b(CPT4))
            End If
        Next

        For CPT4 = 1 To 100

            VECTDEST1(CPT4) = GetSetting("AppNames", "PersoEnv", "dest1" & Str(CPT4), "")
            If VECTDEST1(CPT4) <> "" Then
                ComboDest1.Items.Add(VECTDEST1(CPT4))
            End If

            VECTDEST2(CPT4) = GetSetting("AppNames", "PersoEnv", "dest2" & Str(CPT4), "")
            If VECTDEST2(CPT4) <> "" Then
                ComboDest2.Items.Add(VECTDEST2(CPT4))
            End If


            VECTDEST3(CPT4) = GetSetting("AppNames", "PersoEnv", "dest3" & Str(CPT4), "")
            If VECTDEST3(CPT4) <> "" Then
                ComboDest3.Items.Add(VECTDEST3(CPT4))
            End If


            VECTDEST4(CPT4) = GetSetting("AppNames", "PersoEnv", "dest4" & Str(CPT4), "")
            If VECTDEST4(CPT4) <> "" Then
                ComboDest4.Items.Add(VECTDEST4(CPT4))
            End If


            VECTDEST5(CPT4) = GetSetting("AppNames", "PersoEnv", "dest5" & Str(CPT4), "")
            If VECTDEST5(CPT4) <> "" Then
                ComboDest5.Items.Add(VECTDEST5(CPT4))
            End If

        Next

        ComboBox1.Text = GetSetting("AppNames", "PersoEnv", "e1Last", "")
        ComboBox2.Text = GetSetting("AppNames", "PersoEnv", "e2Last", "")
        ComboBox2a.Text = GetSetting("AppNames", "PersoEnv", "e3Last", "")
        ComboBox2b.Text = GetSetting("AppNames", "PersoEnv", "e4Last", "")
        ComboDest1.Text = GetSetting("AppNames", "PersoEnv", "d1Last", "")
        ComboDest2.Text = GetSetting("AppNames", "PersoEnv", "d2Last", "")
        ComboDest3.Text = GetSetting("AppNames", "PersoEnv", "d3Last", "")
        ComboDest4.Text = GetSetting("AppNames", "PersoEnv", "d4Last", "")
        ComboDest5.Text = GetSetting("AppNames", "PersoEnv", "d5Last", "")

        IMPRESSION_ENVELOPPE_VERTICALE = GetSetting("AppNames", "genenv", "impEnvVERT", "1")

        Dim image5 As String

        image5 = GetSetting("AppNames", "PersoEnv", "piclogo", "")

        If image5 <> "" Then
            Try
                ' As with the cheque logo, a missing or unreadable envelope logo is skipped
                ' without an error.
                PictureBox5.Image = Image.FromFile(image5)
            Catch ex As Exception
            End Try

        End If

        Dim CBimage5 As String

        CBimage5 = GetSetting("AppNames", "PersoEnv", "cblog", "1")
        If CBimage5 = "1" Then CheckBox8.Checked = True


        TextBox6.Text = GetSetting("AppNames", "pers", "c1", "")
        TextBox7.Text = GetSetting("AppNames", "pers", "c2", "")
        TextBox8.Text = GetSetting("AppNames", "pers", "c3", "")
        TextBox9.Text = GetSetting("AppNames", "pers", "c4", "")
        TextBox10.Text = GetSetting("AppNames", "pers", "c5", "")
        TextBox11.Text = GetSetting("AppNames", "pers", "c6", "")
        TextBox12.Text = GetSetting("AppNames", "pers", "c7", "")
        TextBox13.Text = GetSetting("AppNames", "pers", "c8", "")
        TextBox14.Text = GetSetting("AppNames", "pers", "c9", "")
        TextBox15.Text = GetSetting("AppNames", "pers", "c10", "")

        Dim CBimagepers As String

        CBimagepers = GetSetting("AppNames", "pers", "log2", "1")
        If CBimagepers = "1" Then CheckBox27.Checked = True

        CBimagepers = GetSetting("AppNames", "pers", "log1", "1")
        If CBimagepers = "1" Then CheckBox26.Checked = True

        Dim image6 As String

        image6 = GetSetting("AppNames", "pers", "piclogo1", "")

        If image6 <> "" Then
            Try
                PictureBox6.Image = Image.FromFile(image6)
            Catch ex As Exception
            End Try

        End If

        Dim image7 As String

        image7 = GetSetting("AppNames", "pers", "piclogo2", "")

        If image7 <> "" Then
            Try
                PictureBox7.Image = Image.FromFile(image7)
            Catch ex As Exception
            End Try

        End If

        ' The saved height and width are converted from text. Values outside each NumericUpDown's
        ' Minimum to Maximum range make the assignment throw.
        NumericUpDown1.Value = GetSetting("AppNames", "pers", "haut", "100")
        NumericUpDown2.Value = GetSetting("AppNames", "pers", "lar", "150")


        IMPRIMANTE = GetSetting("AppNames", "nsect", "IM", "")
        Dim imprimanteInstallee As Boolean = False
        Dim InstalledPrinter As String

        ' The saved printer is kept only if a printer with that exact name is still installed.
        ' Otherwise the system default printer is used, read from a new PrintDocument.
        If IMPRIMANTE <> "" Then
            For Each InstalledPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
                If InstalledPrinter = IMPRIMANTE Then
                    imprimanteInstallee = True
                End If
            Next
        End If
        If IMPRIMANTE = "" Or imprimanteInstallee = False Then
            Dim TROUVE_IMPRIMANTE_PAR_DEFAUT As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument()
            IMPRIMANTE = TROUVE_IMPRIMANTE_PAR_DEFAUT.PrinterSettings.PrinterName
        End If

        ' The print quality is read as a number with a default of -4.
        QUALITE_IMPRESSION = Val(GetSetting("AppNames", "nsect", "QI", "-4"))

        Dim FONTData As String
        FONTData = GetSetting("AppNames", "font", "nom", "")

        ' The font is stored as the invariant string form produced by Font's TypeConverter. An
        ' empty setting, a converter that cannot read strings, or a string that fails to parse all
        ' fall back to Arial 11.
        If FONTData <> "" Then
            ' Recreate the font.

            Dim fontconverter As System.ComponentModel.TypeConverter = System.ComponentModel.TypeDescriptor.GetConverter(GetType(Font))

            Try
                If fontconverter.CanConvertFrom(FONTData.GetType) Then
                    FONTCHOISIE = DirectCast(fontconverter.ConvertFromInvariantString(FONTData), Font)
                Else
                    FONTCHOISIE = New Font("arial", 11)
                End If

            Catch ex As Exception
                FONTCHOISIE = New Font("arial", 11)
            End Try
        Else
            FONTCHOISIE = New Font("arial", 11)
        End If

        ' Each centred-laser option is True only when its setting is exactly "1"; any other stored
        ' value means False.
        If GetSetting("AppNames", "gen", "laser_centraB", "0") = "1" Then
            LASERCENTRAL = True
        Else
            LASERCENTRAL = False
        End If
        If GetSetting("AppNames", "gen", "laser_centra_envB", "0") = "1" Then
            LASERCENTRAL_ENVELOPPES = True
        Else
            LASERCENTRAL_ENVELOPPES = False
        End If

        If GetSetting("AppNames", "gen", "laser_centra_persB", "0") = "1" Then
            LASERCENTRAL_IMPR_PERSOS = True
        Else
            LASERCENTRAL_IMPR_PERSOS = False
        End If


        Dim repertoireDonnees As String

        ' The Data folder and historique.mdb are created from the installed copy only when absent,
        ' so an existing history database is never replaced.
        If My.Computer.FileSystem.DirectoryExists(AppData1 & "\Cheque-Express\Data") Then
        Else
            Dim dossierLocal As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(AppData1)
            dossierLocal.CreateSubdirectory("Cheque-Express\Data")
        End If

        If My.Computer.FileSystem.FileExists(AppData1 & "\Cheque-Express\Data\historique.mdb") Then
        Else
            My.Computer.FileSystem.CopyFile(My.Application.Info.DirectoryPath & "\historique.mdb", AppData1 & "\Cheque-Express\Data\historique.mdb", False)
        End If


        repertoireDonnees = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\Cheque-Express\Data"
        ' The history database is opened through the Jet 4.0 OLE DB provider from the per-user
        ' Data folder set up just above.
        CNXSTRING = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & repertoireDonnees & "\historique.mdb"

        ' The secondary picture boxes are sized to match their primary counterparts after the
        ' images have been loaded.
        PictureBox2.Size = PictureBox1.Size
        PictureBox4b.Size = PictureBox4.Size
        PictureBox5b.Size = PictureBox5.Size

    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The landscape document, on the cheque's page, is handed to the preview, which redraws
        ' from that document.
        Format_Cheque(True)
        Montrer_Apercu(PrintPreviewControl1, PrintDocumentPaysage)
    End Sub
End Class
