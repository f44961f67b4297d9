Partial Class MenuHydro
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolMenu = New System.Windows.Forms.ToolStrip()
        Me.ToolCours = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripApropos = New System.Windows.Forms.ToolStripButton()
        Me.TabGene = New System.Windows.Forms.TabControl()
        Me.PanelAffTxt = New System.Windows.Forms.Panel()
        Me.Txt_1 = New System.Windows.Forms.RichTextBox()
        Me.BtRetourTxT = New System.Windows.Forms.Button()
        Me.TabPageDebit = New System.Windows.Forms.TabPage()
        Me.TabPageCollecteur = New System.Windows.Forms.TabPage()
        Me.TabFosse = New System.Windows.Forms.TabPage()
        Me.TabCaniveau = New System.Windows.Forms.TabPage()
        Me.GroupBoxMethode = New System.Windows.Forms.GroupBox()
        Me.RadioRation = New System.Windows.Forms.RadioButton()
        Me.RadioSuperF = New System.Windows.Forms.RadioButton()
        Me.BtAideBassin = New System.Windows.Forms.Button()
        Me.PictInfos = New System.Windows.Forms.PictureBox()
        Me.BtExemple1 = New System.Windows.Forms.Button()
        Me.BtExemple2 = New System.Windows.Forms.Button()
        Me.PanelCoefMontana = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextAMontana = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBMontana = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TxtMontaK = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TxtMontaU = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TxtMontaV = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TxtMontaW = New System.Windows.Forms.TextBox()
        Me.GroupBoxResult = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TextDebitCalcBassin = New System.Windows.Forms.TextBox()
        Me.BtDiamBassin = New System.Windows.Forms.Button()
        Me.BtAideBassinRetenu = New System.Windows.Forms.Button()
        Me.GroupDiamDon1 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextDébit2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextPente2 = New System.Windows.Forms.TextBox()
        Me.LabelCoef2 = New System.Windows.Forms.Label()
        Me.TextManning2 = New System.Windows.Forms.TextBox()
        Me.GroupBoxDiam = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextDiamIntMini = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextDiamRetenu = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextDebRetenu = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextVitesse2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextTaux2 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBoxFosse = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TxtLargFond = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TxtHtFosse = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TxtFruitBerg1 = New System.Windows.Forms.TextBox()
        Me.TxtFruitBerg2 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TxtPenteFosse = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TxtStricKfond1 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TxtStricKberge1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TxtStriKmoyen = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TxtSecHydro = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TxtPermMouil = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TxtRayHydro = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TxtVitesseFosse = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TxtDebitFosse = New System.Windows.Forms.TextBox()
        Me.PictFossCalc = New System.Windows.Forms.PictureBox()
        Me.PictFossAide = New System.Windows.Forms.PictureBox()
        Me.BtResultFosse = New System.Windows.Forms.Button()
        Me.BtDefautFosse = New System.Windows.Forms.Button()
        Me.BTstopFoss = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TxtLargCaniveau = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TxtHautCaniveau = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.TxtPenteCaniveau = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TxtKradierCaniveau = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TxtKbajoyerCaniveau = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TxtKmoyenCaniveau = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TxtSectCaniveau = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TxtPermCaniveau = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TxtRayCaniveau = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TxtVitesseCaniveau = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TxtDebitCaniveau = New System.Windows.Forms.TextBox()
        Me.BtResultCaniveau = New System.Windows.Forms.Button()
        Me.BtDefautCaniveau = New System.Windows.Forms.Button()
        Me.BtStopCaniveau = New System.Windows.Forms.Button()
        CType(Me.PictInfos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictFossCalc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictFossAide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolMenu.SuspendLayout()
        Me.TabGene.SuspendLayout()
        Me.PanelAffTxt.SuspendLayout()
        Me.TabPageDebit.SuspendLayout()
        Me.TabPageCollecteur.SuspendLayout()
        Me.TabFosse.SuspendLayout()
        Me.TabCaniveau.SuspendLayout()
        Me.GroupBoxMethode.SuspendLayout()
        Me.PanelCoefMontana.SuspendLayout()
        Me.GroupBoxResult.SuspendLayout()
        Me.GroupDiamDon1.SuspendLayout()
        Me.GroupBoxDiam.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBoxFosse.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolMenu
        '
        Me.ToolMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolCours, Me.ToolStripApropos})
        Me.ToolMenu.Location = New System.Drawing.Point(0, 0)
        Me.ToolMenu.Name = "ToolMenu"
        Me.ToolMenu.Size = New System.Drawing.Size(784, 25)
        Me.ToolMenu.TabIndex = 0
        Me.ToolMenu.Text = "ToolStrip1"
        '
        'ToolCours
        '
        Me.ToolCours.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolCours.Name = "ToolCours"
        Me.ToolCours.Size = New System.Drawing.Size(45, 22)
        Me.ToolCours.Text = "Cours"
        '
        'ToolStripApropos
        '
        Me.ToolStripApropos.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripApropos.Name = "ToolStripApropos"
        Me.ToolStripApropos.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripApropos.Text = "A propos"
        '
        'TabGene
        '
        Me.TabGene.Controls.Add(Me.TabPageDebit)
        Me.TabGene.Controls.Add(Me.TabPageCollecteur)
        Me.TabGene.Controls.Add(Me.TabFosse)
        Me.TabGene.Controls.Add(Me.TabCaniveau)
        Me.TabGene.Location = New System.Drawing.Point(0, 28)
        Me.TabGene.Name = "TabGene"
        Me.TabGene.SelectedIndex = 0
        Me.TabGene.Size = New System.Drawing.Size(784, 433)
        Me.TabGene.TabIndex = 1
        '
        'PanelAffTxt
        '
        Me.PanelAffTxt.Controls.Add(Me.BtRetourTxT)
        Me.PanelAffTxt.Controls.Add(Me.Txt_1)
        Me.PanelAffTxt.Location = New System.Drawing.Point(0, 28)
        Me.PanelAffTxt.Name = "PanelAffTxt"
        Me.PanelAffTxt.Size = New System.Drawing.Size(784, 433)
        Me.PanelAffTxt.TabIndex = 2
        Me.PanelAffTxt.Visible = False
        '
        'Txt_1
        '
        Me.Txt_1.Location = New System.Drawing.Point(5, 5)
        Me.Txt_1.Name = "Txt_1"
        Me.Txt_1.ReadOnly = True
        Me.Txt_1.Size = New System.Drawing.Size(774, 388)
        Me.Txt_1.TabIndex = 0
        '
        'BtRetourTxT
        '
        Me.BtRetourTxT.Location = New System.Drawing.Point(5, 400)
        Me.BtRetourTxT.Name = "BtRetourTxT"
        Me.BtRetourTxT.Size = New System.Drawing.Size(90, 25)
        Me.BtRetourTxT.TabIndex = 1
        Me.BtRetourTxT.Text = "Retour"
        '
        'TabPageDebit
        '
        Me.TabPageDebit.Controls.Add(Me.BtAideBassinRetenu)
        Me.TabPageDebit.Controls.Add(Me.BtDiamBassin)
        Me.TabPageDebit.Controls.Add(Me.GroupBoxResult)
        Me.TabPageDebit.Controls.Add(Me.PanelCoefMontana)
        Me.TabPageDebit.Controls.Add(Me.BtExemple2)
        Me.TabPageDebit.Controls.Add(Me.BtExemple1)
        Me.TabPageDebit.Controls.Add(Me.PictInfos)
        Me.TabPageDebit.Controls.Add(Me.BtAideBassin)
        Me.TabPageDebit.Controls.Add(Me.GroupBoxMethode)
        Me.TabPageDebit.Location = New System.Drawing.Point(4, 22)
        Me.TabPageDebit.Name = "TabPageDebit"
        Me.TabPageDebit.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageDebit.Size = New System.Drawing.Size(776, 407)
        Me.TabPageDebit.TabIndex = 0
        Me.TabPageDebit.Text = "Débit"
        '
        'TabPageCollecteur
        '
        Me.TabPageCollecteur.Controls.Add(Me.GroupBoxDiam)
        Me.TabPageCollecteur.Controls.Add(Me.GroupDiamDon1)
        Me.TabPageCollecteur.Location = New System.Drawing.Point(4, 22)
        Me.TabPageCollecteur.Name = "TabPageCollecteur"
        Me.TabPageCollecteur.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCollecteur.Size = New System.Drawing.Size(776, 407)
        Me.TabPageCollecteur.TabIndex = 1
        Me.TabPageCollecteur.Text = "Collecteur"
        '
        'TabFosse
        '
        Me.TabFosse.Controls.Add(Me.BTstopFoss)
        Me.TabFosse.Controls.Add(Me.BtDefautFosse)
        Me.TabFosse.Controls.Add(Me.BtResultFosse)
        Me.TabFosse.Controls.Add(Me.PictFossAide)
        Me.TabFosse.Controls.Add(Me.Panel1)
        Me.TabFosse.Location = New System.Drawing.Point(4, 22)
        Me.TabFosse.Name = "TabFosse"
        Me.TabFosse.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFosse.Size = New System.Drawing.Size(776, 407)
        Me.TabFosse.TabIndex = 2
        Me.TabFosse.Text = "Fossé"
        '
        'TabCaniveau
        '
        Me.TabCaniveau.Controls.Add(Me.BtStopCaniveau)
        Me.TabCaniveau.Controls.Add(Me.BtDefautCaniveau)
        Me.TabCaniveau.Controls.Add(Me.BtResultCaniveau)
        Me.TabCaniveau.Controls.Add(Me.Panel2)
        Me.TabCaniveau.Location = New System.Drawing.Point(4, 22)
        Me.TabCaniveau.Name = "TabCaniveau"
        Me.TabCaniveau.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCaniveau.Size = New System.Drawing.Size(776, 407)
        Me.TabCaniveau.TabIndex = 3
        Me.TabCaniveau.Text = "Caniveau"
        '
        'GroupBoxMethode
        '
        Me.GroupBoxMethode.Controls.Add(Me.RadioSuperF)
        Me.GroupBoxMethode.Controls.Add(Me.RadioRation)
        Me.GroupBoxMethode.Location = New System.Drawing.Point(10, 10)
        Me.GroupBoxMethode.Name = "GroupBoxMethode"
        Me.GroupBoxMethode.Size = New System.Drawing.Size(260, 70)
        Me.GroupBoxMethode.TabIndex = 0
        Me.GroupBoxMethode.Text = "Méthode"
        '
        'RadioRation
        '
        Me.RadioRation.AutoSize = True
        Me.RadioRation.Checked = True
        Me.RadioRation.Location = New System.Drawing.Point(10, 20)
        Me.RadioRation.Name = "RadioRation"
        Me.RadioRation.TabIndex = 0
        Me.RadioRation.TabStop = True
        Me.RadioRation.Text = "Méthode rationnelle"
        '
        'RadioSuperF
        '
        Me.RadioSuperF.AutoSize = True
        Me.RadioSuperF.Location = New System.Drawing.Point(10, 43)
        Me.RadioSuperF.Name = "RadioSuperF"
        Me.RadioSuperF.TabIndex = 1
        Me.RadioSuperF.Text = "Méthode superficielle"
        '
        'BtAideBassin
        '
        Me.BtAideBassin.Location = New System.Drawing.Point(280, 20)
        Me.BtAideBassin.Name = "BtAideBassin"
        Me.BtAideBassin.Size = New System.Drawing.Size(140, 25)
        Me.BtAideBassin.TabIndex = 1
        Me.BtAideBassin.Text = "Aide sur la méthode"
        '
        'PictInfos
        '
        Me.PictInfos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictInfos.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictInfos.Location = New System.Drawing.Point(430, 16)
        Me.PictInfos.Name = "PictInfos"
        Me.PictInfos.Size = New System.Drawing.Size(32, 32)
        Me.PictInfos.TabIndex = 2
        Me.PictInfos.TabStop = False
        '
        'BtExemple1
        '
        Me.BtExemple1.Location = New System.Drawing.Point(280, 55)
        Me.BtExemple1.Name = "BtExemple1"
        Me.BtExemple1.Size = New System.Drawing.Size(140, 25)
        Me.BtExemple1.TabIndex = 3
        Me.BtExemple1.Text = "Exemple rationnelle"
        '
        'BtExemple2
        '
        Me.BtExemple2.Location = New System.Drawing.Point(430, 55)
        Me.BtExemple2.Name = "BtExemple2"
        Me.BtExemple2.Size = New System.Drawing.Size(140, 25)
        Me.BtExemple2.TabIndex = 4
        Me.BtExemple2.Text = "Exemple superficielle"
        '
        'PanelCoefMontana
        '
        Me.PanelCoefMontana.Controls.Add(Me.TxtMontaW)
        Me.PanelCoefMontana.Controls.Add(Me.Label76)
        Me.PanelCoefMontana.Controls.Add(Me.TxtMontaV)
        Me.PanelCoefMontana.Controls.Add(Me.Label75)
        Me.PanelCoefMontana.Controls.Add(Me.TxtMontaU)
        Me.PanelCoefMontana.Controls.Add(Me.Label74)
        Me.PanelCoefMontana.Controls.Add(Me.TxtMontaK)
        Me.PanelCoefMontana.Controls.Add(Me.Label73)
        Me.PanelCoefMontana.Controls.Add(Me.TextBMontana)
        Me.PanelCoefMontana.Controls.Add(Me.Label2)
        Me.PanelCoefMontana.Controls.Add(Me.TextAMontana)
        Me.PanelCoefMontana.Controls.Add(Me.Label1)
        Me.PanelCoefMontana.Controls.Add(Me.Label77)
        Me.PanelCoefMontana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelCoefMontana.Location = New System.Drawing.Point(10, 95)
        Me.PanelCoefMontana.Name = "PanelCoefMontana"
        Me.PanelCoefMontana.Size = New System.Drawing.Size(560, 90)
        Me.PanelCoefMontana.TabIndex = 5
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(5, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Coefficients de Montana (a, b) et de Caquot (K, u, v, w)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "a :"
        '
        'TextAMontana
        '
        Me.TextAMontana.Location = New System.Drawing.Point(35, 30)
        Me.TextAMontana.Name = "TextAMontana"
        Me.TextAMontana.Size = New System.Drawing.Size(80, 20)
        Me.TextAMontana.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(185, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "b :"
        '
        'TextBMontana
        '
        Me.TextBMontana.Location = New System.Drawing.Point(215, 30)
        Me.TextBMontana.Name = "TextBMontana"
        Me.TextBMontana.Size = New System.Drawing.Size(80, 20)
        Me.TextBMontana.TabIndex = 4
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(365, 33)
        Me.Label73.Name = "Label73"
        Me.Label73.TabIndex = 5
        Me.Label73.Text = "K :"
        '
        'TxtMontaK
        '
        Me.TxtMontaK.Location = New System.Drawing.Point(395, 30)
        Me.TxtMontaK.Name = "TxtMontaK"
        Me.TxtMontaK.Size = New System.Drawing.Size(80, 20)
        Me.TxtMontaK.TabIndex = 6
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(5, 60)
        Me.Label74.Name = "Label74"
        Me.Label74.TabIndex = 7
        Me.Label74.Text = "u :"
        '
        'TxtMontaU
        '
        Me.TxtMontaU.Location = New System.Drawing.Point(35, 57)
        Me.TxtMontaU.Name = "TxtMontaU"
        Me.TxtMontaU.Size = New System.Drawing.Size(80, 20)
        Me.TxtMontaU.TabIndex = 8
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(185, 60)
        Me.Label75.Name = "Label75"
        Me.Label75.TabIndex = 9
        Me.Label75.Text = "v :"
        '
        'TxtMontaV
        '
        Me.TxtMontaV.Location = New System.Drawing.Point(215, 57)
        Me.TxtMontaV.Name = "TxtMontaV"
        Me.TxtMontaV.Size = New System.Drawing.Size(80, 20)
        Me.TxtMontaV.TabIndex = 10
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(365, 60)
        Me.Label76.Name = "Label76"
        Me.Label76.TabIndex = 11
        Me.Label76.Text = "w :"
        '
        'TxtMontaW
        '
        Me.TxtMontaW.Location = New System.Drawing.Point(395, 57)
        Me.TxtMontaW.Name = "TxtMontaW"
        Me.TxtMontaW.Size = New System.Drawing.Size(80, 20)
        Me.TxtMontaW.TabIndex = 12
        '
        'GroupBoxResult
        '
        Me.GroupBoxResult.Controls.Add(Me.TextDebitCalcBassin)
        Me.GroupBoxResult.Controls.Add(Me.Label42)
        Me.GroupBoxResult.Location = New System.Drawing.Point(10, 195)
        Me.GroupBoxResult.Name = "GroupBoxResult"
        Me.GroupBoxResult.Size = New System.Drawing.Size(560, 55)
        Me.GroupBoxResult.TabIndex = 6
        Me.GroupBoxResult.Text = "Résultat"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(10, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "Débit (m3/s) :"
        '
        'TextDebitCalcBassin
        '
        Me.TextDebitCalcBassin.Location = New System.Drawing.Point(200, 22)
        Me.TextDebitCalcBassin.Name = "TextDebitCalcBassin"
        Me.TextDebitCalcBassin.Size = New System.Drawing.Size(80, 20)
        Me.TextDebitCalcBassin.TabIndex = 1
        '
        'BtDiamBassin
        '
        Me.BtDiamBassin.Location = New System.Drawing.Point(10, 265)
        Me.BtDiamBassin.Name = "BtDiamBassin"
        Me.BtDiamBassin.Size = New System.Drawing.Size(180, 25)
        Me.BtDiamBassin.TabIndex = 7
        Me.BtDiamBassin.Text = "Diamètre du collecteur"
        '
        'BtAideBassinRetenu
        '
        Me.BtAideBassinRetenu.Location = New System.Drawing.Point(200, 265)
        Me.BtAideBassinRetenu.Name = "BtAideBassinRetenu"
        Me.BtAideBassinRetenu.Size = New System.Drawing.Size(180, 25)
        Me.BtAideBassinRetenu.TabIndex = 8
        Me.BtAideBassinRetenu.Text = "Méthode retenue"
        '
        'GroupDiamDon1
        '
        Me.GroupDiamDon1.Controls.Add(Me.TextManning2)
        Me.GroupDiamDon1.Controls.Add(Me.LabelCoef2)
        Me.GroupDiamDon1.Controls.Add(Me.TextPente2)
        Me.GroupDiamDon1.Controls.Add(Me.Label23)
        Me.GroupDiamDon1.Controls.Add(Me.TextDébit2)
        Me.GroupDiamDon1.Controls.Add(Me.Label22)
        Me.GroupDiamDon1.Location = New System.Drawing.Point(10, 10)
        Me.GroupDiamDon1.Name = "GroupDiamDon1"
        Me.GroupDiamDon1.Size = New System.Drawing.Size(380, 110)
        Me.GroupDiamDon1.TabIndex = 0
        Me.GroupDiamDon1.Text = "Données"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 25)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Débit (m3/s) :"
        '
        'TextDébit2
        '
        Me.TextDébit2.Location = New System.Drawing.Point(220, 22)
        Me.TextDébit2.Name = "TextDébit2"
        Me.TextDébit2.Size = New System.Drawing.Size(80, 20)
        Me.TextDébit2.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 52)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Pente (m/m) :"
        '
        'TextPente2
        '
        Me.TextPente2.Location = New System.Drawing.Point(220, 49)
        Me.TextPente2.Name = "TextPente2"
        Me.TextPente2.Size = New System.Drawing.Size(80, 20)
        Me.TextPente2.TabIndex = 3
        '
        'LabelCoef2
        '
        Me.LabelCoef2.AutoSize = True
        Me.LabelCoef2.Location = New System.Drawing.Point(10, 79)
        Me.LabelCoef2.Name = "LabelCoef2"
        Me.LabelCoef2.TabIndex = 4
        Me.LabelCoef2.Text = "Coefficient de Strickler :"
        '
        'TextManning2
        '
        Me.TextManning2.Location = New System.Drawing.Point(220, 76)
        Me.TextManning2.Name = "TextManning2"
        Me.TextManning2.Size = New System.Drawing.Size(80, 20)
        Me.TextManning2.TabIndex = 5
        '
        'GroupBoxDiam
        '
        Me.GroupBoxDiam.Controls.Add(Me.TextTaux2)
        Me.GroupBoxDiam.Controls.Add(Me.Label26)
        Me.GroupBoxDiam.Controls.Add(Me.TextVitesse2)
        Me.GroupBoxDiam.Controls.Add(Me.Label21)
        Me.GroupBoxDiam.Controls.Add(Me.TextDebRetenu)
        Me.GroupBoxDiam.Controls.Add(Me.Label20)
        Me.GroupBoxDiam.Controls.Add(Me.TextDiamRetenu)
        Me.GroupBoxDiam.Controls.Add(Me.Label19)
        Me.GroupBoxDiam.Controls.Add(Me.TextDiamIntMini)
        Me.GroupBoxDiam.Controls.Add(Me.Label18)
        Me.GroupBoxDiam.Location = New System.Drawing.Point(10, 130)
        Me.GroupBoxDiam.Name = "GroupBoxDiam"
        Me.GroupBoxDiam.Size = New System.Drawing.Size(380, 165)
        Me.GroupBoxDiam.TabIndex = 1
        Me.GroupBoxDiam.Text = "Résultats"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Diamètre intérieur mini (mm) :"
        '
        'TextDiamIntMini
        '
        Me.TextDiamIntMini.Location = New System.Drawing.Point(220, 22)
        Me.TextDiamIntMini.Name = "TextDiamIntMini"
        Me.TextDiamIntMini.Size = New System.Drawing.Size(80, 20)
        Me.TextDiamIntMini.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Diamètre retenu (mm) :"
        '
        'TextDiamRetenu
        '
        Me.TextDiamRetenu.Location = New System.Drawing.Point(220, 49)
        Me.TextDiamRetenu.Name = "TextDiamRetenu"
        Me.TextDiamRetenu.Size = New System.Drawing.Size(80, 20)
        Me.TextDiamRetenu.TabIndex = 3
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 79)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Débit à pleine section (m3/s) :"
        '
        'TextDebRetenu
        '
        Me.TextDebRetenu.Location = New System.Drawing.Point(220, 76)
        Me.TextDebRetenu.Name = "TextDebRetenu"
        Me.TextDebRetenu.Size = New System.Drawing.Size(80, 20)
        Me.TextDebRetenu.TabIndex = 5
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 106)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Vitesse à pleine section (m/s) :"
        '
        'TextVitesse2
        '
        Me.TextVitesse2.Location = New System.Drawing.Point(220, 103)
        Me.TextVitesse2.Name = "TextVitesse2"
        Me.TextVitesse2.Size = New System.Drawing.Size(80, 20)
        Me.TextVitesse2.TabIndex = 7
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 133)
        Me.Label26.Name = "Label26"
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "Taux de remplissage (%) :"
        '
        'TextTaux2
        '
        Me.TextTaux2.Location = New System.Drawing.Point(220, 130)
        Me.TextTaux2.Name = "TextTaux2"
        Me.TextTaux2.Size = New System.Drawing.Size(80, 20)
        Me.TextTaux2.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBoxFosse)
        Me.Panel1.Location = New System.Drawing.Point(10, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(580, 230)
        Me.Panel1.TabIndex = 0
        '
        'GroupBoxFosse
        '
        Me.GroupBoxFosse.Controls.Add(Me.TxtStricKberge1)
        Me.GroupBoxFosse.Controls.Add(Me.Label62)
        Me.GroupBoxFosse.Controls.Add(Me.TxtStricKfond1)
        Me.GroupBoxFosse.Controls.Add(Me.Label61)
        Me.GroupBoxFosse.Controls.Add(Me.TxtPenteFosse)
        Me.GroupBoxFosse.Controls.Add(Me.Label60)
        Me.GroupBoxFosse.Controls.Add(Me.TxtFruitBerg2)
        Me.GroupBoxFosse.Controls.Add(Me.TxtFruitBerg1)
        Me.GroupBoxFosse.Controls.Add(Me.Label59)
        Me.GroupBoxFosse.Controls.Add(Me.TxtHtFosse)
        Me.GroupBoxFosse.Controls.Add(Me.Label57)
        Me.GroupBoxFosse.Controls.Add(Me.TxtLargFond)
        Me.GroupBoxFosse.Controls.Add(Me.Label51)
        Me.GroupBoxFosse.Location = New System.Drawing.Point(0, 0)
        Me.GroupBoxFosse.Name = "GroupBoxFosse"
        Me.GroupBoxFosse.Size = New System.Drawing.Size(285, 220)
        Me.GroupBoxFosse.TabIndex = 0
        Me.GroupBoxFosse.Text = "Données"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 25)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Largeur au fond (m) :"
        '
        'TxtLargFond
        '
        Me.TxtLargFond.Location = New System.Drawing.Point(185, 22)
        Me.TxtLargFond.Name = "TxtLargFond"
        Me.TxtLargFond.Size = New System.Drawing.Size(80, 20)
        Me.TxtLargFond.TabIndex = 1
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 52)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Hauteur d'eau (m) :"
        '
        'TxtHtFosse
        '
        Me.TxtHtFosse.Location = New System.Drawing.Point(185, 49)
        Me.TxtHtFosse.Name = "TxtHtFosse"
        Me.TxtHtFosse.Size = New System.Drawing.Size(80, 20)
        Me.TxtHtFosse.TabIndex = 3
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(10, 79)
        Me.Label59.Name = "Label59"
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "Fruits des berges (H/V) :"
        '
        'TxtFruitBerg1
        '
        Me.TxtFruitBerg1.Location = New System.Drawing.Point(185, 76)
        Me.TxtFruitBerg1.Name = "TxtFruitBerg1"
        Me.TxtFruitBerg1.Size = New System.Drawing.Size(38, 20)
        Me.TxtFruitBerg1.TabIndex = 5
        '
        'TxtFruitBerg2
        '
        Me.TxtFruitBerg2.Location = New System.Drawing.Point(227, 76)
        Me.TxtFruitBerg2.Name = "TxtFruitBerg2"
        Me.TxtFruitBerg2.Size = New System.Drawing.Size(38, 20)
        Me.TxtFruitBerg2.TabIndex = 6
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(10, 106)
        Me.Label60.Name = "Label60"
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "Pente (m/m) :"
        '
        'TxtPenteFosse
        '
        Me.TxtPenteFosse.Location = New System.Drawing.Point(185, 103)
        Me.TxtPenteFosse.Name = "TxtPenteFosse"
        Me.TxtPenteFosse.Size = New System.Drawing.Size(80, 20)
        Me.TxtPenteFosse.TabIndex = 8
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(10, 133)
        Me.Label61.Name = "Label61"
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Strickler du fond :"
        '
        'TxtStricKfond1
        '
        Me.TxtStricKfond1.Location = New System.Drawing.Point(185, 130)
        Me.TxtStricKfond1.Name = "TxtStricKfond1"
        Me.TxtStricKfond1.Size = New System.Drawing.Size(80, 20)
        Me.TxtStricKfond1.TabIndex = 10
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 160)
        Me.Label62.Name = "Label62"
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "Strickler des berges :"
        '
        'TxtStricKberge1
        '
        Me.TxtStricKberge1.Location = New System.Drawing.Point(185, 157)
        Me.TxtStricKberge1.Name = "TxtStricKberge1"
        Me.TxtStricKberge1.Size = New System.Drawing.Size(80, 20)
        Me.TxtStricKberge1.TabIndex = 12
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictFossCalc)
        Me.GroupBox4.Controls.Add(Me.TxtDebitFosse)
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.TxtVitesseFosse)
        Me.GroupBox4.Controls.Add(Me.Label47)
        Me.GroupBox4.Controls.Add(Me.TxtRayHydro)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.TxtPermMouil)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.TxtSecHydro)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.TxtStriKmoyen)
        Me.GroupBox4.Controls.Add(Me.Label65)
        Me.GroupBox4.Location = New System.Drawing.Point(295, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(285, 220)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.Text = "Résultats"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 25)
        Me.Label65.Name = "Label65"
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "Strickler moyen :"
        '
        'TxtStriKmoyen
        '
        Me.TxtStriKmoyen.Location = New System.Drawing.Point(160, 22)
        Me.TxtStriKmoyen.Name = "TxtStriKmoyen"
        Me.TxtStriKmoyen.Size = New System.Drawing.Size(80, 20)
        Me.TxtStriKmoyen.TabIndex = 1
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 57)
        Me.Label66.Name = "Label66"
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Section mouillée (m2) :"
        '
        'TxtSecHydro
        '
        Me.TxtSecHydro.Location = New System.Drawing.Point(160, 54)
        Me.TxtSecHydro.Name = "TxtSecHydro"
        Me.TxtSecHydro.Size = New System.Drawing.Size(80, 20)
        Me.TxtSecHydro.TabIndex = 3
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(10, 89)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 4
        Me.Label45.Text = "Périmètre mouillé (m) :"
        '
        'TxtPermMouil
        '
        Me.TxtPermMouil.Location = New System.Drawing.Point(160, 86)
        Me.TxtPermMouil.Name = "TxtPermMouil"
        Me.TxtPermMouil.Size = New System.Drawing.Size(80, 20)
        Me.TxtPermMouil.TabIndex = 5
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(10, 121)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 6
        Me.Label46.Text = "Rayon hydraulique (m) :"
        '
        'TxtRayHydro
        '
        Me.TxtRayHydro.Location = New System.Drawing.Point(160, 118)
        Me.TxtRayHydro.Name = "TxtRayHydro"
        Me.TxtRayHydro.Size = New System.Drawing.Size(80, 20)
        Me.TxtRayHydro.TabIndex = 7
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 153)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 8
        Me.Label47.Text = "Vitesse (m/s) :"
        '
        'TxtVitesseFosse
        '
        Me.TxtVitesseFosse.Location = New System.Drawing.Point(160, 150)
        Me.TxtVitesseFosse.Name = "TxtVitesseFosse"
        Me.TxtVitesseFosse.Size = New System.Drawing.Size(80, 20)
        Me.TxtVitesseFosse.TabIndex = 9
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 185)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 10
        Me.Label48.Text = "Débit (m3/s) :"
        '
        'TxtDebitFosse
        '
        Me.TxtDebitFosse.Location = New System.Drawing.Point(160, 182)
        Me.TxtDebitFosse.Name = "TxtDebitFosse"
        Me.TxtDebitFosse.Size = New System.Drawing.Size(80, 20)
        Me.TxtDebitFosse.TabIndex = 11
        '
        'PictFossCalc
        '
        Me.PictFossCalc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictFossCalc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictFossCalc.Location = New System.Drawing.Point(245, 16)
        Me.PictFossCalc.Name = "PictFossCalc"
        Me.PictFossCalc.Size = New System.Drawing.Size(32, 32)
        Me.PictFossCalc.TabIndex = 12
        Me.PictFossCalc.TabStop = False
        '
        'PictFossAide
        '
        Me.PictFossAide.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictFossAide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictFossAide.Location = New System.Drawing.Point(10, 250)
        Me.PictFossAide.Name = "PictFossAide"
        Me.PictFossAide.Size = New System.Drawing.Size(32, 32)
        Me.PictFossAide.TabIndex = 1
        Me.PictFossAide.TabStop = False
        '
        'BtResultFosse
        '
        Me.BtResultFosse.Location = New System.Drawing.Point(60, 255)
        Me.BtResultFosse.Name = "BtResultFosse"
        Me.BtResultFosse.Size = New System.Drawing.Size(90, 25)
        Me.BtResultFosse.TabIndex = 2
        Me.BtResultFosse.Text = "Calcul"
        '
        'BtDefautFosse
        '
        Me.BtDefautFosse.Location = New System.Drawing.Point(160, 255)
        Me.BtDefautFosse.Name = "BtDefautFosse"
        Me.BtDefautFosse.Size = New System.Drawing.Size(90, 25)
        Me.BtDefautFosse.TabIndex = 3
        Me.BtDefautFosse.Text = "Défaut"
        '
        'BTstopFoss
        '
        Me.BTstopFoss.Location = New System.Drawing.Point(260, 255)
        Me.BTstopFoss.Name = "BTstopFoss"
        Me.BTstopFoss.Size = New System.Drawing.Size(90, 25)
        Me.BTstopFoss.TabIndex = 4
        Me.BTstopFoss.Text = "Stop"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Location = New System.Drawing.Point(10, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(580, 230)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TxtKbajoyerCaniveau)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.TxtKradierCaniveau)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.TxtPenteCaniveau)
        Me.GroupBox6.Controls.Add(Me.Label67)
        Me.GroupBox6.Controls.Add(Me.TxtHautCaniveau)
        Me.GroupBox6.Controls.Add(Me.Label64)
        Me.GroupBox6.Controls.Add(Me.TxtLargCaniveau)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(285, 220)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.Text = "Données"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 25)
        Me.Label63.Name = "Label63"
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Largeur (m) :"
        '
        'TxtLargCaniveau
        '
        Me.TxtLargCaniveau.Location = New System.Drawing.Point(185, 22)
        Me.TxtLargCaniveau.Name = "TxtLargCaniveau"
        Me.TxtLargCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtLargCaniveau.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 52)
        Me.Label64.Name = "Label64"
        Me.Label64.TabIndex = 2
        Me.Label64.Text = "Hauteur d'eau (m) :"
        '
        'TxtHautCaniveau
        '
        Me.TxtHautCaniveau.Location = New System.Drawing.Point(185, 49)
        Me.TxtHautCaniveau.Name = "TxtHautCaniveau"
        Me.TxtHautCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtHautCaniveau.TabIndex = 3
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(10, 79)
        Me.Label67.Name = "Label67"
        Me.Label67.TabIndex = 4
        Me.Label67.Text = "Pente (m/m) :"
        '
        'TxtPenteCaniveau
        '
        Me.TxtPenteCaniveau.Location = New System.Drawing.Point(185, 76)
        Me.TxtPenteCaniveau.Name = "TxtPenteCaniveau"
        Me.TxtPenteCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtPenteCaniveau.TabIndex = 5
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(10, 106)
        Me.Label68.Name = "Label68"
        Me.Label68.TabIndex = 6
        Me.Label68.Text = "Strickler du radier :"
        '
        'TxtKradierCaniveau
        '
        Me.TxtKradierCaniveau.Location = New System.Drawing.Point(185, 103)
        Me.TxtKradierCaniveau.Name = "TxtKradierCaniveau"
        Me.TxtKradierCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtKradierCaniveau.TabIndex = 7
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(10, 133)
        Me.Label69.Name = "Label69"
        Me.Label69.TabIndex = 8
        Me.Label69.Text = "Strickler des bajoyers :"
        '
        'TxtKbajoyerCaniveau
        '
        Me.TxtKbajoyerCaniveau.Location = New System.Drawing.Point(185, 130)
        Me.TxtKbajoyerCaniveau.Name = "TxtKbajoyerCaniveau"
        Me.TxtKbajoyerCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtKbajoyerCaniveau.TabIndex = 9
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TxtDebitCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.TxtVitesseCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.TxtRayCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label49)
        Me.GroupBox7.Controls.Add(Me.TxtPermCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.TxtSectCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.TxtKmoyenCaniveau)
        Me.GroupBox7.Controls.Add(Me.Label70)
        Me.GroupBox7.Location = New System.Drawing.Point(295, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(285, 220)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.Text = "Résultats"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(10, 25)
        Me.Label70.Name = "Label70"
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Strickler moyen :"
        '
        'TxtKmoyenCaniveau
        '
        Me.TxtKmoyenCaniveau.Location = New System.Drawing.Point(160, 22)
        Me.TxtKmoyenCaniveau.Name = "TxtKmoyenCaniveau"
        Me.TxtKmoyenCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtKmoyenCaniveau.TabIndex = 1
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(10, 57)
        Me.Label71.Name = "Label71"
        Me.Label71.TabIndex = 2
        Me.Label71.Text = "Section mouillée (m2) :"
        '
        'TxtSectCaniveau
        '
        Me.TxtSectCaniveau.Location = New System.Drawing.Point(160, 54)
        Me.TxtSectCaniveau.Name = "TxtSectCaniveau"
        Me.TxtSectCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtSectCaniveau.TabIndex = 3
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(10, 89)
        Me.Label72.Name = "Label72"
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "Périmètre mouillé (m) :"
        '
        'TxtPermCaniveau
        '
        Me.TxtPermCaniveau.Location = New System.Drawing.Point(160, 86)
        Me.TxtPermCaniveau.Name = "TxtPermCaniveau"
        Me.TxtPermCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtPermCaniveau.TabIndex = 5
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 121)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "Rayon hydraulique (m) :"
        '
        'TxtRayCaniveau
        '
        Me.TxtRayCaniveau.Location = New System.Drawing.Point(160, 118)
        Me.TxtRayCaniveau.Name = "TxtRayCaniveau"
        Me.TxtRayCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtRayCaniveau.TabIndex = 7
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 153)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 8
        Me.Label50.Text = "Vitesse (m/s) :"
        '
        'TxtVitesseCaniveau
        '
        Me.TxtVitesseCaniveau.Location = New System.Drawing.Point(160, 150)
        Me.TxtVitesseCaniveau.Name = "TxtVitesseCaniveau"
        Me.TxtVitesseCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtVitesseCaniveau.TabIndex = 9
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 185)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 10
        Me.Label52.Text = "Débit (m3/s) :"
        '
        'TxtDebitCaniveau
        '
        Me.TxtDebitCaniveau.Location = New System.Drawing.Point(160, 182)
        Me.TxtDebitCaniveau.Name = "TxtDebitCaniveau"
        Me.TxtDebitCaniveau.Size = New System.Drawing.Size(80, 20)
        Me.TxtDebitCaniveau.TabIndex = 11
        '
        'BtResultCaniveau
        '
        Me.BtResultCaniveau.Location = New System.Drawing.Point(10, 255)
        Me.BtResultCaniveau.Name = "BtResultCaniveau"
        Me.BtResultCaniveau.Size = New System.Drawing.Size(90, 25)
        Me.BtResultCaniveau.TabIndex = 1
        Me.BtResultCaniveau.Text = "Calcul"
        '
        'BtDefautCaniveau
        '
        Me.BtDefautCaniveau.Location = New System.Drawing.Point(110, 255)
        Me.BtDefautCaniveau.Name = "BtDefautCaniveau"
        Me.BtDefautCaniveau.Size = New System.Drawing.Size(90, 25)
        Me.BtDefautCaniveau.TabIndex = 2
        Me.BtDefautCaniveau.Text = "Défaut"
        '
        'BtStopCaniveau
        '
        Me.BtStopCaniveau.Location = New System.Drawing.Point(210, 255)
        Me.BtStopCaniveau.Name = "BtStopCaniveau"
        Me.BtStopCaniveau.Size = New System.Drawing.Size(90, 25)
        Me.BtStopCaniveau.TabIndex = 3
        Me.BtStopCaniveau.Text = "Stop"
        '
        'MenuHydro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.PanelAffTxt)
        Me.Controls.Add(Me.TabGene)
        Me.Controls.Add(Me.ToolMenu)
        Me.Name = "MenuHydro"
        Me.Text = "Menu Hydro"
        CType(Me.PictInfos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictFossCalc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictFossAide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolMenu.ResumeLayout(False)
        Me.ToolMenu.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBoxFosse.ResumeLayout(False)
        Me.GroupBoxFosse.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBoxDiam.ResumeLayout(False)
        Me.GroupBoxDiam.PerformLayout()
        Me.GroupDiamDon1.ResumeLayout(False)
        Me.GroupDiamDon1.PerformLayout()
        Me.GroupBoxResult.ResumeLayout(False)
        Me.GroupBoxResult.PerformLayout()
        Me.PanelCoefMontana.ResumeLayout(False)
        Me.PanelCoefMontana.PerformLayout()
        Me.GroupBoxMethode.ResumeLayout(False)
        Me.GroupBoxMethode.PerformLayout()
        Me.TabCaniveau.ResumeLayout(False)
        Me.TabCaniveau.PerformLayout()
        Me.TabFosse.ResumeLayout(False)
        Me.TabFosse.PerformLayout()
        Me.TabPageCollecteur.ResumeLayout(False)
        Me.TabPageCollecteur.PerformLayout()
        Me.TabPageDebit.ResumeLayout(False)
        Me.TabPageDebit.PerformLayout()
        Me.PanelAffTxt.ResumeLayout(False)
        Me.PanelAffTxt.PerformLayout()
        Me.TabGene.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BtDiamBassin As System.Windows.Forms.Button
    Friend WithEvents BtAideBassinRetenu As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextSurfAcTT As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripApropos As System.Windows.Forms.ToolStripButton
    Friend WithEvents TextSufM2 As System.Windows.Forms.TextBox
    Friend WithEvents TexRetenuM2 As System.Windows.Forms.TextBox
    Friend WithEvents TextSurfAcTTM2 As System.Windows.Forms.TextBox
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents BtExemple1 As System.Windows.Forms.Button
    Friend WithEvents BtExemple2 As System.Windows.Forms.Button
    Friend WithEvents PictInfos As System.Windows.Forms.PictureBox
    Friend WithEvents ToolCours As System.Windows.Forms.ToolStripButton
    Friend WithEvents BtAideBassin As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TabFosse As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBoxFosse As System.Windows.Forms.GroupBox
    Friend WithEvents PictFosse As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictFossCalc As System.Windows.Forms.PictureBox
    Friend WithEvents TxtPermMouil As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents PictFossAide As System.Windows.Forms.PictureBox
    Friend WithEvents TxtVitesseFosse As System.Windows.Forms.TextBox
    Friend WithEvents TxtFruitBerg1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtSecHydro As System.Windows.Forms.TextBox
    Friend WithEvents TxtDebitFosse As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TxtHtFosse As System.Windows.Forms.TextBox
    Friend WithEvents TxtStricKfond1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtStricKberge1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtFruitBerg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TxtLargFond As System.Windows.Forms.TextBox
    Friend WithEvents TxtPenteFosse As System.Windows.Forms.TextBox
    Friend WithEvents BTstopFoss As System.Windows.Forms.Button
    Friend WithEvents BtDefautFosse As System.Windows.Forms.Button
    Friend WithEvents BtResultFosse As System.Windows.Forms.Button
    Friend WithEvents TxtStriKmoyen As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TxtRayHydro As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TabCaniveau As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtStopCaniveau As System.Windows.Forms.Button
    Friend WithEvents BtDefautCaniveau As System.Windows.Forms.Button
    Friend WithEvents BtResultCaniveau As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtKmoyenCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TxtHautCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtKradierCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtKbajoyerCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtLargCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents TxtPenteCaniveau As System.Windows.Forms.TextBox
    Friend WithEvents PicCaniveau As System.Windows.Forms.PictureBox
End Class
