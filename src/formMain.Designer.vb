Partial Class formMain
    Inherits System.Windows.Forms.Form

    'POZOR: Tato procedura je vyžadována Návrhářem formulářů systému Windows.
    'Lze ji upravit pomocí programu Návrhář formulářů systému Windows.  
    'Neupravujte ji pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMain))
        Me.menuMain = New System.Windows.Forms.MenuStrip
        Me.menuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.menuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.menuEmptyAll = New System.Windows.Forms.ToolStripMenuItem
        Me.menuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.menuSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.menuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.menuHowTo = New System.Windows.Forms.ToolStripMenuItem
        Me.menuLicense = New System.Windows.Forms.ToolStripMenuItem
        Me.menuSource = New System.Windows.Forms.ToolStripMenuItem
        Me.menuAboutAuthor = New System.Windows.Forms.ToolStripMenuItem
        Me.menuAboutApp = New System.Windows.Forms.ToolStripMenuItem
        Me.statusMain = New System.Windows.Forms.StatusStrip
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.trayMain = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabpRovinne = New System.Windows.Forms.TabPage
        Me.tabRovinne = New System.Windows.Forms.TabControl
        Me.tabpPravyTrojuhelnik = New System.Windows.Forms.TabPage
        Me.grpTrojuhelnik = New System.Windows.Forms.GroupBox
        Me.grpGon = New System.Windows.Forms.GroupBox
        Me.lblGonInfo = New System.Windows.Forms.Label
        Me.txtGonCtrl = New System.Windows.Forms.TextBox
        Me.lblGonCtrl = New System.Windows.Forms.Label
        Me.txtGonAlfaSin = New System.Windows.Forms.TextBox
        Me.txtGonAlfaTg = New System.Windows.Forms.TextBox
        Me.txtGonBetaTg = New System.Windows.Forms.TextBox
        Me.txtGonBetaSin = New System.Windows.Forms.TextBox
        Me.txtGonGammaTg = New System.Windows.Forms.TextBox
        Me.txtGonGammaCos = New System.Windows.Forms.TextBox
        Me.txtGonBetaCos = New System.Windows.Forms.TextBox
        Me.txtGonAlfaCos = New System.Windows.Forms.TextBox
        Me.txtGonGammaSin = New System.Windows.Forms.TextBox
        Me.lblGonAnglesDeg = New System.Windows.Forms.Label
        Me.lblGonTg = New System.Windows.Forms.Label
        Me.lblGonCos = New System.Windows.Forms.Label
        Me.lblGonSin = New System.Windows.Forms.Label
        Me.lblGonAnglesRad = New System.Windows.Forms.Label
        Me.txtGonAnglesGammaRad = New System.Windows.Forms.TextBox
        Me.txtGonAnglesBetaRad = New System.Windows.Forms.TextBox
        Me.txtGonAnglesAlfaRad = New System.Windows.Forms.TextBox
        Me.lblGonGamma = New System.Windows.Forms.Label
        Me.lblGonBeta = New System.Windows.Forms.Label
        Me.lblGonAlfa = New System.Windows.Forms.Label
        Me.btnGonCopy = New System.Windows.Forms.Button
        Me.lblGonSides = New System.Windows.Forms.Label
        Me.txtGonAnglesGamma = New System.Windows.Forms.TextBox
        Me.txtGonAnglesBeta = New System.Windows.Forms.TextBox
        Me.txtGonAnglesAlfa = New System.Windows.Forms.TextBox
        Me.txtGonGamma = New System.Windows.Forms.TextBox
        Me.txtGonBeta = New System.Windows.Forms.TextBox
        Me.txtGonAlfa = New System.Windows.Forms.TextBox
        Me.btnGonCalculate = New System.Windows.Forms.Button
        Me.picGon = New System.Windows.Forms.PictureBox
        Me.grpPyth = New System.Windows.Forms.GroupBox
        Me.btnPyth = New System.Windows.Forms.Button
        Me.lblPythInfo = New System.Windows.Forms.Label
        Me.grpPythUnknown = New System.Windows.Forms.GroupBox
        Me.radPythPrep = New System.Windows.Forms.RadioButton
        Me.radPythOdv = New System.Windows.Forms.RadioButton
        Me.lblPyth3 = New System.Windows.Forms.Label
        Me.lblPyth2 = New System.Windows.Forms.Label
        Me.lblPyth1 = New System.Windows.Forms.Label
        Me.txtPyth3 = New System.Windows.Forms.TextBox
        Me.txtPyth2 = New System.Windows.Forms.TextBox
        Me.txtPyth1 = New System.Windows.Forms.TextBox
        Me.tabpCtyruhelnik = New System.Windows.Forms.TabPage
        Me.picLichobeznik = New System.Windows.Forms.PictureBox
        Me.lblCtverec = New System.Windows.Forms.Label
        Me.picCtverec = New System.Windows.Forms.PictureBox
        Me.grpCtyruhelnik = New System.Windows.Forms.GroupBox
        Me.lblCtyrInfo2 = New System.Windows.Forms.Label
        Me.lblCtyrInfo = New System.Windows.Forms.Label
        Me.lblCtyrRO = New System.Windows.Forms.Label
        Me.lblCtyrS = New System.Windows.Forms.Label
        Me.lblCtyrO = New System.Windows.Forms.Label
        Me.lblCtyrRV = New System.Windows.Forms.Label
        Me.lblCtyrV = New System.Windows.Forms.Label
        Me.lblCtyrU = New System.Windows.Forms.Label
        Me.lblCtyrH = New System.Windows.Forms.Label
        Me.lblCtyrB = New System.Windows.Forms.Label
        Me.lblCtyrA = New System.Windows.Forms.Label
        Me.txtCtyrRO = New System.Windows.Forms.TextBox
        Me.txtCtyrS = New System.Windows.Forms.TextBox
        Me.txtCtyrO = New System.Windows.Forms.TextBox
        Me.txtCtyrRV = New System.Windows.Forms.TextBox
        Me.txtCtyrV = New System.Windows.Forms.TextBox
        Me.txtCtyrU = New System.Windows.Forms.TextBox
        Me.txtCtyrH = New System.Windows.Forms.TextBox
        Me.txtCtyrB = New System.Windows.Forms.TextBox
        Me.btnCtyrCalculate = New System.Windows.Forms.Button
        Me.txtCtyrA = New System.Windows.Forms.TextBox
        Me.grpCtyrTvar = New System.Windows.Forms.GroupBox
        Me.cmbCtyrTvar = New System.Windows.Forms.ComboBox
        Me.tabpDelit = New System.Windows.Forms.TabPage
        Me.tableDelitel = New System.Windows.Forms.TableLayoutPanel
        Me.grpCelociselnyDelitel = New System.Windows.Forms.GroupBox
        Me.txtDelitCelociselnyDelitel = New System.Windows.Forms.RichTextBox
        Me.lblDelitCelociselne = New System.Windows.Forms.Label
        Me.btnDelitCelociselne = New System.Windows.Forms.Button
        Me.lblDelitPrvocislo = New System.Windows.Forms.Label
        Me.lblDelitCelociselnyDelitel = New System.Windows.Forms.Label
        Me.lblDelitCislo = New System.Windows.Forms.Label
        Me.txtDelitCislo = New System.Windows.Forms.TextBox
        Me.grpPrvocislaRozsah = New System.Windows.Forms.GroupBox
        Me.txtRozsahVysledek = New System.Windows.Forms.RichTextBox
        Me.lblDelitRozsah = New System.Windows.Forms.Label
        Me.lblRozsahVysledek = New System.Windows.Forms.Label
        Me.lblRozsahCisla = New System.Windows.Forms.Label
        Me.txtRozsahDo = New System.Windows.Forms.TextBox
        Me.txtRozsahOd = New System.Windows.Forms.TextBox
        Me.btnRozsah = New System.Windows.Forms.Button
        Me.grpSoucinPrvocisel = New System.Windows.Forms.GroupBox
        Me.txtFactorResult = New System.Windows.Forms.RichTextBox
        Me.btnFactor = New System.Windows.Forms.Button
        Me.lblFactor = New System.Windows.Forms.Label
        Me.txtFactorNumber = New System.Windows.Forms.TextBox
        Me.tabpPosloupnost = New System.Windows.Forms.TabPage
        Me.tabPosloupnost = New System.Windows.Forms.TabControl
        Me.tabpAritmeticka = New System.Windows.Forms.TabPage
        Me.grpPoslAritm = New System.Windows.Forms.GroupBox
        Me.lblPoslAritmInfo3 = New System.Windows.Forms.Label
        Me.lblPoslAritmInfo2 = New System.Windows.Forms.Label
        Me.lblPoslAritmS = New System.Windows.Forms.Label
        Me.lblPoslAritmR = New System.Windows.Forms.Label
        Me.lblPoslAritmSoucet = New System.Windows.Forms.Label
        Me.lblPoslAritmInfo1 = New System.Windows.Forms.Label
        Me.txtPoslAritmVycetSoucet = New System.Windows.Forms.TextBox
        Me.lblPoslAritmVycetAs = New System.Windows.Forms.Label
        Me.lblPoslAritmVycetAr = New System.Windows.Forms.Label
        Me.btnPoslAritmVycetCalculate = New System.Windows.Forms.Button
        Me.txtPoslAritmVycetUkazka = New System.Windows.Forms.TextBox
        Me.lblPoslAritmUkazka = New System.Windows.Forms.Label
        Me.lblPoslAritmDiference = New System.Windows.Forms.Label
        Me.txtPoslAritmVycetPocet = New System.Windows.Forms.TextBox
        Me.lblPoslAritmPocet = New System.Windows.Forms.Label
        Me.txtPoslAritmVycetDiference = New System.Windows.Forms.TextBox
        Me.lblPoslAritmIndexy = New System.Windows.Forms.Label
        Me.lblPoslAritmHodnoty = New System.Windows.Forms.Label
        Me.txtPoslAritmVycetHodnotaR = New System.Windows.Forms.TextBox
        Me.txtPoslAritmVycetHodnotaS = New System.Windows.Forms.TextBox
        Me.txtPoslAritmVycetIndexR = New System.Windows.Forms.TextBox
        Me.txtPoslAritmVycetIndexS = New System.Windows.Forms.TextBox
        Me.tabpGeometricka = New System.Windows.Forms.TabPage
        Me.grpPoslGeom = New System.Windows.Forms.GroupBox
        Me.lblPoslGeomInfo3 = New System.Windows.Forms.Label
        Me.lblPoslGeomInfo2 = New System.Windows.Forms.Label
        Me.lblPoslGeomS = New System.Windows.Forms.Label
        Me.lblPoslGeomR = New System.Windows.Forms.Label
        Me.lblPoslGeomSum = New System.Windows.Forms.Label
        Me.lblPoslGeomInfo1 = New System.Windows.Forms.Label
        Me.txtPoslGeomSoucet = New System.Windows.Forms.TextBox
        Me.lblPoslGeomAs = New System.Windows.Forms.Label
        Me.lblPoslGeomAr = New System.Windows.Forms.Label
        Me.btnPoslGeomCalculate = New System.Windows.Forms.Button
        Me.txtPoslGeomUkazka = New System.Windows.Forms.TextBox
        Me.lblPoslGeomUkazka = New System.Windows.Forms.Label
        Me.lblPoslGeomQ = New System.Windows.Forms.Label
        Me.txtPoslGeomPocet = New System.Windows.Forms.TextBox
        Me.lblPoslGeomNumber = New System.Windows.Forms.Label
        Me.txtPoslGeomQ = New System.Windows.Forms.TextBox
        Me.lblPoslGeomIndexes = New System.Windows.Forms.Label
        Me.lblPoslGeomValues = New System.Windows.Forms.Label
        Me.txtPoslGeomHodnotaR = New System.Windows.Forms.TextBox
        Me.txtPoslGeomHodnotaS = New System.Windows.Forms.TextBox
        Me.txtPoslGeomIndexR = New System.Windows.Forms.TextBox
        Me.txtPoslGeomIndexS = New System.Windows.Forms.TextBox
        Me.tabpNekonecnaGeom = New System.Windows.Forms.TabPage
        Me.grpPoslNekon = New System.Windows.Forms.GroupBox
        Me.lblPoslNekonTyp = New System.Windows.Forms.Label
        Me.lblPoslNekonTypInfo = New System.Windows.Forms.Label
        Me.lblPoslNekonInfo2 = New System.Windows.Forms.Label
        Me.lblPoslNekonSoucet = New System.Windows.Forms.Label
        Me.lblPoslNekonInfo1 = New System.Windows.Forms.Label
        Me.txtPoslNekonSoucet = New System.Windows.Forms.TextBox
        Me.btnPoslNekonCalculate = New System.Windows.Forms.Button
        Me.txtPoslNekonUkazka = New System.Windows.Forms.TextBox
        Me.lblPoslNekonUkazka = New System.Windows.Forms.Label
        Me.lblPoslNekonQ = New System.Windows.Forms.Label
        Me.txtPoslNekonQ = New System.Windows.Forms.TextBox
        Me.lblPoslNekonHodnota = New System.Windows.Forms.Label
        Me.txtPoslNekonA1 = New System.Windows.Forms.TextBox
        Me.tabpFibonacci = New System.Windows.Forms.TabPage
        Me.grpPoslFibonacci = New System.Windows.Forms.GroupBox
        Me.lblPoslFibonacciVysledek = New System.Windows.Forms.Label
        Me.btnFibonacciCalculate = New System.Windows.Forms.Button
        Me.txtFibonacciPosloupnost = New System.Windows.Forms.RichTextBox
        Me.lblFibonacciHowMany = New System.Windows.Forms.Label
        Me.txtFibonacciPocet = New System.Windows.Forms.TextBox
        Me.lblPoslFibonacciInfo = New System.Windows.Forms.Label
        Me.tabpPrevody = New System.Windows.Forms.TabPage
        Me.grpPrevody = New System.Windows.Forms.GroupBox
        Me.lblPrevodyInfo2 = New System.Windows.Forms.Label
        Me.lblPrevodyInfo1 = New System.Windows.Forms.Label
        Me.btnPrevodyCalculate = New System.Windows.Forms.Button
        Me.txtPrevodyVystup = New System.Windows.Forms.TextBox
        Me.txtPrevodyVstup = New System.Windows.Forms.TextBox
        Me.cmbPrevodyVystup = New System.Windows.Forms.ComboBox
        Me.cmbPrevodyVstup = New System.Windows.Forms.ComboBox
        Me.grpPrevodyTyp = New System.Windows.Forms.GroupBox
        Me.listPrevody = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.menuMain.SuspendLayout()
        Me.statusMain.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabpRovinne.SuspendLayout()
        Me.tabRovinne.SuspendLayout()
        Me.tabpPravyTrojuhelnik.SuspendLayout()
        Me.grpTrojuhelnik.SuspendLayout()
        Me.grpGon.SuspendLayout()
        CType(Me.picGon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPyth.SuspendLayout()
        Me.grpPythUnknown.SuspendLayout()
        Me.tabpCtyruhelnik.SuspendLayout()
        CType(Me.picLichobeznik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCtverec, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCtyruhelnik.SuspendLayout()
        Me.grpCtyrTvar.SuspendLayout()
        Me.tabpDelit.SuspendLayout()
        Me.tableDelitel.SuspendLayout()
        Me.grpCelociselnyDelitel.SuspendLayout()
        Me.grpPrvocislaRozsah.SuspendLayout()
        Me.grpSoucinPrvocisel.SuspendLayout()
        Me.tabpPosloupnost.SuspendLayout()
        Me.tabPosloupnost.SuspendLayout()
        Me.tabpAritmeticka.SuspendLayout()
        Me.grpPoslAritm.SuspendLayout()
        Me.tabpGeometricka.SuspendLayout()
        Me.grpPoslGeom.SuspendLayout()
        Me.tabpNekonecnaGeom.SuspendLayout()
        Me.grpPoslNekon.SuspendLayout()
        Me.tabpFibonacci.SuspendLayout()
        Me.grpPoslFibonacci.SuspendLayout()
        Me.tabpPrevody.SuspendLayout()
        Me.grpPrevody.SuspendLayout()
        Me.grpPrevodyTyp.SuspendLayout()
        Me.SuspendLayout()
        '
        'menuMain
        '
        Me.menuMain.AccessibleDescription = Nothing
        Me.menuMain.AccessibleName = Nothing
        resources.ApplyResources(Me.menuMain, "menuMain")
        Me.menuMain.BackColor = System.Drawing.Color.Transparent
        Me.menuMain.BackgroundImage = Nothing
        Me.menuMain.Font = Nothing
        Me.menuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuFile, Me.menuEdit, Me.menuTools, Me.menuHelp})
        Me.menuMain.Name = "menuMain"
        '
        'menuFile
        '
        Me.menuFile.AccessibleDescription = Nothing
        Me.menuFile.AccessibleName = Nothing
        resources.ApplyResources(Me.menuFile, "menuFile")
        Me.menuFile.BackgroundImage = Nothing
        Me.menuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuExit})
        Me.menuFile.Name = "menuFile"
        Me.menuFile.ShortcutKeyDisplayString = Nothing
        '
        'menuExit
        '
        Me.menuExit.AccessibleDescription = Nothing
        Me.menuExit.AccessibleName = Nothing
        resources.ApplyResources(Me.menuExit, "menuExit")
        Me.menuExit.BackgroundImage = Nothing
        Me.menuExit.Name = "menuExit"
        Me.menuExit.ShortcutKeyDisplayString = Nothing
        '
        'menuEdit
        '
        Me.menuEdit.AccessibleDescription = Nothing
        Me.menuEdit.AccessibleName = Nothing
        resources.ApplyResources(Me.menuEdit, "menuEdit")
        Me.menuEdit.BackgroundImage = Nothing
        Me.menuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuEmptyAll})
        Me.menuEdit.Name = "menuEdit"
        Me.menuEdit.ShortcutKeyDisplayString = Nothing
        '
        'menuEmptyAll
        '
        Me.menuEmptyAll.AccessibleDescription = Nothing
        Me.menuEmptyAll.AccessibleName = Nothing
        resources.ApplyResources(Me.menuEmptyAll, "menuEmptyAll")
        Me.menuEmptyAll.BackgroundImage = Nothing
        Me.menuEmptyAll.Name = "menuEmptyAll"
        '
        'menuTools
        '
        Me.menuTools.AccessibleDescription = Nothing
        Me.menuTools.AccessibleName = Nothing
        resources.ApplyResources(Me.menuTools, "menuTools")
        Me.menuTools.BackgroundImage = Nothing
        Me.menuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuSettings})
        Me.menuTools.Name = "menuTools"
        Me.menuTools.ShortcutKeyDisplayString = Nothing
        '
        'menuSettings
        '
        Me.menuSettings.AccessibleDescription = Nothing
        Me.menuSettings.AccessibleName = Nothing
        resources.ApplyResources(Me.menuSettings, "menuSettings")
        Me.menuSettings.BackgroundImage = Nothing
        Me.menuSettings.Name = "menuSettings"
        Me.menuSettings.ShortcutKeyDisplayString = Nothing
        '
        'menuHelp
        '
        Me.menuHelp.AccessibleDescription = Nothing
        Me.menuHelp.AccessibleName = Nothing
        resources.ApplyResources(Me.menuHelp, "menuHelp")
        Me.menuHelp.BackgroundImage = Nothing
        Me.menuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuHowTo, Me.menuLicense, Me.menuSource, Me.menuAboutAuthor, Me.menuAboutApp})
        Me.menuHelp.Name = "menuHelp"
        Me.menuHelp.ShortcutKeyDisplayString = Nothing
        '
        'menuHowTo
        '
        Me.menuHowTo.AccessibleDescription = Nothing
        Me.menuHowTo.AccessibleName = Nothing
        resources.ApplyResources(Me.menuHowTo, "menuHowTo")
        Me.menuHowTo.BackgroundImage = Nothing
        Me.menuHowTo.Name = "menuHowTo"
        Me.menuHowTo.ShortcutKeyDisplayString = Nothing
        '
        'menuLicense
        '
        Me.menuLicense.AccessibleDescription = Nothing
        Me.menuLicense.AccessibleName = Nothing
        resources.ApplyResources(Me.menuLicense, "menuLicense")
        Me.menuLicense.BackgroundImage = Nothing
        Me.menuLicense.Name = "menuLicense"
        Me.menuLicense.ShortcutKeyDisplayString = Nothing
        '
        'menuSource
        '
        Me.menuSource.AccessibleDescription = Nothing
        Me.menuSource.AccessibleName = Nothing
        resources.ApplyResources(Me.menuSource, "menuSource")
        Me.menuSource.BackgroundImage = Nothing
        Me.menuSource.Name = "menuSource"
        Me.menuSource.ShortcutKeyDisplayString = Nothing
        '
        'menuAboutAuthor
        '
        Me.menuAboutAuthor.AccessibleDescription = Nothing
        Me.menuAboutAuthor.AccessibleName = Nothing
        resources.ApplyResources(Me.menuAboutAuthor, "menuAboutAuthor")
        Me.menuAboutAuthor.BackgroundImage = Nothing
        Me.menuAboutAuthor.Name = "menuAboutAuthor"
        Me.menuAboutAuthor.ShortcutKeyDisplayString = Nothing
        '
        'menuAboutApp
        '
        Me.menuAboutApp.AccessibleDescription = Nothing
        Me.menuAboutApp.AccessibleName = Nothing
        resources.ApplyResources(Me.menuAboutApp, "menuAboutApp")
        Me.menuAboutApp.BackgroundImage = Nothing
        Me.menuAboutApp.Name = "menuAboutApp"
        Me.menuAboutApp.ShortcutKeyDisplayString = Nothing
        '
        'statusMain
        '
        Me.statusMain.AccessibleDescription = Nothing
        Me.statusMain.AccessibleName = Nothing
        resources.ApplyResources(Me.statusMain, "statusMain")
        Me.statusMain.BackgroundImage = Nothing
        Me.statusMain.Font = Nothing
        Me.statusMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.statusMain.Name = "statusMain"
        Me.statusMain.SizingGrip = False
        '
        'lblStatus
        '
        Me.lblStatus.AccessibleDescription = Nothing
        Me.lblStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.lblStatus, "lblStatus")
        Me.lblStatus.BackgroundImage = Nothing
        Me.lblStatus.Name = "lblStatus"
        '
        'trayMain
        '
        resources.ApplyResources(Me.trayMain, "trayMain")
        Me.trayMain.Icon = Nothing
        '
        'tabMain
        '
        Me.tabMain.AccessibleDescription = Nothing
        Me.tabMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tabMain, "tabMain")
        Me.tabMain.BackgroundImage = Nothing
        Me.tabMain.Controls.Add(Me.tabpRovinne)
        Me.tabMain.Controls.Add(Me.tabpDelit)
        Me.tabMain.Controls.Add(Me.tabpPosloupnost)
        Me.tabMain.Controls.Add(Me.tabpPrevody)
        Me.tabMain.Font = Nothing
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        '
        'tabpRovinne
        '
        Me.tabpRovinne.AccessibleDescription = Nothing
        Me.tabpRovinne.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpRovinne, "tabpRovinne")
        Me.tabpRovinne.BackgroundImage = Nothing
        Me.tabpRovinne.Controls.Add(Me.tabRovinne)
        Me.tabpRovinne.Font = Nothing
        Me.tabpRovinne.Name = "tabpRovinne"
        Me.tabpRovinne.UseVisualStyleBackColor = True
        '
        'tabRovinne
        '
        Me.tabRovinne.AccessibleDescription = Nothing
        Me.tabRovinne.AccessibleName = Nothing
        resources.ApplyResources(Me.tabRovinne, "tabRovinne")
        Me.tabRovinne.BackgroundImage = Nothing
        Me.tabRovinne.Controls.Add(Me.tabpPravyTrojuhelnik)
        Me.tabRovinne.Controls.Add(Me.tabpCtyruhelnik)
        Me.tabRovinne.Font = Nothing
        Me.tabRovinne.Name = "tabRovinne"
        Me.tabRovinne.SelectedIndex = 0
        '
        'tabpPravyTrojuhelnik
        '
        Me.tabpPravyTrojuhelnik.AccessibleDescription = Nothing
        Me.tabpPravyTrojuhelnik.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpPravyTrojuhelnik, "tabpPravyTrojuhelnik")
        Me.tabpPravyTrojuhelnik.BackgroundImage = Nothing
        Me.tabpPravyTrojuhelnik.Controls.Add(Me.grpTrojuhelnik)
        Me.tabpPravyTrojuhelnik.Font = Nothing
        Me.tabpPravyTrojuhelnik.Name = "tabpPravyTrojuhelnik"
        Me.tabpPravyTrojuhelnik.UseVisualStyleBackColor = True
        '
        'grpTrojuhelnik
        '
        Me.grpTrojuhelnik.AccessibleDescription = Nothing
        Me.grpTrojuhelnik.AccessibleName = Nothing
        resources.ApplyResources(Me.grpTrojuhelnik, "grpTrojuhelnik")
        Me.grpTrojuhelnik.BackgroundImage = Nothing
        Me.grpTrojuhelnik.Controls.Add(Me.grpGon)
        Me.grpTrojuhelnik.Controls.Add(Me.grpPyth)
        Me.grpTrojuhelnik.Font = Nothing
        Me.grpTrojuhelnik.Name = "grpTrojuhelnik"
        Me.grpTrojuhelnik.TabStop = False
        '
        'grpGon
        '
        Me.grpGon.AccessibleDescription = Nothing
        Me.grpGon.AccessibleName = Nothing
        resources.ApplyResources(Me.grpGon, "grpGon")
        Me.grpGon.BackgroundImage = Nothing
        Me.grpGon.Controls.Add(Me.lblGonInfo)
        Me.grpGon.Controls.Add(Me.txtGonCtrl)
        Me.grpGon.Controls.Add(Me.lblGonCtrl)
        Me.grpGon.Controls.Add(Me.txtGonAlfaSin)
        Me.grpGon.Controls.Add(Me.txtGonAlfaTg)
        Me.grpGon.Controls.Add(Me.txtGonBetaTg)
        Me.grpGon.Controls.Add(Me.txtGonBetaSin)
        Me.grpGon.Controls.Add(Me.txtGonGammaTg)
        Me.grpGon.Controls.Add(Me.txtGonGammaCos)
        Me.grpGon.Controls.Add(Me.txtGonBetaCos)
        Me.grpGon.Controls.Add(Me.txtGonAlfaCos)
        Me.grpGon.Controls.Add(Me.txtGonGammaSin)
        Me.grpGon.Controls.Add(Me.lblGonAnglesDeg)
        Me.grpGon.Controls.Add(Me.lblGonTg)
        Me.grpGon.Controls.Add(Me.lblGonCos)
        Me.grpGon.Controls.Add(Me.lblGonSin)
        Me.grpGon.Controls.Add(Me.lblGonAnglesRad)
        Me.grpGon.Controls.Add(Me.txtGonAnglesGammaRad)
        Me.grpGon.Controls.Add(Me.txtGonAnglesBetaRad)
        Me.grpGon.Controls.Add(Me.txtGonAnglesAlfaRad)
        Me.grpGon.Controls.Add(Me.lblGonGamma)
        Me.grpGon.Controls.Add(Me.lblGonBeta)
        Me.grpGon.Controls.Add(Me.lblGonAlfa)
        Me.grpGon.Controls.Add(Me.btnGonCopy)
        Me.grpGon.Controls.Add(Me.lblGonSides)
        Me.grpGon.Controls.Add(Me.txtGonAnglesGamma)
        Me.grpGon.Controls.Add(Me.txtGonAnglesBeta)
        Me.grpGon.Controls.Add(Me.txtGonAnglesAlfa)
        Me.grpGon.Controls.Add(Me.txtGonGamma)
        Me.grpGon.Controls.Add(Me.txtGonBeta)
        Me.grpGon.Controls.Add(Me.txtGonAlfa)
        Me.grpGon.Controls.Add(Me.btnGonCalculate)
        Me.grpGon.Controls.Add(Me.picGon)
        Me.grpGon.Font = Nothing
        Me.grpGon.Name = "grpGon"
        Me.grpGon.TabStop = False
        '
        'lblGonInfo
        '
        Me.lblGonInfo.AccessibleDescription = Nothing
        Me.lblGonInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonInfo, "lblGonInfo")
        Me.lblGonInfo.Font = Nothing
        Me.lblGonInfo.Name = "lblGonInfo"
        '
        'txtGonCtrl
        '
        Me.txtGonCtrl.AccessibleDescription = Nothing
        Me.txtGonCtrl.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonCtrl, "txtGonCtrl")
        Me.txtGonCtrl.BackgroundImage = Nothing
        Me.txtGonCtrl.Font = Nothing
        Me.txtGonCtrl.Name = "txtGonCtrl"
        Me.txtGonCtrl.ReadOnly = True
        '
        'lblGonCtrl
        '
        Me.lblGonCtrl.AccessibleDescription = Nothing
        Me.lblGonCtrl.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonCtrl, "lblGonCtrl")
        Me.lblGonCtrl.Font = Nothing
        Me.lblGonCtrl.Name = "lblGonCtrl"
        '
        'txtGonAlfaSin
        '
        Me.txtGonAlfaSin.AccessibleDescription = Nothing
        Me.txtGonAlfaSin.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAlfaSin, "txtGonAlfaSin")
        Me.txtGonAlfaSin.BackgroundImage = Nothing
        Me.txtGonAlfaSin.Font = Nothing
        Me.txtGonAlfaSin.Name = "txtGonAlfaSin"
        Me.txtGonAlfaSin.ReadOnly = True
        '
        'txtGonAlfaTg
        '
        Me.txtGonAlfaTg.AccessibleDescription = Nothing
        Me.txtGonAlfaTg.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAlfaTg, "txtGonAlfaTg")
        Me.txtGonAlfaTg.BackgroundImage = Nothing
        Me.txtGonAlfaTg.Font = Nothing
        Me.txtGonAlfaTg.Name = "txtGonAlfaTg"
        Me.txtGonAlfaTg.ReadOnly = True
        '
        'txtGonBetaTg
        '
        Me.txtGonBetaTg.AccessibleDescription = Nothing
        Me.txtGonBetaTg.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonBetaTg, "txtGonBetaTg")
        Me.txtGonBetaTg.BackgroundImage = Nothing
        Me.txtGonBetaTg.Font = Nothing
        Me.txtGonBetaTg.Name = "txtGonBetaTg"
        '
        'txtGonBetaSin
        '
        Me.txtGonBetaSin.AccessibleDescription = Nothing
        Me.txtGonBetaSin.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonBetaSin, "txtGonBetaSin")
        Me.txtGonBetaSin.BackgroundImage = Nothing
        Me.txtGonBetaSin.Font = Nothing
        Me.txtGonBetaSin.Name = "txtGonBetaSin"
        '
        'txtGonGammaTg
        '
        Me.txtGonGammaTg.AccessibleDescription = Nothing
        Me.txtGonGammaTg.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonGammaTg, "txtGonGammaTg")
        Me.txtGonGammaTg.BackgroundImage = Nothing
        Me.txtGonGammaTg.Font = Nothing
        Me.txtGonGammaTg.Name = "txtGonGammaTg"
        '
        'txtGonGammaCos
        '
        Me.txtGonGammaCos.AccessibleDescription = Nothing
        Me.txtGonGammaCos.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonGammaCos, "txtGonGammaCos")
        Me.txtGonGammaCos.BackgroundImage = Nothing
        Me.txtGonGammaCos.Font = Nothing
        Me.txtGonGammaCos.Name = "txtGonGammaCos"
        '
        'txtGonBetaCos
        '
        Me.txtGonBetaCos.AccessibleDescription = Nothing
        Me.txtGonBetaCos.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonBetaCos, "txtGonBetaCos")
        Me.txtGonBetaCos.BackgroundImage = Nothing
        Me.txtGonBetaCos.Font = Nothing
        Me.txtGonBetaCos.Name = "txtGonBetaCos"
        '
        'txtGonAlfaCos
        '
        Me.txtGonAlfaCos.AccessibleDescription = Nothing
        Me.txtGonAlfaCos.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAlfaCos, "txtGonAlfaCos")
        Me.txtGonAlfaCos.BackgroundImage = Nothing
        Me.txtGonAlfaCos.Font = Nothing
        Me.txtGonAlfaCos.Name = "txtGonAlfaCos"
        Me.txtGonAlfaCos.ReadOnly = True
        '
        'txtGonGammaSin
        '
        Me.txtGonGammaSin.AccessibleDescription = Nothing
        Me.txtGonGammaSin.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonGammaSin, "txtGonGammaSin")
        Me.txtGonGammaSin.BackgroundImage = Nothing
        Me.txtGonGammaSin.Font = Nothing
        Me.txtGonGammaSin.Name = "txtGonGammaSin"
        '
        'lblGonAnglesDeg
        '
        Me.lblGonAnglesDeg.AccessibleDescription = Nothing
        Me.lblGonAnglesDeg.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonAnglesDeg, "lblGonAnglesDeg")
        Me.lblGonAnglesDeg.Font = Nothing
        Me.lblGonAnglesDeg.Name = "lblGonAnglesDeg"
        '
        'lblGonTg
        '
        Me.lblGonTg.AccessibleDescription = Nothing
        Me.lblGonTg.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonTg, "lblGonTg")
        Me.lblGonTg.Font = Nothing
        Me.lblGonTg.Name = "lblGonTg"
        '
        'lblGonCos
        '
        Me.lblGonCos.AccessibleDescription = Nothing
        Me.lblGonCos.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonCos, "lblGonCos")
        Me.lblGonCos.Font = Nothing
        Me.lblGonCos.Name = "lblGonCos"
        '
        'lblGonSin
        '
        Me.lblGonSin.AccessibleDescription = Nothing
        Me.lblGonSin.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonSin, "lblGonSin")
        Me.lblGonSin.Font = Nothing
        Me.lblGonSin.Name = "lblGonSin"
        '
        'lblGonAnglesRad
        '
        Me.lblGonAnglesRad.AccessibleDescription = Nothing
        Me.lblGonAnglesRad.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonAnglesRad, "lblGonAnglesRad")
        Me.lblGonAnglesRad.Font = Nothing
        Me.lblGonAnglesRad.Name = "lblGonAnglesRad"
        '
        'txtGonAnglesGammaRad
        '
        Me.txtGonAnglesGammaRad.AccessibleDescription = Nothing
        Me.txtGonAnglesGammaRad.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesGammaRad, "txtGonAnglesGammaRad")
        Me.txtGonAnglesGammaRad.BackgroundImage = Nothing
        Me.txtGonAnglesGammaRad.Font = Nothing
        Me.txtGonAnglesGammaRad.Name = "txtGonAnglesGammaRad"
        '
        'txtGonAnglesBetaRad
        '
        Me.txtGonAnglesBetaRad.AccessibleDescription = Nothing
        Me.txtGonAnglesBetaRad.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesBetaRad, "txtGonAnglesBetaRad")
        Me.txtGonAnglesBetaRad.BackgroundImage = Nothing
        Me.txtGonAnglesBetaRad.Font = Nothing
        Me.txtGonAnglesBetaRad.Name = "txtGonAnglesBetaRad"
        '
        'txtGonAnglesAlfaRad
        '
        Me.txtGonAnglesAlfaRad.AccessibleDescription = Nothing
        Me.txtGonAnglesAlfaRad.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesAlfaRad, "txtGonAnglesAlfaRad")
        Me.txtGonAnglesAlfaRad.BackgroundImage = Nothing
        Me.txtGonAnglesAlfaRad.Font = Nothing
        Me.txtGonAnglesAlfaRad.Name = "txtGonAnglesAlfaRad"
        Me.txtGonAnglesAlfaRad.ReadOnly = True
        '
        'lblGonGamma
        '
        Me.lblGonGamma.AccessibleDescription = Nothing
        Me.lblGonGamma.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonGamma, "lblGonGamma")
        Me.lblGonGamma.Font = Nothing
        Me.lblGonGamma.Name = "lblGonGamma"
        '
        'lblGonBeta
        '
        Me.lblGonBeta.AccessibleDescription = Nothing
        Me.lblGonBeta.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonBeta, "lblGonBeta")
        Me.lblGonBeta.Font = Nothing
        Me.lblGonBeta.Name = "lblGonBeta"
        '
        'lblGonAlfa
        '
        Me.lblGonAlfa.AccessibleDescription = Nothing
        Me.lblGonAlfa.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonAlfa, "lblGonAlfa")
        Me.lblGonAlfa.Font = Nothing
        Me.lblGonAlfa.Name = "lblGonAlfa"
        '
        'btnGonCopy
        '
        Me.btnGonCopy.AccessibleDescription = Nothing
        Me.btnGonCopy.AccessibleName = Nothing
        resources.ApplyResources(Me.btnGonCopy, "btnGonCopy")
        Me.btnGonCopy.BackgroundImage = Nothing
        Me.btnGonCopy.Font = Nothing
        Me.btnGonCopy.Name = "btnGonCopy"
        Me.btnGonCopy.UseVisualStyleBackColor = True
        '
        'lblGonSides
        '
        Me.lblGonSides.AccessibleDescription = Nothing
        Me.lblGonSides.AccessibleName = Nothing
        resources.ApplyResources(Me.lblGonSides, "lblGonSides")
        Me.lblGonSides.Font = Nothing
        Me.lblGonSides.Name = "lblGonSides"
        '
        'txtGonAnglesGamma
        '
        Me.txtGonAnglesGamma.AccessibleDescription = Nothing
        Me.txtGonAnglesGamma.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesGamma, "txtGonAnglesGamma")
        Me.txtGonAnglesGamma.BackgroundImage = Nothing
        Me.txtGonAnglesGamma.Font = Nothing
        Me.txtGonAnglesGamma.Name = "txtGonAnglesGamma"
        '
        'txtGonAnglesBeta
        '
        Me.txtGonAnglesBeta.AccessibleDescription = Nothing
        Me.txtGonAnglesBeta.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesBeta, "txtGonAnglesBeta")
        Me.txtGonAnglesBeta.BackgroundImage = Nothing
        Me.txtGonAnglesBeta.Font = Nothing
        Me.txtGonAnglesBeta.Name = "txtGonAnglesBeta"
        '
        'txtGonAnglesAlfa
        '
        Me.txtGonAnglesAlfa.AccessibleDescription = Nothing
        Me.txtGonAnglesAlfa.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAnglesAlfa, "txtGonAnglesAlfa")
        Me.txtGonAnglesAlfa.BackgroundImage = Nothing
        Me.txtGonAnglesAlfa.Font = Nothing
        Me.txtGonAnglesAlfa.Name = "txtGonAnglesAlfa"
        Me.txtGonAnglesAlfa.ReadOnly = True
        '
        'txtGonGamma
        '
        Me.txtGonGamma.AccessibleDescription = Nothing
        Me.txtGonGamma.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonGamma, "txtGonGamma")
        Me.txtGonGamma.BackgroundImage = Nothing
        Me.txtGonGamma.Font = Nothing
        Me.txtGonGamma.Name = "txtGonGamma"
        Me.txtGonGamma.Tag = ""
        '
        'txtGonBeta
        '
        Me.txtGonBeta.AccessibleDescription = Nothing
        Me.txtGonBeta.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonBeta, "txtGonBeta")
        Me.txtGonBeta.BackgroundImage = Nothing
        Me.txtGonBeta.Font = Nothing
        Me.txtGonBeta.Name = "txtGonBeta"
        Me.txtGonBeta.Tag = ""
        '
        'txtGonAlfa
        '
        Me.txtGonAlfa.AccessibleDescription = Nothing
        Me.txtGonAlfa.AccessibleName = Nothing
        resources.ApplyResources(Me.txtGonAlfa, "txtGonAlfa")
        Me.txtGonAlfa.BackgroundImage = Nothing
        Me.txtGonAlfa.Font = Nothing
        Me.txtGonAlfa.Name = "txtGonAlfa"
        Me.txtGonAlfa.Tag = ""
        '
        'btnGonCalculate
        '
        Me.btnGonCalculate.AccessibleDescription = Nothing
        Me.btnGonCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnGonCalculate, "btnGonCalculate")
        Me.btnGonCalculate.BackgroundImage = Nothing
        Me.btnGonCalculate.Font = Nothing
        Me.btnGonCalculate.Name = "btnGonCalculate"
        Me.btnGonCalculate.UseVisualStyleBackColor = True
        '
        'picGon
        '
        Me.picGon.AccessibleDescription = Nothing
        Me.picGon.AccessibleName = Nothing
        resources.ApplyResources(Me.picGon, "picGon")
        Me.picGon.BackgroundImage = Nothing
        Me.picGon.Font = Nothing
        Me.picGon.ImageLocation = Nothing
        Me.picGon.Name = "picGon"
        Me.picGon.TabStop = False
        '
        'grpPyth
        '
        Me.grpPyth.AccessibleDescription = Nothing
        Me.grpPyth.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPyth, "grpPyth")
        Me.grpPyth.BackgroundImage = Nothing
        Me.grpPyth.Controls.Add(Me.btnPyth)
        Me.grpPyth.Controls.Add(Me.lblPythInfo)
        Me.grpPyth.Controls.Add(Me.grpPythUnknown)
        Me.grpPyth.Controls.Add(Me.lblPyth3)
        Me.grpPyth.Controls.Add(Me.lblPyth2)
        Me.grpPyth.Controls.Add(Me.lblPyth1)
        Me.grpPyth.Controls.Add(Me.txtPyth3)
        Me.grpPyth.Controls.Add(Me.txtPyth2)
        Me.grpPyth.Controls.Add(Me.txtPyth1)
        Me.grpPyth.Font = Nothing
        Me.grpPyth.Name = "grpPyth"
        Me.grpPyth.TabStop = False
        '
        'btnPyth
        '
        Me.btnPyth.AccessibleDescription = Nothing
        Me.btnPyth.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPyth, "btnPyth")
        Me.btnPyth.BackgroundImage = Nothing
        Me.btnPyth.Font = Nothing
        Me.btnPyth.Name = "btnPyth"
        Me.btnPyth.UseVisualStyleBackColor = True
        '
        'lblPythInfo
        '
        Me.lblPythInfo.AccessibleDescription = Nothing
        Me.lblPythInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPythInfo, "lblPythInfo")
        Me.lblPythInfo.Font = Nothing
        Me.lblPythInfo.Name = "lblPythInfo"
        '
        'grpPythUnknown
        '
        Me.grpPythUnknown.AccessibleDescription = Nothing
        Me.grpPythUnknown.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPythUnknown, "grpPythUnknown")
        Me.grpPythUnknown.BackgroundImage = Nothing
        Me.grpPythUnknown.Controls.Add(Me.radPythPrep)
        Me.grpPythUnknown.Controls.Add(Me.radPythOdv)
        Me.grpPythUnknown.Font = Nothing
        Me.grpPythUnknown.Name = "grpPythUnknown"
        Me.grpPythUnknown.TabStop = False
        '
        'radPythPrep
        '
        Me.radPythPrep.AccessibleDescription = Nothing
        Me.radPythPrep.AccessibleName = Nothing
        resources.ApplyResources(Me.radPythPrep, "radPythPrep")
        Me.radPythPrep.BackgroundImage = Nothing
        Me.radPythPrep.Checked = True
        Me.radPythPrep.Font = Nothing
        Me.radPythPrep.Name = "radPythPrep"
        Me.radPythPrep.TabStop = True
        Me.radPythPrep.UseVisualStyleBackColor = True
        '
        'radPythOdv
        '
        Me.radPythOdv.AccessibleDescription = Nothing
        Me.radPythOdv.AccessibleName = Nothing
        resources.ApplyResources(Me.radPythOdv, "radPythOdv")
        Me.radPythOdv.BackgroundImage = Nothing
        Me.radPythOdv.Font = Nothing
        Me.radPythOdv.Name = "radPythOdv"
        Me.radPythOdv.UseVisualStyleBackColor = True
        '
        'lblPyth3
        '
        Me.lblPyth3.AccessibleDescription = Nothing
        Me.lblPyth3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPyth3, "lblPyth3")
        Me.lblPyth3.Font = Nothing
        Me.lblPyth3.Name = "lblPyth3"
        '
        'lblPyth2
        '
        Me.lblPyth2.AccessibleDescription = Nothing
        Me.lblPyth2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPyth2, "lblPyth2")
        Me.lblPyth2.Font = Nothing
        Me.lblPyth2.Name = "lblPyth2"
        '
        'lblPyth1
        '
        Me.lblPyth1.AccessibleDescription = Nothing
        Me.lblPyth1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPyth1, "lblPyth1")
        Me.lblPyth1.Font = Nothing
        Me.lblPyth1.Name = "lblPyth1"
        '
        'txtPyth3
        '
        Me.txtPyth3.AccessibleDescription = Nothing
        Me.txtPyth3.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPyth3, "txtPyth3")
        Me.txtPyth3.BackgroundImage = Nothing
        Me.txtPyth3.Font = Nothing
        Me.txtPyth3.Name = "txtPyth3"
        Me.txtPyth3.ReadOnly = True
        '
        'txtPyth2
        '
        Me.txtPyth2.AccessibleDescription = Nothing
        Me.txtPyth2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPyth2, "txtPyth2")
        Me.txtPyth2.BackgroundImage = Nothing
        Me.txtPyth2.Font = Nothing
        Me.txtPyth2.Name = "txtPyth2"
        '
        'txtPyth1
        '
        Me.txtPyth1.AccessibleDescription = Nothing
        Me.txtPyth1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPyth1, "txtPyth1")
        Me.txtPyth1.BackgroundImage = Nothing
        Me.txtPyth1.Font = Nothing
        Me.txtPyth1.Name = "txtPyth1"
        '
        'tabpCtyruhelnik
        '
        Me.tabpCtyruhelnik.AccessibleDescription = Nothing
        Me.tabpCtyruhelnik.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpCtyruhelnik, "tabpCtyruhelnik")
        Me.tabpCtyruhelnik.BackgroundImage = Nothing
        Me.tabpCtyruhelnik.Controls.Add(Me.picLichobeznik)
        Me.tabpCtyruhelnik.Controls.Add(Me.lblCtverec)
        Me.tabpCtyruhelnik.Controls.Add(Me.picCtverec)
        Me.tabpCtyruhelnik.Controls.Add(Me.grpCtyruhelnik)
        Me.tabpCtyruhelnik.Font = Nothing
        Me.tabpCtyruhelnik.Name = "tabpCtyruhelnik"
        Me.tabpCtyruhelnik.UseVisualStyleBackColor = True
        '
        'picLichobeznik
        '
        Me.picLichobeznik.AccessibleDescription = Nothing
        Me.picLichobeznik.AccessibleName = Nothing
        resources.ApplyResources(Me.picLichobeznik, "picLichobeznik")
        Me.picLichobeznik.BackgroundImage = Nothing
        Me.picLichobeznik.Font = Nothing
        Me.picLichobeznik.ImageLocation = Nothing
        Me.picLichobeznik.Name = "picLichobeznik"
        Me.picLichobeznik.TabStop = False
        '
        'lblCtverec
        '
        Me.lblCtverec.AccessibleDescription = Nothing
        Me.lblCtverec.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtverec, "lblCtverec")
        Me.lblCtverec.Font = Nothing
        Me.lblCtverec.Name = "lblCtverec"
        '
        'picCtverec
        '
        Me.picCtverec.AccessibleDescription = Nothing
        Me.picCtverec.AccessibleName = Nothing
        resources.ApplyResources(Me.picCtverec, "picCtverec")
        Me.picCtverec.BackgroundImage = Nothing
        Me.picCtverec.Font = Nothing
        Me.picCtverec.ImageLocation = Nothing
        Me.picCtverec.Name = "picCtverec"
        Me.picCtverec.TabStop = False
        '
        'grpCtyruhelnik
        '
        Me.grpCtyruhelnik.AccessibleDescription = Nothing
        Me.grpCtyruhelnik.AccessibleName = Nothing
        resources.ApplyResources(Me.grpCtyruhelnik, "grpCtyruhelnik")
        Me.grpCtyruhelnik.BackgroundImage = Nothing
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrInfo2)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrInfo)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrRO)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrS)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrO)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrRV)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrV)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrU)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrH)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrB)
        Me.grpCtyruhelnik.Controls.Add(Me.lblCtyrA)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrRO)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrS)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrO)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrRV)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrV)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrU)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrH)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrB)
        Me.grpCtyruhelnik.Controls.Add(Me.btnCtyrCalculate)
        Me.grpCtyruhelnik.Controls.Add(Me.txtCtyrA)
        Me.grpCtyruhelnik.Controls.Add(Me.grpCtyrTvar)
        Me.grpCtyruhelnik.Font = Nothing
        Me.grpCtyruhelnik.Name = "grpCtyruhelnik"
        Me.grpCtyruhelnik.TabStop = False
        '
        'lblCtyrInfo2
        '
        Me.lblCtyrInfo2.AccessibleDescription = Nothing
        Me.lblCtyrInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrInfo2, "lblCtyrInfo2")
        Me.lblCtyrInfo2.Font = Nothing
        Me.lblCtyrInfo2.Name = "lblCtyrInfo2"
        '
        'lblCtyrInfo
        '
        Me.lblCtyrInfo.AccessibleDescription = Nothing
        Me.lblCtyrInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrInfo, "lblCtyrInfo")
        Me.lblCtyrInfo.Font = Nothing
        Me.lblCtyrInfo.Name = "lblCtyrInfo"
        '
        'lblCtyrRO
        '
        Me.lblCtyrRO.AccessibleDescription = Nothing
        Me.lblCtyrRO.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrRO, "lblCtyrRO")
        Me.lblCtyrRO.Font = Nothing
        Me.lblCtyrRO.Name = "lblCtyrRO"
        '
        'lblCtyrS
        '
        Me.lblCtyrS.AccessibleDescription = Nothing
        Me.lblCtyrS.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrS, "lblCtyrS")
        Me.lblCtyrS.Font = Nothing
        Me.lblCtyrS.Name = "lblCtyrS"
        '
        'lblCtyrO
        '
        Me.lblCtyrO.AccessibleDescription = Nothing
        Me.lblCtyrO.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrO, "lblCtyrO")
        Me.lblCtyrO.Font = Nothing
        Me.lblCtyrO.Name = "lblCtyrO"
        '
        'lblCtyrRV
        '
        Me.lblCtyrRV.AccessibleDescription = Nothing
        Me.lblCtyrRV.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrRV, "lblCtyrRV")
        Me.lblCtyrRV.Font = Nothing
        Me.lblCtyrRV.Name = "lblCtyrRV"
        '
        'lblCtyrV
        '
        Me.lblCtyrV.AccessibleDescription = Nothing
        Me.lblCtyrV.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrV, "lblCtyrV")
        Me.lblCtyrV.Font = Nothing
        Me.lblCtyrV.Name = "lblCtyrV"
        '
        'lblCtyrU
        '
        Me.lblCtyrU.AccessibleDescription = Nothing
        Me.lblCtyrU.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrU, "lblCtyrU")
        Me.lblCtyrU.Font = Nothing
        Me.lblCtyrU.Name = "lblCtyrU"
        '
        'lblCtyrH
        '
        Me.lblCtyrH.AccessibleDescription = Nothing
        Me.lblCtyrH.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrH, "lblCtyrH")
        Me.lblCtyrH.Font = Nothing
        Me.lblCtyrH.Name = "lblCtyrH"
        '
        'lblCtyrB
        '
        Me.lblCtyrB.AccessibleDescription = Nothing
        Me.lblCtyrB.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrB, "lblCtyrB")
        Me.lblCtyrB.Font = Nothing
        Me.lblCtyrB.Name = "lblCtyrB"
        '
        'lblCtyrA
        '
        Me.lblCtyrA.AccessibleDescription = Nothing
        Me.lblCtyrA.AccessibleName = Nothing
        resources.ApplyResources(Me.lblCtyrA, "lblCtyrA")
        Me.lblCtyrA.Font = Nothing
        Me.lblCtyrA.Name = "lblCtyrA"
        '
        'txtCtyrRO
        '
        Me.txtCtyrRO.AccessibleDescription = Nothing
        Me.txtCtyrRO.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrRO, "txtCtyrRO")
        Me.txtCtyrRO.BackgroundImage = Nothing
        Me.txtCtyrRO.Font = Nothing
        Me.txtCtyrRO.Name = "txtCtyrRO"
        Me.txtCtyrRO.ReadOnly = True
        '
        'txtCtyrS
        '
        Me.txtCtyrS.AccessibleDescription = Nothing
        Me.txtCtyrS.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrS, "txtCtyrS")
        Me.txtCtyrS.BackgroundImage = Nothing
        Me.txtCtyrS.Font = Nothing
        Me.txtCtyrS.Name = "txtCtyrS"
        Me.txtCtyrS.ReadOnly = True
        '
        'txtCtyrO
        '
        Me.txtCtyrO.AccessibleDescription = Nothing
        Me.txtCtyrO.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrO, "txtCtyrO")
        Me.txtCtyrO.BackgroundImage = Nothing
        Me.txtCtyrO.Font = Nothing
        Me.txtCtyrO.Name = "txtCtyrO"
        Me.txtCtyrO.ReadOnly = True
        '
        'txtCtyrRV
        '
        Me.txtCtyrRV.AccessibleDescription = Nothing
        Me.txtCtyrRV.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrRV, "txtCtyrRV")
        Me.txtCtyrRV.BackgroundImage = Nothing
        Me.txtCtyrRV.Font = Nothing
        Me.txtCtyrRV.Name = "txtCtyrRV"
        Me.txtCtyrRV.ReadOnly = True
        '
        'txtCtyrV
        '
        Me.txtCtyrV.AccessibleDescription = Nothing
        Me.txtCtyrV.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrV, "txtCtyrV")
        Me.txtCtyrV.BackgroundImage = Nothing
        Me.txtCtyrV.Font = Nothing
        Me.txtCtyrV.Name = "txtCtyrV"
        Me.txtCtyrV.ReadOnly = True
        '
        'txtCtyrU
        '
        Me.txtCtyrU.AccessibleDescription = Nothing
        Me.txtCtyrU.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrU, "txtCtyrU")
        Me.txtCtyrU.BackgroundImage = Nothing
        Me.txtCtyrU.Font = Nothing
        Me.txtCtyrU.Name = "txtCtyrU"
        Me.txtCtyrU.ReadOnly = True
        '
        'txtCtyrH
        '
        Me.txtCtyrH.AccessibleDescription = Nothing
        Me.txtCtyrH.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrH, "txtCtyrH")
        Me.txtCtyrH.BackgroundImage = Nothing
        Me.txtCtyrH.Font = Nothing
        Me.txtCtyrH.Name = "txtCtyrH"
        Me.txtCtyrH.ReadOnly = True
        '
        'txtCtyrB
        '
        Me.txtCtyrB.AccessibleDescription = Nothing
        Me.txtCtyrB.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrB, "txtCtyrB")
        Me.txtCtyrB.BackgroundImage = Nothing
        Me.txtCtyrB.Font = Nothing
        Me.txtCtyrB.Name = "txtCtyrB"
        Me.txtCtyrB.ReadOnly = True
        '
        'btnCtyrCalculate
        '
        Me.btnCtyrCalculate.AccessibleDescription = Nothing
        Me.btnCtyrCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnCtyrCalculate, "btnCtyrCalculate")
        Me.btnCtyrCalculate.BackgroundImage = Nothing
        Me.btnCtyrCalculate.Font = Nothing
        Me.btnCtyrCalculate.Name = "btnCtyrCalculate"
        Me.btnCtyrCalculate.UseVisualStyleBackColor = True
        '
        'txtCtyrA
        '
        Me.txtCtyrA.AccessibleDescription = Nothing
        Me.txtCtyrA.AccessibleName = Nothing
        resources.ApplyResources(Me.txtCtyrA, "txtCtyrA")
        Me.txtCtyrA.BackgroundImage = Nothing
        Me.txtCtyrA.Font = Nothing
        Me.txtCtyrA.Name = "txtCtyrA"
        Me.txtCtyrA.ReadOnly = True
        '
        'grpCtyrTvar
        '
        Me.grpCtyrTvar.AccessibleDescription = Nothing
        Me.grpCtyrTvar.AccessibleName = Nothing
        resources.ApplyResources(Me.grpCtyrTvar, "grpCtyrTvar")
        Me.grpCtyrTvar.BackgroundImage = Nothing
        Me.grpCtyrTvar.Controls.Add(Me.cmbCtyrTvar)
        Me.grpCtyrTvar.Font = Nothing
        Me.grpCtyrTvar.Name = "grpCtyrTvar"
        Me.grpCtyrTvar.TabStop = False
        '
        'cmbCtyrTvar
        '
        Me.cmbCtyrTvar.AccessibleDescription = Nothing
        Me.cmbCtyrTvar.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbCtyrTvar, "cmbCtyrTvar")
        Me.cmbCtyrTvar.BackgroundImage = Nothing
        Me.cmbCtyrTvar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCtyrTvar.Font = Nothing
        Me.cmbCtyrTvar.FormattingEnabled = True
        Me.cmbCtyrTvar.Items.AddRange(New Object() {resources.GetString("cmbCtyrTvar.Items"), resources.GetString("cmbCtyrTvar.Items1"), resources.GetString("cmbCtyrTvar.Items2"), resources.GetString("cmbCtyrTvar.Items3")})
        Me.cmbCtyrTvar.Name = "cmbCtyrTvar"
        '
        'tabpDelit
        '
        Me.tabpDelit.AccessibleDescription = Nothing
        Me.tabpDelit.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpDelit, "tabpDelit")
        Me.tabpDelit.BackgroundImage = Nothing
        Me.tabpDelit.Controls.Add(Me.tableDelitel)
        Me.tabpDelit.Font = Nothing
        Me.tabpDelit.Name = "tabpDelit"
        Me.tabpDelit.UseVisualStyleBackColor = True
        '
        'tableDelitel
        '
        Me.tableDelitel.AccessibleDescription = Nothing
        Me.tableDelitel.AccessibleName = Nothing
        resources.ApplyResources(Me.tableDelitel, "tableDelitel")
        Me.tableDelitel.BackgroundImage = Nothing
        Me.tableDelitel.Controls.Add(Me.grpCelociselnyDelitel, 0, 0)
        Me.tableDelitel.Controls.Add(Me.grpPrvocislaRozsah, 1, 0)
        Me.tableDelitel.Controls.Add(Me.grpSoucinPrvocisel, 1, 1)
        Me.tableDelitel.Font = Nothing
        Me.tableDelitel.Name = "tableDelitel"
        '
        'grpCelociselnyDelitel
        '
        Me.grpCelociselnyDelitel.AccessibleDescription = Nothing
        Me.grpCelociselnyDelitel.AccessibleName = Nothing
        resources.ApplyResources(Me.grpCelociselnyDelitel, "grpCelociselnyDelitel")
        Me.grpCelociselnyDelitel.BackgroundImage = Nothing
        Me.grpCelociselnyDelitel.Controls.Add(Me.txtDelitCelociselnyDelitel)
        Me.grpCelociselnyDelitel.Controls.Add(Me.lblDelitCelociselne)
        Me.grpCelociselnyDelitel.Controls.Add(Me.btnDelitCelociselne)
        Me.grpCelociselnyDelitel.Controls.Add(Me.lblDelitPrvocislo)
        Me.grpCelociselnyDelitel.Controls.Add(Me.lblDelitCelociselnyDelitel)
        Me.grpCelociselnyDelitel.Controls.Add(Me.lblDelitCislo)
        Me.grpCelociselnyDelitel.Controls.Add(Me.txtDelitCislo)
        Me.grpCelociselnyDelitel.Font = Nothing
        Me.grpCelociselnyDelitel.Name = "grpCelociselnyDelitel"
        Me.grpCelociselnyDelitel.TabStop = False
        '
        'txtDelitCelociselnyDelitel
        '
        Me.txtDelitCelociselnyDelitel.AccessibleDescription = Nothing
        Me.txtDelitCelociselnyDelitel.AccessibleName = Nothing
        resources.ApplyResources(Me.txtDelitCelociselnyDelitel, "txtDelitCelociselnyDelitel")
        Me.txtDelitCelociselnyDelitel.BackgroundImage = Nothing
        Me.txtDelitCelociselnyDelitel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDelitCelociselnyDelitel.Font = Nothing
        Me.txtDelitCelociselnyDelitel.Name = "txtDelitCelociselnyDelitel"
        Me.txtDelitCelociselnyDelitel.ReadOnly = True
        '
        'lblDelitCelociselne
        '
        Me.lblDelitCelociselne.AccessibleDescription = Nothing
        Me.lblDelitCelociselne.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDelitCelociselne, "lblDelitCelociselne")
        Me.lblDelitCelociselne.Font = Nothing
        Me.lblDelitCelociselne.Name = "lblDelitCelociselne"
        '
        'btnDelitCelociselne
        '
        Me.btnDelitCelociselne.AccessibleDescription = Nothing
        Me.btnDelitCelociselne.AccessibleName = Nothing
        resources.ApplyResources(Me.btnDelitCelociselne, "btnDelitCelociselne")
        Me.btnDelitCelociselne.BackgroundImage = Nothing
        Me.btnDelitCelociselne.Font = Nothing
        Me.btnDelitCelociselne.Name = "btnDelitCelociselne"
        Me.btnDelitCelociselne.UseVisualStyleBackColor = True
        '
        'lblDelitPrvocislo
        '
        Me.lblDelitPrvocislo.AccessibleDescription = Nothing
        Me.lblDelitPrvocislo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDelitPrvocislo, "lblDelitPrvocislo")
        Me.lblDelitPrvocislo.Font = Nothing
        Me.lblDelitPrvocislo.Name = "lblDelitPrvocislo"
        '
        'lblDelitCelociselnyDelitel
        '
        Me.lblDelitCelociselnyDelitel.AccessibleDescription = Nothing
        Me.lblDelitCelociselnyDelitel.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDelitCelociselnyDelitel, "lblDelitCelociselnyDelitel")
        Me.lblDelitCelociselnyDelitel.Font = Nothing
        Me.lblDelitCelociselnyDelitel.Name = "lblDelitCelociselnyDelitel"
        '
        'lblDelitCislo
        '
        Me.lblDelitCislo.AccessibleDescription = Nothing
        Me.lblDelitCislo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDelitCislo, "lblDelitCislo")
        Me.lblDelitCislo.Font = Nothing
        Me.lblDelitCislo.Name = "lblDelitCislo"
        '
        'txtDelitCislo
        '
        Me.txtDelitCislo.AccessibleDescription = Nothing
        Me.txtDelitCislo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtDelitCislo, "txtDelitCislo")
        Me.txtDelitCislo.BackgroundImage = Nothing
        Me.txtDelitCislo.Font = Nothing
        Me.txtDelitCislo.Name = "txtDelitCislo"
        '
        'grpPrvocislaRozsah
        '
        Me.grpPrvocislaRozsah.AccessibleDescription = Nothing
        Me.grpPrvocislaRozsah.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPrvocislaRozsah, "grpPrvocislaRozsah")
        Me.grpPrvocislaRozsah.BackgroundImage = Nothing
        Me.grpPrvocislaRozsah.Controls.Add(Me.txtRozsahVysledek)
        Me.grpPrvocislaRozsah.Controls.Add(Me.lblDelitRozsah)
        Me.grpPrvocislaRozsah.Controls.Add(Me.lblRozsahVysledek)
        Me.grpPrvocislaRozsah.Controls.Add(Me.lblRozsahCisla)
        Me.grpPrvocislaRozsah.Controls.Add(Me.txtRozsahDo)
        Me.grpPrvocislaRozsah.Controls.Add(Me.txtRozsahOd)
        Me.grpPrvocislaRozsah.Controls.Add(Me.btnRozsah)
        Me.grpPrvocislaRozsah.Font = Nothing
        Me.grpPrvocislaRozsah.Name = "grpPrvocislaRozsah"
        Me.grpPrvocislaRozsah.TabStop = False
        '
        'txtRozsahVysledek
        '
        Me.txtRozsahVysledek.AccessibleDescription = Nothing
        Me.txtRozsahVysledek.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRozsahVysledek, "txtRozsahVysledek")
        Me.txtRozsahVysledek.BackgroundImage = Nothing
        Me.txtRozsahVysledek.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRozsahVysledek.Font = Nothing
        Me.txtRozsahVysledek.Name = "txtRozsahVysledek"
        Me.txtRozsahVysledek.ReadOnly = True
        '
        'lblDelitRozsah
        '
        Me.lblDelitRozsah.AccessibleDescription = Nothing
        Me.lblDelitRozsah.AccessibleName = Nothing
        resources.ApplyResources(Me.lblDelitRozsah, "lblDelitRozsah")
        Me.lblDelitRozsah.Font = Nothing
        Me.lblDelitRozsah.Name = "lblDelitRozsah"
        '
        'lblRozsahVysledek
        '
        Me.lblRozsahVysledek.AccessibleDescription = Nothing
        Me.lblRozsahVysledek.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRozsahVysledek, "lblRozsahVysledek")
        Me.lblRozsahVysledek.Font = Nothing
        Me.lblRozsahVysledek.Name = "lblRozsahVysledek"
        '
        'lblRozsahCisla
        '
        Me.lblRozsahCisla.AccessibleDescription = Nothing
        Me.lblRozsahCisla.AccessibleName = Nothing
        resources.ApplyResources(Me.lblRozsahCisla, "lblRozsahCisla")
        Me.lblRozsahCisla.Font = Nothing
        Me.lblRozsahCisla.Name = "lblRozsahCisla"
        '
        'txtRozsahDo
        '
        Me.txtRozsahDo.AccessibleDescription = Nothing
        Me.txtRozsahDo.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRozsahDo, "txtRozsahDo")
        Me.txtRozsahDo.BackgroundImage = Nothing
        Me.txtRozsahDo.Font = Nothing
        Me.txtRozsahDo.Name = "txtRozsahDo"
        '
        'txtRozsahOd
        '
        Me.txtRozsahOd.AccessibleDescription = Nothing
        Me.txtRozsahOd.AccessibleName = Nothing
        resources.ApplyResources(Me.txtRozsahOd, "txtRozsahOd")
        Me.txtRozsahOd.BackgroundImage = Nothing
        Me.txtRozsahOd.Font = Nothing
        Me.txtRozsahOd.Name = "txtRozsahOd"
        '
        'btnRozsah
        '
        Me.btnRozsah.AccessibleDescription = Nothing
        Me.btnRozsah.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRozsah, "btnRozsah")
        Me.btnRozsah.BackgroundImage = Nothing
        Me.btnRozsah.Font = Nothing
        Me.btnRozsah.Name = "btnRozsah"
        Me.btnRozsah.UseVisualStyleBackColor = True
        '
        'grpSoucinPrvocisel
        '
        Me.grpSoucinPrvocisel.AccessibleDescription = Nothing
        Me.grpSoucinPrvocisel.AccessibleName = Nothing
        resources.ApplyResources(Me.grpSoucinPrvocisel, "grpSoucinPrvocisel")
        Me.grpSoucinPrvocisel.BackgroundImage = Nothing
        Me.grpSoucinPrvocisel.Controls.Add(Me.txtFactorResult)
        Me.grpSoucinPrvocisel.Controls.Add(Me.btnFactor)
        Me.grpSoucinPrvocisel.Controls.Add(Me.lblFactor)
        Me.grpSoucinPrvocisel.Controls.Add(Me.txtFactorNumber)
        Me.grpSoucinPrvocisel.Font = Nothing
        Me.grpSoucinPrvocisel.Name = "grpSoucinPrvocisel"
        Me.grpSoucinPrvocisel.TabStop = False
        '
        'txtFactorResult
        '
        Me.txtFactorResult.AccessibleDescription = Nothing
        Me.txtFactorResult.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFactorResult, "txtFactorResult")
        Me.txtFactorResult.BackgroundImage = Nothing
        Me.txtFactorResult.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFactorResult.Font = Nothing
        Me.txtFactorResult.Name = "txtFactorResult"
        Me.txtFactorResult.ReadOnly = True
        '
        'btnFactor
        '
        Me.btnFactor.AccessibleDescription = Nothing
        Me.btnFactor.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFactor, "btnFactor")
        Me.btnFactor.BackgroundImage = Nothing
        Me.btnFactor.Font = Nothing
        Me.btnFactor.Name = "btnFactor"
        Me.btnFactor.UseVisualStyleBackColor = True
        '
        'lblFactor
        '
        Me.lblFactor.AccessibleDescription = Nothing
        Me.lblFactor.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFactor, "lblFactor")
        Me.lblFactor.Font = Nothing
        Me.lblFactor.Name = "lblFactor"
        '
        'txtFactorNumber
        '
        Me.txtFactorNumber.AccessibleDescription = Nothing
        Me.txtFactorNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFactorNumber, "txtFactorNumber")
        Me.txtFactorNumber.BackgroundImage = Nothing
        Me.txtFactorNumber.Font = Nothing
        Me.txtFactorNumber.Name = "txtFactorNumber"
        '
        'tabpPosloupnost
        '
        Me.tabpPosloupnost.AccessibleDescription = Nothing
        Me.tabpPosloupnost.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpPosloupnost, "tabpPosloupnost")
        Me.tabpPosloupnost.BackgroundImage = Nothing
        Me.tabpPosloupnost.Controls.Add(Me.tabPosloupnost)
        Me.tabpPosloupnost.Font = Nothing
        Me.tabpPosloupnost.Name = "tabpPosloupnost"
        Me.tabpPosloupnost.UseVisualStyleBackColor = True
        '
        'tabPosloupnost
        '
        Me.tabPosloupnost.AccessibleDescription = Nothing
        Me.tabPosloupnost.AccessibleName = Nothing
        resources.ApplyResources(Me.tabPosloupnost, "tabPosloupnost")
        Me.tabPosloupnost.BackgroundImage = Nothing
        Me.tabPosloupnost.Controls.Add(Me.tabpAritmeticka)
        Me.tabPosloupnost.Controls.Add(Me.tabpGeometricka)
        Me.tabPosloupnost.Controls.Add(Me.tabpNekonecnaGeom)
        Me.tabPosloupnost.Controls.Add(Me.tabpFibonacci)
        Me.tabPosloupnost.Font = Nothing
        Me.tabPosloupnost.Name = "tabPosloupnost"
        Me.tabPosloupnost.SelectedIndex = 0
        '
        'tabpAritmeticka
        '
        Me.tabpAritmeticka.AccessibleDescription = Nothing
        Me.tabpAritmeticka.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpAritmeticka, "tabpAritmeticka")
        Me.tabpAritmeticka.BackgroundImage = Nothing
        Me.tabpAritmeticka.Controls.Add(Me.grpPoslAritm)
        Me.tabpAritmeticka.Font = Nothing
        Me.tabpAritmeticka.Name = "tabpAritmeticka"
        Me.tabpAritmeticka.UseVisualStyleBackColor = True
        '
        'grpPoslAritm
        '
        Me.grpPoslAritm.AccessibleDescription = Nothing
        Me.grpPoslAritm.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPoslAritm, "grpPoslAritm")
        Me.grpPoslAritm.BackgroundImage = Nothing
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmInfo3)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmInfo2)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmS)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmR)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmSoucet)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmInfo1)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetSoucet)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmVycetAs)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmVycetAr)
        Me.grpPoslAritm.Controls.Add(Me.btnPoslAritmVycetCalculate)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetUkazka)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmUkazka)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmDiference)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetPocet)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmPocet)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetDiference)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmIndexy)
        Me.grpPoslAritm.Controls.Add(Me.lblPoslAritmHodnoty)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetHodnotaR)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetHodnotaS)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetIndexR)
        Me.grpPoslAritm.Controls.Add(Me.txtPoslAritmVycetIndexS)
        Me.grpPoslAritm.Font = Nothing
        Me.grpPoslAritm.Name = "grpPoslAritm"
        Me.grpPoslAritm.TabStop = False
        '
        'lblPoslAritmInfo3
        '
        Me.lblPoslAritmInfo3.AccessibleDescription = Nothing
        Me.lblPoslAritmInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmInfo3, "lblPoslAritmInfo3")
        Me.lblPoslAritmInfo3.Font = Nothing
        Me.lblPoslAritmInfo3.Name = "lblPoslAritmInfo3"
        '
        'lblPoslAritmInfo2
        '
        Me.lblPoslAritmInfo2.AccessibleDescription = Nothing
        Me.lblPoslAritmInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmInfo2, "lblPoslAritmInfo2")
        Me.lblPoslAritmInfo2.Font = Nothing
        Me.lblPoslAritmInfo2.Name = "lblPoslAritmInfo2"
        '
        'lblPoslAritmS
        '
        Me.lblPoslAritmS.AccessibleDescription = Nothing
        Me.lblPoslAritmS.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmS, "lblPoslAritmS")
        Me.lblPoslAritmS.Font = Nothing
        Me.lblPoslAritmS.Name = "lblPoslAritmS"
        '
        'lblPoslAritmR
        '
        Me.lblPoslAritmR.AccessibleDescription = Nothing
        Me.lblPoslAritmR.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmR, "lblPoslAritmR")
        Me.lblPoslAritmR.Font = Nothing
        Me.lblPoslAritmR.Name = "lblPoslAritmR"
        '
        'lblPoslAritmSoucet
        '
        Me.lblPoslAritmSoucet.AccessibleDescription = Nothing
        Me.lblPoslAritmSoucet.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmSoucet, "lblPoslAritmSoucet")
        Me.lblPoslAritmSoucet.Font = Nothing
        Me.lblPoslAritmSoucet.Name = "lblPoslAritmSoucet"
        '
        'lblPoslAritmInfo1
        '
        Me.lblPoslAritmInfo1.AccessibleDescription = Nothing
        Me.lblPoslAritmInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmInfo1, "lblPoslAritmInfo1")
        Me.lblPoslAritmInfo1.Font = Nothing
        Me.lblPoslAritmInfo1.Name = "lblPoslAritmInfo1"
        '
        'txtPoslAritmVycetSoucet
        '
        Me.txtPoslAritmVycetSoucet.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetSoucet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetSoucet, "txtPoslAritmVycetSoucet")
        Me.txtPoslAritmVycetSoucet.BackgroundImage = Nothing
        Me.txtPoslAritmVycetSoucet.Font = Nothing
        Me.txtPoslAritmVycetSoucet.Name = "txtPoslAritmVycetSoucet"
        Me.txtPoslAritmVycetSoucet.ReadOnly = True
        '
        'lblPoslAritmVycetAs
        '
        Me.lblPoslAritmVycetAs.AccessibleDescription = Nothing
        Me.lblPoslAritmVycetAs.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmVycetAs, "lblPoslAritmVycetAs")
        Me.lblPoslAritmVycetAs.Font = Nothing
        Me.lblPoslAritmVycetAs.Name = "lblPoslAritmVycetAs"
        '
        'lblPoslAritmVycetAr
        '
        Me.lblPoslAritmVycetAr.AccessibleDescription = Nothing
        Me.lblPoslAritmVycetAr.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmVycetAr, "lblPoslAritmVycetAr")
        Me.lblPoslAritmVycetAr.Font = Nothing
        Me.lblPoslAritmVycetAr.Name = "lblPoslAritmVycetAr"
        '
        'btnPoslAritmVycetCalculate
        '
        Me.btnPoslAritmVycetCalculate.AccessibleDescription = Nothing
        Me.btnPoslAritmVycetCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPoslAritmVycetCalculate, "btnPoslAritmVycetCalculate")
        Me.btnPoslAritmVycetCalculate.BackgroundImage = Nothing
        Me.btnPoslAritmVycetCalculate.Font = Nothing
        Me.btnPoslAritmVycetCalculate.Name = "btnPoslAritmVycetCalculate"
        Me.btnPoslAritmVycetCalculate.UseVisualStyleBackColor = True
        '
        'txtPoslAritmVycetUkazka
        '
        Me.txtPoslAritmVycetUkazka.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetUkazka, "txtPoslAritmVycetUkazka")
        Me.txtPoslAritmVycetUkazka.BackgroundImage = Nothing
        Me.txtPoslAritmVycetUkazka.Font = Nothing
        Me.txtPoslAritmVycetUkazka.Name = "txtPoslAritmVycetUkazka"
        Me.txtPoslAritmVycetUkazka.ReadOnly = True
        '
        'lblPoslAritmUkazka
        '
        Me.lblPoslAritmUkazka.AccessibleDescription = Nothing
        Me.lblPoslAritmUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmUkazka, "lblPoslAritmUkazka")
        Me.lblPoslAritmUkazka.Font = Nothing
        Me.lblPoslAritmUkazka.Name = "lblPoslAritmUkazka"
        '
        'lblPoslAritmDiference
        '
        Me.lblPoslAritmDiference.AccessibleDescription = Nothing
        Me.lblPoslAritmDiference.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmDiference, "lblPoslAritmDiference")
        Me.lblPoslAritmDiference.Font = Nothing
        Me.lblPoslAritmDiference.Name = "lblPoslAritmDiference"
        '
        'txtPoslAritmVycetPocet
        '
        Me.txtPoslAritmVycetPocet.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetPocet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetPocet, "txtPoslAritmVycetPocet")
        Me.txtPoslAritmVycetPocet.BackgroundImage = Nothing
        Me.txtPoslAritmVycetPocet.Font = Nothing
        Me.txtPoslAritmVycetPocet.Name = "txtPoslAritmVycetPocet"
        '
        'lblPoslAritmPocet
        '
        Me.lblPoslAritmPocet.AccessibleDescription = Nothing
        Me.lblPoslAritmPocet.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmPocet, "lblPoslAritmPocet")
        Me.lblPoslAritmPocet.Font = Nothing
        Me.lblPoslAritmPocet.Name = "lblPoslAritmPocet"
        '
        'txtPoslAritmVycetDiference
        '
        Me.txtPoslAritmVycetDiference.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetDiference.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetDiference, "txtPoslAritmVycetDiference")
        Me.txtPoslAritmVycetDiference.BackgroundImage = Nothing
        Me.txtPoslAritmVycetDiference.Font = Nothing
        Me.txtPoslAritmVycetDiference.Name = "txtPoslAritmVycetDiference"
        Me.txtPoslAritmVycetDiference.ReadOnly = True
        '
        'lblPoslAritmIndexy
        '
        Me.lblPoslAritmIndexy.AccessibleDescription = Nothing
        Me.lblPoslAritmIndexy.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmIndexy, "lblPoslAritmIndexy")
        Me.lblPoslAritmIndexy.Font = Nothing
        Me.lblPoslAritmIndexy.Name = "lblPoslAritmIndexy"
        '
        'lblPoslAritmHodnoty
        '
        Me.lblPoslAritmHodnoty.AccessibleDescription = Nothing
        Me.lblPoslAritmHodnoty.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslAritmHodnoty, "lblPoslAritmHodnoty")
        Me.lblPoslAritmHodnoty.Font = Nothing
        Me.lblPoslAritmHodnoty.Name = "lblPoslAritmHodnoty"
        '
        'txtPoslAritmVycetHodnotaR
        '
        Me.txtPoslAritmVycetHodnotaR.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetHodnotaR.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetHodnotaR, "txtPoslAritmVycetHodnotaR")
        Me.txtPoslAritmVycetHodnotaR.BackgroundImage = Nothing
        Me.txtPoslAritmVycetHodnotaR.Font = Nothing
        Me.txtPoslAritmVycetHodnotaR.Name = "txtPoslAritmVycetHodnotaR"
        '
        'txtPoslAritmVycetHodnotaS
        '
        Me.txtPoslAritmVycetHodnotaS.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetHodnotaS.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetHodnotaS, "txtPoslAritmVycetHodnotaS")
        Me.txtPoslAritmVycetHodnotaS.BackgroundImage = Nothing
        Me.txtPoslAritmVycetHodnotaS.Font = Nothing
        Me.txtPoslAritmVycetHodnotaS.Name = "txtPoslAritmVycetHodnotaS"
        '
        'txtPoslAritmVycetIndexR
        '
        Me.txtPoslAritmVycetIndexR.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetIndexR.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetIndexR, "txtPoslAritmVycetIndexR")
        Me.txtPoslAritmVycetIndexR.BackgroundImage = Nothing
        Me.txtPoslAritmVycetIndexR.Font = Nothing
        Me.txtPoslAritmVycetIndexR.Name = "txtPoslAritmVycetIndexR"
        '
        'txtPoslAritmVycetIndexS
        '
        Me.txtPoslAritmVycetIndexS.AccessibleDescription = Nothing
        Me.txtPoslAritmVycetIndexS.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslAritmVycetIndexS, "txtPoslAritmVycetIndexS")
        Me.txtPoslAritmVycetIndexS.BackgroundImage = Nothing
        Me.txtPoslAritmVycetIndexS.Font = Nothing
        Me.txtPoslAritmVycetIndexS.Name = "txtPoslAritmVycetIndexS"
        '
        'tabpGeometricka
        '
        Me.tabpGeometricka.AccessibleDescription = Nothing
        Me.tabpGeometricka.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpGeometricka, "tabpGeometricka")
        Me.tabpGeometricka.BackgroundImage = Nothing
        Me.tabpGeometricka.Controls.Add(Me.grpPoslGeom)
        Me.tabpGeometricka.Font = Nothing
        Me.tabpGeometricka.Name = "tabpGeometricka"
        Me.tabpGeometricka.UseVisualStyleBackColor = True
        '
        'grpPoslGeom
        '
        Me.grpPoslGeom.AccessibleDescription = Nothing
        Me.grpPoslGeom.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPoslGeom, "grpPoslGeom")
        Me.grpPoslGeom.BackgroundImage = Nothing
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomInfo3)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomInfo2)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomS)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomR)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomSum)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomInfo1)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomSoucet)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomAs)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomAr)
        Me.grpPoslGeom.Controls.Add(Me.btnPoslGeomCalculate)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomUkazka)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomUkazka)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomQ)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomPocet)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomNumber)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomQ)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomIndexes)
        Me.grpPoslGeom.Controls.Add(Me.lblPoslGeomValues)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomHodnotaR)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomHodnotaS)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomIndexR)
        Me.grpPoslGeom.Controls.Add(Me.txtPoslGeomIndexS)
        Me.grpPoslGeom.Font = Nothing
        Me.grpPoslGeom.Name = "grpPoslGeom"
        Me.grpPoslGeom.TabStop = False
        '
        'lblPoslGeomInfo3
        '
        Me.lblPoslGeomInfo3.AccessibleDescription = Nothing
        Me.lblPoslGeomInfo3.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomInfo3, "lblPoslGeomInfo3")
        Me.lblPoslGeomInfo3.Font = Nothing
        Me.lblPoslGeomInfo3.Name = "lblPoslGeomInfo3"
        '
        'lblPoslGeomInfo2
        '
        Me.lblPoslGeomInfo2.AccessibleDescription = Nothing
        Me.lblPoslGeomInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomInfo2, "lblPoslGeomInfo2")
        Me.lblPoslGeomInfo2.Font = Nothing
        Me.lblPoslGeomInfo2.Name = "lblPoslGeomInfo2"
        '
        'lblPoslGeomS
        '
        Me.lblPoslGeomS.AccessibleDescription = Nothing
        Me.lblPoslGeomS.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomS, "lblPoslGeomS")
        Me.lblPoslGeomS.Font = Nothing
        Me.lblPoslGeomS.Name = "lblPoslGeomS"
        '
        'lblPoslGeomR
        '
        Me.lblPoslGeomR.AccessibleDescription = Nothing
        Me.lblPoslGeomR.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomR, "lblPoslGeomR")
        Me.lblPoslGeomR.Font = Nothing
        Me.lblPoslGeomR.Name = "lblPoslGeomR"
        '
        'lblPoslGeomSum
        '
        Me.lblPoslGeomSum.AccessibleDescription = Nothing
        Me.lblPoslGeomSum.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomSum, "lblPoslGeomSum")
        Me.lblPoslGeomSum.Font = Nothing
        Me.lblPoslGeomSum.Name = "lblPoslGeomSum"
        '
        'lblPoslGeomInfo1
        '
        Me.lblPoslGeomInfo1.AccessibleDescription = Nothing
        Me.lblPoslGeomInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomInfo1, "lblPoslGeomInfo1")
        Me.lblPoslGeomInfo1.Font = Nothing
        Me.lblPoslGeomInfo1.Name = "lblPoslGeomInfo1"
        '
        'txtPoslGeomSoucet
        '
        Me.txtPoslGeomSoucet.AccessibleDescription = Nothing
        Me.txtPoslGeomSoucet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomSoucet, "txtPoslGeomSoucet")
        Me.txtPoslGeomSoucet.BackgroundImage = Nothing
        Me.txtPoslGeomSoucet.Font = Nothing
        Me.txtPoslGeomSoucet.Name = "txtPoslGeomSoucet"
        Me.txtPoslGeomSoucet.ReadOnly = True
        '
        'lblPoslGeomAs
        '
        Me.lblPoslGeomAs.AccessibleDescription = Nothing
        Me.lblPoslGeomAs.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomAs, "lblPoslGeomAs")
        Me.lblPoslGeomAs.Font = Nothing
        Me.lblPoslGeomAs.Name = "lblPoslGeomAs"
        '
        'lblPoslGeomAr
        '
        Me.lblPoslGeomAr.AccessibleDescription = Nothing
        Me.lblPoslGeomAr.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomAr, "lblPoslGeomAr")
        Me.lblPoslGeomAr.Font = Nothing
        Me.lblPoslGeomAr.Name = "lblPoslGeomAr"
        '
        'btnPoslGeomCalculate
        '
        Me.btnPoslGeomCalculate.AccessibleDescription = Nothing
        Me.btnPoslGeomCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPoslGeomCalculate, "btnPoslGeomCalculate")
        Me.btnPoslGeomCalculate.BackgroundImage = Nothing
        Me.btnPoslGeomCalculate.Font = Nothing
        Me.btnPoslGeomCalculate.Name = "btnPoslGeomCalculate"
        Me.btnPoslGeomCalculate.UseVisualStyleBackColor = True
        '
        'txtPoslGeomUkazka
        '
        Me.txtPoslGeomUkazka.AccessibleDescription = Nothing
        Me.txtPoslGeomUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomUkazka, "txtPoslGeomUkazka")
        Me.txtPoslGeomUkazka.BackgroundImage = Nothing
        Me.txtPoslGeomUkazka.Font = Nothing
        Me.txtPoslGeomUkazka.Name = "txtPoslGeomUkazka"
        Me.txtPoslGeomUkazka.ReadOnly = True
        '
        'lblPoslGeomUkazka
        '
        Me.lblPoslGeomUkazka.AccessibleDescription = Nothing
        Me.lblPoslGeomUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomUkazka, "lblPoslGeomUkazka")
        Me.lblPoslGeomUkazka.Font = Nothing
        Me.lblPoslGeomUkazka.Name = "lblPoslGeomUkazka"
        '
        'lblPoslGeomQ
        '
        Me.lblPoslGeomQ.AccessibleDescription = Nothing
        Me.lblPoslGeomQ.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomQ, "lblPoslGeomQ")
        Me.lblPoslGeomQ.Font = Nothing
        Me.lblPoslGeomQ.Name = "lblPoslGeomQ"
        '
        'txtPoslGeomPocet
        '
        Me.txtPoslGeomPocet.AccessibleDescription = Nothing
        Me.txtPoslGeomPocet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomPocet, "txtPoslGeomPocet")
        Me.txtPoslGeomPocet.BackgroundImage = Nothing
        Me.txtPoslGeomPocet.Font = Nothing
        Me.txtPoslGeomPocet.Name = "txtPoslGeomPocet"
        '
        'lblPoslGeomNumber
        '
        Me.lblPoslGeomNumber.AccessibleDescription = Nothing
        Me.lblPoslGeomNumber.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomNumber, "lblPoslGeomNumber")
        Me.lblPoslGeomNumber.Font = Nothing
        Me.lblPoslGeomNumber.Name = "lblPoslGeomNumber"
        '
        'txtPoslGeomQ
        '
        Me.txtPoslGeomQ.AccessibleDescription = Nothing
        Me.txtPoslGeomQ.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomQ, "txtPoslGeomQ")
        Me.txtPoslGeomQ.BackgroundImage = Nothing
        Me.txtPoslGeomQ.Font = Nothing
        Me.txtPoslGeomQ.Name = "txtPoslGeomQ"
        Me.txtPoslGeomQ.ReadOnly = True
        '
        'lblPoslGeomIndexes
        '
        Me.lblPoslGeomIndexes.AccessibleDescription = Nothing
        Me.lblPoslGeomIndexes.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomIndexes, "lblPoslGeomIndexes")
        Me.lblPoslGeomIndexes.Font = Nothing
        Me.lblPoslGeomIndexes.Name = "lblPoslGeomIndexes"
        '
        'lblPoslGeomValues
        '
        Me.lblPoslGeomValues.AccessibleDescription = Nothing
        Me.lblPoslGeomValues.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslGeomValues, "lblPoslGeomValues")
        Me.lblPoslGeomValues.Font = Nothing
        Me.lblPoslGeomValues.Name = "lblPoslGeomValues"
        '
        'txtPoslGeomHodnotaR
        '
        Me.txtPoslGeomHodnotaR.AccessibleDescription = Nothing
        Me.txtPoslGeomHodnotaR.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomHodnotaR, "txtPoslGeomHodnotaR")
        Me.txtPoslGeomHodnotaR.BackgroundImage = Nothing
        Me.txtPoslGeomHodnotaR.Font = Nothing
        Me.txtPoslGeomHodnotaR.Name = "txtPoslGeomHodnotaR"
        '
        'txtPoslGeomHodnotaS
        '
        Me.txtPoslGeomHodnotaS.AccessibleDescription = Nothing
        Me.txtPoslGeomHodnotaS.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomHodnotaS, "txtPoslGeomHodnotaS")
        Me.txtPoslGeomHodnotaS.BackgroundImage = Nothing
        Me.txtPoslGeomHodnotaS.Font = Nothing
        Me.txtPoslGeomHodnotaS.Name = "txtPoslGeomHodnotaS"
        '
        'txtPoslGeomIndexR
        '
        Me.txtPoslGeomIndexR.AccessibleDescription = Nothing
        Me.txtPoslGeomIndexR.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomIndexR, "txtPoslGeomIndexR")
        Me.txtPoslGeomIndexR.BackgroundImage = Nothing
        Me.txtPoslGeomIndexR.Font = Nothing
        Me.txtPoslGeomIndexR.Name = "txtPoslGeomIndexR"
        '
        'txtPoslGeomIndexS
        '
        Me.txtPoslGeomIndexS.AccessibleDescription = Nothing
        Me.txtPoslGeomIndexS.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslGeomIndexS, "txtPoslGeomIndexS")
        Me.txtPoslGeomIndexS.BackgroundImage = Nothing
        Me.txtPoslGeomIndexS.Font = Nothing
        Me.txtPoslGeomIndexS.Name = "txtPoslGeomIndexS"
        '
        'tabpNekonecnaGeom
        '
        Me.tabpNekonecnaGeom.AccessibleDescription = Nothing
        Me.tabpNekonecnaGeom.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpNekonecnaGeom, "tabpNekonecnaGeom")
        Me.tabpNekonecnaGeom.BackgroundImage = Nothing
        Me.tabpNekonecnaGeom.Controls.Add(Me.grpPoslNekon)
        Me.tabpNekonecnaGeom.Font = Nothing
        Me.tabpNekonecnaGeom.Name = "tabpNekonecnaGeom"
        Me.tabpNekonecnaGeom.UseVisualStyleBackColor = True
        '
        'grpPoslNekon
        '
        Me.grpPoslNekon.AccessibleDescription = Nothing
        Me.grpPoslNekon.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPoslNekon, "grpPoslNekon")
        Me.grpPoslNekon.BackgroundImage = Nothing
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonTyp)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonTypInfo)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonInfo2)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonSoucet)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonInfo1)
        Me.grpPoslNekon.Controls.Add(Me.txtPoslNekonSoucet)
        Me.grpPoslNekon.Controls.Add(Me.btnPoslNekonCalculate)
        Me.grpPoslNekon.Controls.Add(Me.txtPoslNekonUkazka)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonUkazka)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonQ)
        Me.grpPoslNekon.Controls.Add(Me.txtPoslNekonQ)
        Me.grpPoslNekon.Controls.Add(Me.lblPoslNekonHodnota)
        Me.grpPoslNekon.Controls.Add(Me.txtPoslNekonA1)
        Me.grpPoslNekon.Font = Nothing
        Me.grpPoslNekon.Name = "grpPoslNekon"
        Me.grpPoslNekon.TabStop = False
        '
        'lblPoslNekonTyp
        '
        Me.lblPoslNekonTyp.AccessibleDescription = Nothing
        Me.lblPoslNekonTyp.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonTyp, "lblPoslNekonTyp")
        Me.lblPoslNekonTyp.Font = Nothing
        Me.lblPoslNekonTyp.Name = "lblPoslNekonTyp"
        '
        'lblPoslNekonTypInfo
        '
        Me.lblPoslNekonTypInfo.AccessibleDescription = Nothing
        Me.lblPoslNekonTypInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonTypInfo, "lblPoslNekonTypInfo")
        Me.lblPoslNekonTypInfo.Font = Nothing
        Me.lblPoslNekonTypInfo.Name = "lblPoslNekonTypInfo"
        '
        'lblPoslNekonInfo2
        '
        Me.lblPoslNekonInfo2.AccessibleDescription = Nothing
        Me.lblPoslNekonInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonInfo2, "lblPoslNekonInfo2")
        Me.lblPoslNekonInfo2.Font = Nothing
        Me.lblPoslNekonInfo2.Name = "lblPoslNekonInfo2"
        '
        'lblPoslNekonSoucet
        '
        Me.lblPoslNekonSoucet.AccessibleDescription = Nothing
        Me.lblPoslNekonSoucet.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonSoucet, "lblPoslNekonSoucet")
        Me.lblPoslNekonSoucet.Font = Nothing
        Me.lblPoslNekonSoucet.Name = "lblPoslNekonSoucet"
        '
        'lblPoslNekonInfo1
        '
        Me.lblPoslNekonInfo1.AccessibleDescription = Nothing
        Me.lblPoslNekonInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonInfo1, "lblPoslNekonInfo1")
        Me.lblPoslNekonInfo1.Font = Nothing
        Me.lblPoslNekonInfo1.Name = "lblPoslNekonInfo1"
        '
        'txtPoslNekonSoucet
        '
        Me.txtPoslNekonSoucet.AccessibleDescription = Nothing
        Me.txtPoslNekonSoucet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslNekonSoucet, "txtPoslNekonSoucet")
        Me.txtPoslNekonSoucet.BackgroundImage = Nothing
        Me.txtPoslNekonSoucet.Font = Nothing
        Me.txtPoslNekonSoucet.Name = "txtPoslNekonSoucet"
        Me.txtPoslNekonSoucet.ReadOnly = True
        '
        'btnPoslNekonCalculate
        '
        Me.btnPoslNekonCalculate.AccessibleDescription = Nothing
        Me.btnPoslNekonCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPoslNekonCalculate, "btnPoslNekonCalculate")
        Me.btnPoslNekonCalculate.BackgroundImage = Nothing
        Me.btnPoslNekonCalculate.Font = Nothing
        Me.btnPoslNekonCalculate.Name = "btnPoslNekonCalculate"
        Me.btnPoslNekonCalculate.UseVisualStyleBackColor = True
        '
        'txtPoslNekonUkazka
        '
        Me.txtPoslNekonUkazka.AccessibleDescription = Nothing
        Me.txtPoslNekonUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslNekonUkazka, "txtPoslNekonUkazka")
        Me.txtPoslNekonUkazka.BackgroundImage = Nothing
        Me.txtPoslNekonUkazka.Font = Nothing
        Me.txtPoslNekonUkazka.Name = "txtPoslNekonUkazka"
        Me.txtPoslNekonUkazka.ReadOnly = True
        '
        'lblPoslNekonUkazka
        '
        Me.lblPoslNekonUkazka.AccessibleDescription = Nothing
        Me.lblPoslNekonUkazka.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonUkazka, "lblPoslNekonUkazka")
        Me.lblPoslNekonUkazka.Font = Nothing
        Me.lblPoslNekonUkazka.Name = "lblPoslNekonUkazka"
        '
        'lblPoslNekonQ
        '
        Me.lblPoslNekonQ.AccessibleDescription = Nothing
        Me.lblPoslNekonQ.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonQ, "lblPoslNekonQ")
        Me.lblPoslNekonQ.Font = Nothing
        Me.lblPoslNekonQ.Name = "lblPoslNekonQ"
        '
        'txtPoslNekonQ
        '
        Me.txtPoslNekonQ.AccessibleDescription = Nothing
        Me.txtPoslNekonQ.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslNekonQ, "txtPoslNekonQ")
        Me.txtPoslNekonQ.BackgroundImage = Nothing
        Me.txtPoslNekonQ.Font = Nothing
        Me.txtPoslNekonQ.Name = "txtPoslNekonQ"
        '
        'lblPoslNekonHodnota
        '
        Me.lblPoslNekonHodnota.AccessibleDescription = Nothing
        Me.lblPoslNekonHodnota.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslNekonHodnota, "lblPoslNekonHodnota")
        Me.lblPoslNekonHodnota.Font = Nothing
        Me.lblPoslNekonHodnota.Name = "lblPoslNekonHodnota"
        '
        'txtPoslNekonA1
        '
        Me.txtPoslNekonA1.AccessibleDescription = Nothing
        Me.txtPoslNekonA1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPoslNekonA1, "txtPoslNekonA1")
        Me.txtPoslNekonA1.BackgroundImage = Nothing
        Me.txtPoslNekonA1.Font = Nothing
        Me.txtPoslNekonA1.Name = "txtPoslNekonA1"
        '
        'tabpFibonacci
        '
        Me.tabpFibonacci.AccessibleDescription = Nothing
        Me.tabpFibonacci.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpFibonacci, "tabpFibonacci")
        Me.tabpFibonacci.BackgroundImage = Nothing
        Me.tabpFibonacci.Controls.Add(Me.grpPoslFibonacci)
        Me.tabpFibonacci.Font = Nothing
        Me.tabpFibonacci.Name = "tabpFibonacci"
        Me.tabpFibonacci.UseVisualStyleBackColor = True
        '
        'grpPoslFibonacci
        '
        Me.grpPoslFibonacci.AccessibleDescription = Nothing
        Me.grpPoslFibonacci.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPoslFibonacci, "grpPoslFibonacci")
        Me.grpPoslFibonacci.BackgroundImage = Nothing
        Me.grpPoslFibonacci.Controls.Add(Me.lblPoslFibonacciVysledek)
        Me.grpPoslFibonacci.Controls.Add(Me.btnFibonacciCalculate)
        Me.grpPoslFibonacci.Controls.Add(Me.txtFibonacciPosloupnost)
        Me.grpPoslFibonacci.Controls.Add(Me.lblFibonacciHowMany)
        Me.grpPoslFibonacci.Controls.Add(Me.txtFibonacciPocet)
        Me.grpPoslFibonacci.Controls.Add(Me.lblPoslFibonacciInfo)
        Me.grpPoslFibonacci.Font = Nothing
        Me.grpPoslFibonacci.Name = "grpPoslFibonacci"
        Me.grpPoslFibonacci.TabStop = False
        '
        'lblPoslFibonacciVysledek
        '
        Me.lblPoslFibonacciVysledek.AccessibleDescription = Nothing
        Me.lblPoslFibonacciVysledek.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslFibonacciVysledek, "lblPoslFibonacciVysledek")
        Me.lblPoslFibonacciVysledek.Font = Nothing
        Me.lblPoslFibonacciVysledek.Name = "lblPoslFibonacciVysledek"
        '
        'btnFibonacciCalculate
        '
        Me.btnFibonacciCalculate.AccessibleDescription = Nothing
        Me.btnFibonacciCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnFibonacciCalculate, "btnFibonacciCalculate")
        Me.btnFibonacciCalculate.BackgroundImage = Nothing
        Me.btnFibonacciCalculate.Font = Nothing
        Me.btnFibonacciCalculate.Name = "btnFibonacciCalculate"
        Me.btnFibonacciCalculate.UseVisualStyleBackColor = True
        '
        'txtFibonacciPosloupnost
        '
        Me.txtFibonacciPosloupnost.AccessibleDescription = Nothing
        Me.txtFibonacciPosloupnost.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFibonacciPosloupnost, "txtFibonacciPosloupnost")
        Me.txtFibonacciPosloupnost.BackgroundImage = Nothing
        Me.txtFibonacciPosloupnost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFibonacciPosloupnost.Font = Nothing
        Me.txtFibonacciPosloupnost.Name = "txtFibonacciPosloupnost"
        Me.txtFibonacciPosloupnost.ReadOnly = True
        '
        'lblFibonacciHowMany
        '
        Me.lblFibonacciHowMany.AccessibleDescription = Nothing
        Me.lblFibonacciHowMany.AccessibleName = Nothing
        resources.ApplyResources(Me.lblFibonacciHowMany, "lblFibonacciHowMany")
        Me.lblFibonacciHowMany.Font = Nothing
        Me.lblFibonacciHowMany.Name = "lblFibonacciHowMany"
        '
        'txtFibonacciPocet
        '
        Me.txtFibonacciPocet.AccessibleDescription = Nothing
        Me.txtFibonacciPocet.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFibonacciPocet, "txtFibonacciPocet")
        Me.txtFibonacciPocet.BackgroundImage = Nothing
        Me.txtFibonacciPocet.Font = Nothing
        Me.txtFibonacciPocet.Name = "txtFibonacciPocet"
        '
        'lblPoslFibonacciInfo
        '
        Me.lblPoslFibonacciInfo.AccessibleDescription = Nothing
        Me.lblPoslFibonacciInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPoslFibonacciInfo, "lblPoslFibonacciInfo")
        Me.lblPoslFibonacciInfo.Font = Nothing
        Me.lblPoslFibonacciInfo.Name = "lblPoslFibonacciInfo"
        '
        'tabpPrevody
        '
        Me.tabpPrevody.AccessibleDescription = Nothing
        Me.tabpPrevody.AccessibleName = Nothing
        resources.ApplyResources(Me.tabpPrevody, "tabpPrevody")
        Me.tabpPrevody.BackgroundImage = Nothing
        Me.tabpPrevody.Controls.Add(Me.grpPrevody)
        Me.tabpPrevody.Font = Nothing
        Me.tabpPrevody.Name = "tabpPrevody"
        Me.tabpPrevody.UseVisualStyleBackColor = True
        '
        'grpPrevody
        '
        Me.grpPrevody.AccessibleDescription = Nothing
        Me.grpPrevody.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPrevody, "grpPrevody")
        Me.grpPrevody.BackgroundImage = Nothing
        Me.grpPrevody.Controls.Add(Me.lblPrevodyInfo2)
        Me.grpPrevody.Controls.Add(Me.lblPrevodyInfo1)
        Me.grpPrevody.Controls.Add(Me.btnPrevodyCalculate)
        Me.grpPrevody.Controls.Add(Me.txtPrevodyVystup)
        Me.grpPrevody.Controls.Add(Me.txtPrevodyVstup)
        Me.grpPrevody.Controls.Add(Me.cmbPrevodyVystup)
        Me.grpPrevody.Controls.Add(Me.cmbPrevodyVstup)
        Me.grpPrevody.Controls.Add(Me.grpPrevodyTyp)
        Me.grpPrevody.Font = Nothing
        Me.grpPrevody.Name = "grpPrevody"
        Me.grpPrevody.TabStop = False
        '
        'lblPrevodyInfo2
        '
        Me.lblPrevodyInfo2.AccessibleDescription = Nothing
        Me.lblPrevodyInfo2.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPrevodyInfo2, "lblPrevodyInfo2")
        Me.lblPrevodyInfo2.Font = Nothing
        Me.lblPrevodyInfo2.Name = "lblPrevodyInfo2"
        '
        'lblPrevodyInfo1
        '
        Me.lblPrevodyInfo1.AccessibleDescription = Nothing
        Me.lblPrevodyInfo1.AccessibleName = Nothing
        resources.ApplyResources(Me.lblPrevodyInfo1, "lblPrevodyInfo1")
        Me.lblPrevodyInfo1.Font = Nothing
        Me.lblPrevodyInfo1.Name = "lblPrevodyInfo1"
        '
        'btnPrevodyCalculate
        '
        Me.btnPrevodyCalculate.AccessibleDescription = Nothing
        Me.btnPrevodyCalculate.AccessibleName = Nothing
        resources.ApplyResources(Me.btnPrevodyCalculate, "btnPrevodyCalculate")
        Me.btnPrevodyCalculate.BackgroundImage = Nothing
        Me.btnPrevodyCalculate.Font = Nothing
        Me.btnPrevodyCalculate.Name = "btnPrevodyCalculate"
        Me.btnPrevodyCalculate.UseVisualStyleBackColor = True
        '
        'txtPrevodyVystup
        '
        Me.txtPrevodyVystup.AccessibleDescription = Nothing
        Me.txtPrevodyVystup.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPrevodyVystup, "txtPrevodyVystup")
        Me.txtPrevodyVystup.BackgroundImage = Nothing
        Me.txtPrevodyVystup.Font = Nothing
        Me.txtPrevodyVystup.Name = "txtPrevodyVystup"
        '
        'txtPrevodyVstup
        '
        Me.txtPrevodyVstup.AccessibleDescription = Nothing
        Me.txtPrevodyVstup.AccessibleName = Nothing
        resources.ApplyResources(Me.txtPrevodyVstup, "txtPrevodyVstup")
        Me.txtPrevodyVstup.BackgroundImage = Nothing
        Me.txtPrevodyVstup.Font = Nothing
        Me.txtPrevodyVstup.Name = "txtPrevodyVstup"
        '
        'cmbPrevodyVystup
        '
        Me.cmbPrevodyVystup.AccessibleDescription = Nothing
        Me.cmbPrevodyVystup.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbPrevodyVystup, "cmbPrevodyVystup")
        Me.cmbPrevodyVystup.BackgroundImage = Nothing
        Me.cmbPrevodyVystup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrevodyVystup.Font = Nothing
        Me.cmbPrevodyVystup.FormattingEnabled = True
        Me.cmbPrevodyVystup.Name = "cmbPrevodyVystup"
        '
        'cmbPrevodyVstup
        '
        Me.cmbPrevodyVstup.AccessibleDescription = Nothing
        Me.cmbPrevodyVstup.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbPrevodyVstup, "cmbPrevodyVstup")
        Me.cmbPrevodyVstup.BackgroundImage = Nothing
        Me.cmbPrevodyVstup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrevodyVstup.Font = Nothing
        Me.cmbPrevodyVstup.FormattingEnabled = True
        Me.cmbPrevodyVstup.Name = "cmbPrevodyVstup"
        '
        'grpPrevodyTyp
        '
        Me.grpPrevodyTyp.AccessibleDescription = Nothing
        Me.grpPrevodyTyp.AccessibleName = Nothing
        resources.ApplyResources(Me.grpPrevodyTyp, "grpPrevodyTyp")
        Me.grpPrevodyTyp.BackgroundImage = Nothing
        Me.grpPrevodyTyp.Controls.Add(Me.listPrevody)
        Me.grpPrevodyTyp.Font = Nothing
        Me.grpPrevodyTyp.Name = "grpPrevodyTyp"
        Me.grpPrevodyTyp.TabStop = False
        '
        'listPrevody
        '
        Me.listPrevody.AccessibleDescription = Nothing
        Me.listPrevody.AccessibleName = Nothing
        resources.ApplyResources(Me.listPrevody, "listPrevody")
        Me.listPrevody.BackgroundImage = Nothing
        Me.listPrevody.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.listPrevody.Font = Nothing
        Me.listPrevody.FormattingEnabled = True
        Me.listPrevody.Items.AddRange(New Object() {resources.GetString("listPrevody.Items"), resources.GetString("listPrevody.Items1"), resources.GetString("listPrevody.Items2"), resources.GetString("listPrevody.Items3"), resources.GetString("listPrevody.Items4"), resources.GetString("listPrevody.Items5"), resources.GetString("listPrevody.Items6"), resources.GetString("listPrevody.Items7"), resources.GetString("listPrevody.Items8"), resources.GetString("listPrevody.Items9"), resources.GetString("listPrevody.Items10"), resources.GetString("listPrevody.Items11")})
        Me.listPrevody.Name = "listPrevody"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.Font = Nothing
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.Font = Nothing
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Font = Nothing
        Me.Label11.Name = "Label11"
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = Nothing
        Me.TextBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackgroundImage = Nothing
        Me.TextBox3.Font = Nothing
        Me.TextBox3.Name = "TextBox3"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = Nothing
        Me.TextBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.BackgroundImage = Nothing
        Me.TextBox4.Font = Nothing
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Font = Nothing
        Me.Label14.Name = "Label14"
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = Nothing
        Me.TextBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.BackgroundImage = Nothing
        Me.TextBox5.Font = Nothing
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleDescription = Nothing
        Me.TextBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.BackgroundImage = Nothing
        Me.TextBox6.Font = Nothing
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = Nothing
        Me.TextBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.BackgroundImage = Nothing
        Me.TextBox7.Font = Nothing
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleDescription = Nothing
        Me.TextBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.BackgroundImage = Nothing
        Me.TextBox8.Font = Nothing
        Me.TextBox8.Name = "TextBox8"
        '
        'formMain
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.statusMain)
        Me.Controls.Add(Me.menuMain)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.menuMain
        Me.MaximizeBox = False
        Me.Name = "formMain"
        Me.menuMain.ResumeLayout(False)
        Me.menuMain.PerformLayout()
        Me.statusMain.ResumeLayout(False)
        Me.statusMain.PerformLayout()
        Me.tabMain.ResumeLayout(False)
        Me.tabpRovinne.ResumeLayout(False)
        Me.tabRovinne.ResumeLayout(False)
        Me.tabpPravyTrojuhelnik.ResumeLayout(False)
        Me.grpTrojuhelnik.ResumeLayout(False)
        Me.grpGon.ResumeLayout(False)
        Me.grpGon.PerformLayout()
        CType(Me.picGon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPyth.ResumeLayout(False)
        Me.grpPyth.PerformLayout()
        Me.grpPythUnknown.ResumeLayout(False)
        Me.grpPythUnknown.PerformLayout()
        Me.tabpCtyruhelnik.ResumeLayout(False)
        CType(Me.picLichobeznik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCtverec, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCtyruhelnik.ResumeLayout(False)
        Me.grpCtyruhelnik.PerformLayout()
        Me.grpCtyrTvar.ResumeLayout(False)
        Me.tabpDelit.ResumeLayout(False)
        Me.tableDelitel.ResumeLayout(False)
        Me.grpCelociselnyDelitel.ResumeLayout(False)
        Me.grpCelociselnyDelitel.PerformLayout()
        Me.grpPrvocislaRozsah.ResumeLayout(False)
        Me.grpPrvocislaRozsah.PerformLayout()
        Me.grpSoucinPrvocisel.ResumeLayout(False)
        Me.grpSoucinPrvocisel.PerformLayout()
        Me.tabpPosloupnost.ResumeLayout(False)
        Me.tabPosloupnost.ResumeLayout(False)
        Me.tabpAritmeticka.ResumeLayout(False)
        Me.grpPoslAritm.ResumeLayout(False)
        Me.grpPoslAritm.PerformLayout()
        Me.tabpGeometricka.ResumeLayout(False)
        Me.grpPoslGeom.ResumeLayout(False)
        Me.grpPoslGeom.PerformLayout()
        Me.tabpNekonecnaGeom.ResumeLayout(False)
        Me.grpPoslNekon.ResumeLayout(False)
        Me.grpPoslNekon.PerformLayout()
        Me.tabpFibonacci.ResumeLayout(False)
        Me.grpPoslFibonacci.ResumeLayout(False)
        Me.grpPoslFibonacci.PerformLayout()
        Me.tabpPrevody.ResumeLayout(False)
        Me.grpPrevody.ResumeLayout(False)
        Me.grpPrevody.PerformLayout()
        Me.grpPrevodyTyp.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCtyrCalculate As System.Windows.Forms.Button
    Friend WithEvents txtCtyrA As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrRO As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrS As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrO As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrRV As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrV As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrU As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrH As System.Windows.Forms.TextBox
    Friend WithEvents txtCtyrB As System.Windows.Forms.TextBox
    Friend WithEvents lblCtyrA As System.Windows.Forms.Label
    Friend WithEvents lblCtyrH As System.Windows.Forms.Label
    Friend WithEvents lblCtyrB As System.Windows.Forms.Label
    Friend WithEvents lblCtyrRO As System.Windows.Forms.Label
    Friend WithEvents lblCtyrS As System.Windows.Forms.Label
    Friend WithEvents lblCtyrO As System.Windows.Forms.Label
    Friend WithEvents lblCtyrRV As System.Windows.Forms.Label
    Friend WithEvents lblCtyrV As System.Windows.Forms.Label
    Friend WithEvents lblCtyrU As System.Windows.Forms.Label
    Friend WithEvents lblCtyrInfo As System.Windows.Forms.Label
    Friend WithEvents tabpPosloupnost As System.Windows.Forms.TabPage
    Friend WithEvents tabPosloupnost As System.Windows.Forms.TabControl
    Friend WithEvents tabpAritmeticka As System.Windows.Forms.TabPage
    Friend WithEvents tabpGeometricka As System.Windows.Forms.TabPage
    Friend WithEvents tabpFibonacci As System.Windows.Forms.TabPage
    Friend WithEvents lblCtyrInfo2 As System.Windows.Forms.Label
    Friend WithEvents grpPoslFibonacci As System.Windows.Forms.GroupBox
    Friend WithEvents lblPoslFibonacciInfo As System.Windows.Forms.Label
    Friend WithEvents txtRozsahVysledek As System.Windows.Forms.RichTextBox
    Friend WithEvents txtDelitCelociselnyDelitel As System.Windows.Forms.RichTextBox
    Friend WithEvents txtFactorResult As System.Windows.Forms.RichTextBox
    Friend WithEvents menuEmptyAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblFibonacciHowMany As System.Windows.Forms.Label
    Friend WithEvents txtFibonacciPocet As System.Windows.Forms.TextBox
    Friend WithEvents btnFibonacciCalculate As System.Windows.Forms.Button
    Friend WithEvents txtFibonacciPosloupnost As System.Windows.Forms.RichTextBox
    Friend WithEvents lblPoslFibonacciVysledek As System.Windows.Forms.Label
    Friend WithEvents tabpPrevody As System.Windows.Forms.TabPage
    Friend WithEvents grpPoslAritm As System.Windows.Forms.GroupBox
    Friend WithEvents txtPoslAritmVycetIndexR As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslAritmVycetIndexS As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslAritmIndexy As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmHodnoty As System.Windows.Forms.Label
    Friend WithEvents txtPoslAritmVycetHodnotaR As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslAritmVycetHodnotaS As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslAritmVycetDiference As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslAritmDiference As System.Windows.Forms.Label
    Friend WithEvents txtPoslAritmVycetPocet As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslAritmPocet As System.Windows.Forms.Label
    Friend WithEvents btnPoslAritmVycetCalculate As System.Windows.Forms.Button
    Friend WithEvents txtPoslAritmVycetUkazka As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslAritmUkazka As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmInfo1 As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmVycetAs As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmVycetAr As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmSoucet As System.Windows.Forms.Label
    Friend WithEvents txtPoslAritmVycetSoucet As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslAritmS As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmR As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmInfo2 As System.Windows.Forms.Label
    Friend WithEvents lblPoslAritmInfo3 As System.Windows.Forms.Label
    Friend WithEvents grpPoslGeom As System.Windows.Forms.GroupBox
    Friend WithEvents lblPoslGeomInfo3 As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomInfo2 As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomS As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomR As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomSum As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomInfo1 As System.Windows.Forms.Label
    Friend WithEvents txtPoslGeomSoucet As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslGeomAs As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomAr As System.Windows.Forms.Label
    Friend WithEvents btnPoslGeomCalculate As System.Windows.Forms.Button
    Friend WithEvents txtPoslGeomUkazka As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslGeomUkazka As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomQ As System.Windows.Forms.Label
    Friend WithEvents txtPoslGeomPocet As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslGeomNumber As System.Windows.Forms.Label
    Friend WithEvents txtPoslGeomQ As System.Windows.Forms.TextBox
    Friend WithEvents lblPoslGeomIndexes As System.Windows.Forms.Label
    Friend WithEvents lblPoslGeomValues As System.Windows.Forms.Label
    Friend WithEvents txtPoslGeomHodnotaR As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslGeomHodnotaS As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslGeomIndexR As System.Windows.Forms.TextBox
    Friend WithEvents txtPoslGeomIndexS As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
