Partial Class Haubtansicht
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Haubtansicht))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.WerkzeugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenInKMLKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.DatenbankKomprimierenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankReparierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnimationsgeschwindigkeitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Analyse1xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Schnell2xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Schneller5xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Turbo30xToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FensterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.AnalysierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArchivToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AufUpdatePrüfenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackSendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.LizenzvereinbarungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Lab_Date = New System.Windows.Forms.Label()
        Me.Lab_dateTime = New System.Windows.Forms.Label()
        Me.Lab_Longitude = New System.Windows.Forms.Label()
        Me.Lab_Latitude = New System.Windows.Forms.Label()
        Me.Lab_Altitude = New System.Windows.Forms.Label()
        Me.Lab_xangle = New System.Windows.Forms.Label()
        Me.Lab_yangle = New System.Windows.Forms.Label()
        Me.Lab_time = New System.Windows.Forms.Label()
        Me.Lab_max_altitude = New System.Windows.Forms.Label()
        Me.Lab_maxascent = New System.Windows.Forms.Label()
        Me.Lab_maxspeed = New System.Windows.Forms.Label()
        Me.lab_speed = New System.Windows.Forms.Label()
        Me.lab_ascent = New System.Windows.Forms.Label()
        Me.lab_distance = New System.Windows.Forms.Label()
        Me.Lab_zangle = New System.Windows.Forms.Label()
        Me.Lab_numberofsat = New System.Windows.Forms.Label()
        Me.Lab_maxdistance = New System.Windows.Forms.Label()
        Me.Lab_pressure = New System.Windows.Forms.Label()
        Me.Lab_temperature = New System.Windows.Forms.Label()
        Me.txt_temperature = New System.Windows.Forms.Label()
        Me.txt_pressure = New System.Windows.Forms.Label()
        Me.txt_maxdistance = New System.Windows.Forms.Label()
        Me.txt_NumberOfSat = New System.Windows.Forms.Label()
        Me.txt_zangle = New System.Windows.Forms.Label()
        Me.txt_distance = New System.Windows.Forms.Label()
        Me.txt_ascent = New System.Windows.Forms.Label()
        Me.txt_Speed = New System.Windows.Forms.Label()
        Me.txt_maxspeed = New System.Windows.Forms.Label()
        Me.txt_maxascent = New System.Windows.Forms.Label()
        Me.txt_maxaltitude = New System.Windows.Forms.Label()
        Me.txt_time = New System.Windows.Forms.Label()
        Me.txt_yangle = New System.Windows.Forms.Label()
        Me.txt_xangle = New System.Windows.Forms.Label()
        Me.txt_Altitude = New System.Windows.Forms.Label()
        Me.txt_Latitude = New System.Windows.Forms.Label()
        Me.txt_Longitude = New System.Windows.Forms.Label()
        Me.txt_dateTime = New System.Windows.Forms.Label()
        Me.txt_Date = New System.Windows.Forms.Label()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.LogDateiBehälter = New System.Windows.Forms.TextBox()
        Me.Chk_vertraulich = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.heading = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.KMLGPXContainer = New System.Windows.Forms.Panel()
        Me.ProzessPanel = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.GPXtext = New System.Windows.Forms.TextBox()
        Me.KMLtext = New System.Windows.Forms.TextBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.SetRange = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AnalyseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchnellToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchnellerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TurboToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.Geschw = New System.Windows.Forms.ToolStripLabel()
        Me.NeuToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SpeichernToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel14 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ViewDS = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel12 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DB_Kennzahl = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenAusDBLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlugdatenAufnehmenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManuelleDatenEinpflegenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StarteFluganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PauseFluganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendeFluiganimationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BingHybridMapToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GermanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EnglischToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EinstellungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikSpeedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatistikStreckeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammTemperaturToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammSatellitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammLuftdruckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammKopterDrehungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagrammGesamtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout
        Me.KMLGPXContainer.SuspendLayout
        Me.ProzessPanel.SuspendLayout
        Me.ToolStrip1.SuspendLayout
        Me.StatusStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = false
        Me.MenuStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.WerkzeugToolStripMenuItem, Me.AnimationToolStripMenuItem, Me.KartenToolStripMenuItem, Me.FensterToolStripMenuItem, Me.AnalysierenToolStripMenuItem, Me.ArchivToolStripMenuItem, Me.ToolStripMenuItem15, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.ShowItemToolTips = true
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "0"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.FlugdatenAusDBLadenToolStripMenuItem, Me.ToolStripMenuItem3, Me.BeendenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(46, 20)
        Me.ToolStripMenuItem1.Text = "&Datei"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(195, 6)
        '
        'WerkzeugToolStripMenuItem
        '
        Me.WerkzeugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlugdatenInKMLKonvertierenToolStripMenuItem, Me.FlugdatenInGPXKonvertierenToolStripMenuItem, Me.ToolStripMenuItem6, Me.FlugdatenAufnehmenToolStripMenuItem, Me.ManuelleDatenEinpflegenToolStripMenuItem, Me.ToolStripMenuItem12, Me.DatenbankKomprimierenToolStripMenuItem1, Me.DatenbankReparierenToolStripMenuItem})
        Me.WerkzeugToolStripMenuItem.Name = "WerkzeugToolStripMenuItem"
        Me.WerkzeugToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.WerkzeugToolStripMenuItem.Text = "&Werkzeuge"
        '
        'FlugdatenInKMLKonvertierenToolStripMenuItem
        '
        Me.FlugdatenInKMLKonvertierenToolStripMenuItem.Name = "FlugdatenInKMLKonvertierenToolStripMenuItem"
        Me.FlugdatenInKMLKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenInKMLKonvertierenToolStripMenuItem.Text = "Flugdaten in &KLM konvertieren"
        '
        'FlugdatenInGPXKonvertierenToolStripMenuItem
        '
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Name = "FlugdatenInGPXKonvertierenToolStripMenuItem"
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenInGPXKonvertierenToolStripMenuItem.Text = "Flugdaten in &GPX konvertieren"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(276, 6)
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(276, 6)
        '
        'DatenbankKomprimierenToolStripMenuItem1
        '
        Me.DatenbankKomprimierenToolStripMenuItem1.Enabled = false
        Me.DatenbankKomprimierenToolStripMenuItem1.Name = "DatenbankKomprimierenToolStripMenuItem1"
        Me.DatenbankKomprimierenToolStripMenuItem1.Size = New System.Drawing.Size(279, 22)
        Me.DatenbankKomprimierenToolStripMenuItem1.Text = "Datenbank komprimieren"
        Me.DatenbankKomprimierenToolStripMenuItem1.Visible = false
        '
        'DatenbankReparierenToolStripMenuItem
        '
        Me.DatenbankReparierenToolStripMenuItem.Enabled = false
        Me.DatenbankReparierenToolStripMenuItem.Name = "DatenbankReparierenToolStripMenuItem"
        Me.DatenbankReparierenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.DatenbankReparierenToolStripMenuItem.Text = "Datenbank reparieren"
        Me.DatenbankReparierenToolStripMenuItem.Visible = false
        '
        'AnimationToolStripMenuItem
        '
        Me.AnimationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StarteFluganimationToolStripMenuItem, Me.PauseFluganimationToolStripMenuItem, Me.BeendeFluiganimationToolStripMenuItem, Me.ToolStripMenuItem11, Me.AnimationsgeschwindigkeitToolStripMenuItem})
        Me.AnimationToolStripMenuItem.Name = "AnimationToolStripMenuItem"
        Me.AnimationToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.AnimationToolStripMenuItem.Text = "&Animation"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(218, 6)
        '
        'AnimationsgeschwindigkeitToolStripMenuItem
        '
        Me.AnimationsgeschwindigkeitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Analyse1xToolStripMenuItem, Me.Schnell2xToolStripMenuItem, Me.Schneller5xToolStripMenuItem, Me.Turbo30xToolStripMenuItem})
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Name = "AnimationsgeschwindigkeitToolStripMenuItem"
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AnimationsgeschwindigkeitToolStripMenuItem.Text = "Animationsgeschwindigkeit"
        '
        'Analyse1xToolStripMenuItem
        '
        Me.Analyse1xToolStripMenuItem.Name = "Analyse1xToolStripMenuItem"
        Me.Analyse1xToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Analyse1xToolStripMenuItem.Text = "Standart      1x"
        '
        'Schnell2xToolStripMenuItem
        '
        Me.Schnell2xToolStripMenuItem.Name = "Schnell2xToolStripMenuItem"
        Me.Schnell2xToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Schnell2xToolStripMenuItem.Text = "Schnell         2x"
        '
        'Schneller5xToolStripMenuItem
        '
        Me.Schneller5xToolStripMenuItem.Name = "Schneller5xToolStripMenuItem"
        Me.Schneller5xToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Schneller5xToolStripMenuItem.Text = "Schneller      5x"
        '
        'Turbo30xToolStripMenuItem
        '
        Me.Turbo30xToolStripMenuItem.Name = "Turbo30xToolStripMenuItem"
        Me.Turbo30xToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.Turbo30xToolStripMenuItem.Text = "Turbo         30x"
        '
        'KartenToolStripMenuItem
        '
        Me.KartenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BingHybridMapToolStripMenuItem1})
        Me.KartenToolStripMenuItem.Name = "KartenToolStripMenuItem"
        Me.KartenToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.KartenToolStripMenuItem.Text = "&Karten"
        '
        'FensterToolStripMenuItem
        '
        Me.FensterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FensterToolStripMenuItem1, Me.ToolStripMenuItem14, Me.EinstellungenToolStripMenuItem})
        Me.FensterToolStripMenuItem.Name = "FensterToolStripMenuItem"
        Me.FensterToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.FensterToolStripMenuItem.Text = "&Extras"
        '
        'FensterToolStripMenuItem1
        '
        Me.FensterToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GermanToolStripMenuItem, Me.EnglischToolStripMenuItem})
        Me.FensterToolStripMenuItem1.Name = "FensterToolStripMenuItem1"
        Me.FensterToolStripMenuItem1.Size = New System.Drawing.Size(173, 22)
        Me.FensterToolStripMenuItem1.Text = "Language/Sprache"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(170, 6)
        '
        'AnalysierenToolStripMenuItem
        '
        Me.AnalysierenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.StatistikSpeedToolStripMenuItem, Me.StatistikStreckeToolStripMenuItem, Me.DiagrammTemperaturToolStripMenuItem, Me.DiagrammSatellitenToolStripMenuItem, Me.DiagrammLuftdruckToolStripMenuItem, Me.DiagrammKopterDrehungToolStripMenuItem, Me.ToolStripMenuItem7, Me.DiagrammGesamtToolStripMenuItem})
        Me.AnalysierenToolStripMenuItem.Name = "AnalysierenToolStripMenuItem"
        Me.AnalysierenToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.AnalysierenToolStripMenuItem.Text = "A&nalyse"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(261, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(261, 6)
        '
        'ArchivToolStripMenuItem
        '
        Me.ArchivToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatenbankAnzeigenToolStripMenuItem, Me.ToolStripMenuItem13})
        Me.ArchivToolStripMenuItem.Name = "ArchivToolStripMenuItem"
        Me.ArchivToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ArchivToolStripMenuItem.Text = "Archi&v"
        '
        'DatenbankAnzeigenToolStripMenuItem
        '
        Me.DatenbankAnzeigenToolStripMenuItem.Name = "DatenbankAnzeigenToolStripMenuItem"
        Me.DatenbankAnzeigenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.DatenbankAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DatenbankAnzeigenToolStripMenuItem.Text = "Daten anzeigen"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(177, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Enabled = false
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(31, 20)
        Me.ToolStripMenuItem15.Text = "    "
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AufUpdatePrüfenToolStripMenuItem, Me.FeedbackSendenToolStripMenuItem, Me.ToolStripMenuItem9, Me.LizenzvereinbarungToolStripMenuItem, Me.ToolStripMenuItem4, Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'AufUpdatePrüfenToolStripMenuItem
        '
        Me.AufUpdatePrüfenToolStripMenuItem.Name = "AufUpdatePrüfenToolStripMenuItem"
        Me.AufUpdatePrüfenToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AufUpdatePrüfenToolStripMenuItem.Text = "Auf Update prüfen"
        '
        'FeedbackSendenToolStripMenuItem
        '
        Me.FeedbackSendenToolStripMenuItem.Name = "FeedbackSendenToolStripMenuItem"
        Me.FeedbackSendenToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.FeedbackSendenToolStripMenuItem.Text = "Feedback senden"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(205, 6)
        '
        'LizenzvereinbarungToolStripMenuItem
        '
        Me.LizenzvereinbarungToolStripMenuItem.Name = "LizenzvereinbarungToolStripMenuItem"
        Me.LizenzvereinbarungToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.LizenzvereinbarungToolStripMenuItem.Text = "Lizenzvereinbarung"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(205, 6)
        '
        'InfoÜberGPSLocAnalyzerMavicToolStripMenuItem
        '
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Name = "InfoÜberGPSLocAnalyzerMavicToolStripMenuItem"
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.InfoÜberGPSLocAnalyzerMavicToolStripMenuItem.Text = "Info über EVVEDEX Viewer"
        '
        'Lab_Date
        '
        Me.Lab_Date.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Date.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Date.ForeColor = System.Drawing.Color.Black
        Me.Lab_Date.Location = New System.Drawing.Point(211, 138)
        Me.Lab_Date.Name = "Lab_Date"
        Me.Lab_Date.Size = New System.Drawing.Size(153, 15)
        Me.Lab_Date.TabIndex = 2
        Me.Lab_Date.Text = "Datum"
        Me.Lab_Date.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_dateTime
        '
        Me.Lab_dateTime.BackColor = System.Drawing.Color.Transparent
        Me.Lab_dateTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_dateTime.ForeColor = System.Drawing.Color.Black
        Me.Lab_dateTime.Location = New System.Drawing.Point(211, 154)
        Me.Lab_dateTime.Name = "Lab_dateTime"
        Me.Lab_dateTime.Size = New System.Drawing.Size(153, 15)
        Me.Lab_dateTime.TabIndex = 3
        Me.Lab_dateTime.Text = "Uhrzeit (local)"
        Me.Lab_dateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Longitude
        '
        Me.Lab_Longitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Longitude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Longitude.ForeColor = System.Drawing.Color.Black
        Me.Lab_Longitude.Location = New System.Drawing.Point(211, 170)
        Me.Lab_Longitude.Name = "Lab_Longitude"
        Me.Lab_Longitude.Size = New System.Drawing.Size(153, 15)
        Me.Lab_Longitude.TabIndex = 4
        Me.Lab_Longitude.Text = "Longitude"
        Me.Lab_Longitude.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Latitude
        '
        Me.Lab_Latitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Latitude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Latitude.ForeColor = System.Drawing.Color.Black
        Me.Lab_Latitude.Location = New System.Drawing.Point(211, 186)
        Me.Lab_Latitude.Name = "Lab_Latitude"
        Me.Lab_Latitude.Size = New System.Drawing.Size(153, 15)
        Me.Lab_Latitude.TabIndex = 5
        Me.Lab_Latitude.Text = "Latitude"
        Me.Lab_Latitude.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_Altitude
        '
        Me.Lab_Altitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_Altitude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_Altitude.ForeColor = System.Drawing.Color.Black
        Me.Lab_Altitude.Location = New System.Drawing.Point(211, 202)
        Me.Lab_Altitude.Name = "Lab_Altitude"
        Me.Lab_Altitude.Size = New System.Drawing.Size(153, 15)
        Me.Lab_Altitude.TabIndex = 6
        Me.Lab_Altitude.Text = "BARO Höhe (m)"
        Me.Lab_Altitude.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_xangle
        '
        Me.Lab_xangle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_xangle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_xangle.ForeColor = System.Drawing.Color.Black
        Me.Lab_xangle.Location = New System.Drawing.Point(533, 283)
        Me.Lab_xangle.Name = "Lab_xangle"
        Me.Lab_xangle.Size = New System.Drawing.Size(152, 15)
        Me.Lab_xangle.TabIndex = 7
        Me.Lab_xangle.Text = "X Winkel"
        Me.Lab_xangle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_yangle
        '
        Me.Lab_yangle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_yangle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_yangle.ForeColor = System.Drawing.Color.Black
        Me.Lab_yangle.Location = New System.Drawing.Point(533, 299)
        Me.Lab_yangle.Name = "Lab_yangle"
        Me.Lab_yangle.Size = New System.Drawing.Size(152, 15)
        Me.Lab_yangle.TabIndex = 8
        Me.Lab_yangle.Text = "Y Winkel"
        Me.Lab_yangle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_time
        '
        Me.Lab_time.BackColor = System.Drawing.Color.Transparent
        Me.Lab_time.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_time.ForeColor = System.Drawing.Color.Black
        Me.Lab_time.Location = New System.Drawing.Point(211, 254)
        Me.Lab_time.Name = "Lab_time"
        Me.Lab_time.Size = New System.Drawing.Size(153, 15)
        Me.Lab_time.TabIndex = 9
        Me.Lab_time.Text = "Flugzeit (msek)/(min)"
        Me.Lab_time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_max_altitude
        '
        Me.Lab_max_altitude.BackColor = System.Drawing.Color.Transparent
        Me.Lab_max_altitude.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_max_altitude.ForeColor = System.Drawing.Color.Black
        Me.Lab_max_altitude.Location = New System.Drawing.Point(211, 270)
        Me.Lab_max_altitude.Name = "Lab_max_altitude"
        Me.Lab_max_altitude.Size = New System.Drawing.Size(153, 15)
        Me.Lab_max_altitude.TabIndex = 10
        Me.Lab_max_altitude.Text = "max. Baro Höhe (m)"
        Me.Lab_max_altitude.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_maxascent
        '
        Me.Lab_maxascent.BackColor = System.Drawing.Color.Transparent
        Me.Lab_maxascent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_maxascent.ForeColor = System.Drawing.Color.Black
        Me.Lab_maxascent.Location = New System.Drawing.Point(211, 286)
        Me.Lab_maxascent.Name = "Lab_maxascent"
        Me.Lab_maxascent.Size = New System.Drawing.Size(153, 15)
        Me.Lab_maxascent.TabIndex = 11
        Me.Lab_maxascent.Text = "max. Aufstiegshöhe (m)"
        Me.Lab_maxascent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_maxspeed
        '
        Me.Lab_maxspeed.BackColor = System.Drawing.Color.Transparent
        Me.Lab_maxspeed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_maxspeed.ForeColor = System.Drawing.Color.Black
        Me.Lab_maxspeed.Location = New System.Drawing.Point(211, 303)
        Me.Lab_maxspeed.Name = "Lab_maxspeed"
        Me.Lab_maxspeed.Size = New System.Drawing.Size(153, 15)
        Me.Lab_maxspeed.TabIndex = 12
        Me.Lab_maxspeed.Text = "max. Geschwindigkeit (km/h)"
        Me.Lab_maxspeed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lab_speed
        '
        Me.lab_speed.BackColor = System.Drawing.Color.Transparent
        Me.lab_speed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_speed.ForeColor = System.Drawing.Color.Black
        Me.lab_speed.Location = New System.Drawing.Point(533, 142)
        Me.lab_speed.Name = "lab_speed"
        Me.lab_speed.Size = New System.Drawing.Size(152, 15)
        Me.lab_speed.TabIndex = 13
        Me.lab_speed.Text = "Geschwindigkeit (km/h)"
        Me.lab_speed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lab_ascent
        '
        Me.lab_ascent.BackColor = System.Drawing.Color.Transparent
        Me.lab_ascent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_ascent.ForeColor = System.Drawing.Color.Black
        Me.lab_ascent.Location = New System.Drawing.Point(533, 159)
        Me.lab_ascent.Name = "lab_ascent"
        Me.lab_ascent.Size = New System.Drawing.Size(152, 15)
        Me.lab_ascent.TabIndex = 14
        Me.lab_ascent.Text = "Aufstiegshöhe(m)"
        Me.lab_ascent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lab_distance
        '
        Me.lab_distance.BackColor = System.Drawing.Color.Transparent
        Me.lab_distance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lab_distance.ForeColor = System.Drawing.Color.Black
        Me.lab_distance.Location = New System.Drawing.Point(533, 175)
        Me.lab_distance.Name = "lab_distance"
        Me.lab_distance.Size = New System.Drawing.Size(152, 15)
        Me.lab_distance.TabIndex = 15
        Me.lab_distance.Text = "Entfernung (m)"
        Me.lab_distance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lab_distance.Visible = false
        '
        'Lab_zangle
        '
        Me.Lab_zangle.BackColor = System.Drawing.Color.Transparent
        Me.Lab_zangle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_zangle.ForeColor = System.Drawing.Color.Black
        Me.Lab_zangle.Location = New System.Drawing.Point(533, 315)
        Me.Lab_zangle.Name = "Lab_zangle"
        Me.Lab_zangle.Size = New System.Drawing.Size(152, 15)
        Me.Lab_zangle.TabIndex = 16
        Me.Lab_zangle.Text = "Z Winkel"
        Me.Lab_zangle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Lab_zangle, " Beschleunigung ")
        '
        'Lab_numberofsat
        '
        Me.Lab_numberofsat.BackColor = System.Drawing.Color.Transparent
        Me.Lab_numberofsat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_numberofsat.ForeColor = System.Drawing.Color.Black
        Me.Lab_numberofsat.Location = New System.Drawing.Point(211, 218)
        Me.Lab_numberofsat.Name = "Lab_numberofsat"
        Me.Lab_numberofsat.Size = New System.Drawing.Size(153, 15)
        Me.Lab_numberofsat.TabIndex = 18
        Me.Lab_numberofsat.Text = "Anzahl Sats"
        Me.Lab_numberofsat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_maxdistance
        '
        Me.Lab_maxdistance.BackColor = System.Drawing.Color.Transparent
        Me.Lab_maxdistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_maxdistance.ForeColor = System.Drawing.Color.Black
        Me.Lab_maxdistance.Location = New System.Drawing.Point(211, 319)
        Me.Lab_maxdistance.Name = "Lab_maxdistance"
        Me.Lab_maxdistance.Size = New System.Drawing.Size(153, 15)
        Me.Lab_maxdistance.TabIndex = 19
        Me.Lab_maxdistance.Text = "max. Entfernung (m)"
        Me.Lab_maxdistance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lab_maxdistance.Visible = false
        '
        'Lab_pressure
        '
        Me.Lab_pressure.BackColor = System.Drawing.Color.Transparent
        Me.Lab_pressure.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_pressure.ForeColor = System.Drawing.Color.Black
        Me.Lab_pressure.Location = New System.Drawing.Point(533, 214)
        Me.Lab_pressure.Name = "Lab_pressure"
        Me.Lab_pressure.Size = New System.Drawing.Size(152, 15)
        Me.Lab_pressure.TabIndex = 20
        Me.Lab_pressure.Text = "Luftdruck (Pa)"
        Me.Lab_pressure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lab_temperature
        '
        Me.Lab_temperature.BackColor = System.Drawing.Color.Transparent
        Me.Lab_temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lab_temperature.ForeColor = System.Drawing.Color.Black
        Me.Lab_temperature.Location = New System.Drawing.Point(533, 230)
        Me.Lab_temperature.Name = "Lab_temperature"
        Me.Lab_temperature.Size = New System.Drawing.Size(152, 15)
        Me.Lab_temperature.TabIndex = 25
        Me.Lab_temperature.Text = "Temperature (C°)"
        Me.Lab_temperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_temperature
        '
        Me.txt_temperature.BackColor = System.Drawing.Color.Transparent
        Me.txt_temperature.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_temperature.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_temperature.Location = New System.Drawing.Point(691, 230)
        Me.txt_temperature.Name = "txt_temperature"
        Me.txt_temperature.Size = New System.Drawing.Size(84, 15)
        Me.txt_temperature.TabIndex = 306
        Me.txt_temperature.Text = "0"
        Me.txt_temperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_pressure
        '
        Me.txt_pressure.BackColor = System.Drawing.Color.Transparent
        Me.txt_pressure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_pressure.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_pressure.Location = New System.Drawing.Point(691, 214)
        Me.txt_pressure.Name = "txt_pressure"
        Me.txt_pressure.Size = New System.Drawing.Size(84, 15)
        Me.txt_pressure.TabIndex = 301
        Me.txt_pressure.Text = "0"
        Me.txt_pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_maxdistance
        '
        Me.txt_maxdistance.BackColor = System.Drawing.Color.Transparent
        Me.txt_maxdistance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_maxdistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_maxdistance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_maxdistance.Location = New System.Drawing.Point(370, 319)
        Me.txt_maxdistance.Name = "txt_maxdistance"
        Me.txt_maxdistance.Size = New System.Drawing.Size(84, 15)
        Me.txt_maxdistance.TabIndex = 300
        Me.txt_maxdistance.Text = "0"
        Me.txt_maxdistance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txt_maxdistance.Visible = false
        '
        'txt_NumberOfSat
        '
        Me.txt_NumberOfSat.BackColor = System.Drawing.Color.Transparent
        Me.txt_NumberOfSat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_NumberOfSat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_NumberOfSat.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_NumberOfSat.Location = New System.Drawing.Point(370, 218)
        Me.txt_NumberOfSat.Name = "txt_NumberOfSat"
        Me.txt_NumberOfSat.Size = New System.Drawing.Size(84, 15)
        Me.txt_NumberOfSat.TabIndex = 299
        Me.txt_NumberOfSat.Text = "0"
        Me.txt_NumberOfSat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_zangle
        '
        Me.txt_zangle.BackColor = System.Drawing.Color.Transparent
        Me.txt_zangle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_zangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_zangle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_zangle.Location = New System.Drawing.Point(691, 315)
        Me.txt_zangle.Name = "txt_zangle"
        Me.txt_zangle.Size = New System.Drawing.Size(84, 15)
        Me.txt_zangle.TabIndex = 297
        Me.txt_zangle.Text = "0"
        Me.txt_zangle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_distance
        '
        Me.txt_distance.BackColor = System.Drawing.Color.Transparent
        Me.txt_distance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_distance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_distance.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_distance.Location = New System.Drawing.Point(691, 175)
        Me.txt_distance.Name = "txt_distance"
        Me.txt_distance.Size = New System.Drawing.Size(84, 15)
        Me.txt_distance.TabIndex = 296
        Me.txt_distance.Text = "0"
        Me.txt_distance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txt_distance.Visible = false
        '
        'txt_ascent
        '
        Me.txt_ascent.BackColor = System.Drawing.Color.Transparent
        Me.txt_ascent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_ascent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_ascent.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_ascent.Location = New System.Drawing.Point(691, 159)
        Me.txt_ascent.Name = "txt_ascent"
        Me.txt_ascent.Size = New System.Drawing.Size(84, 15)
        Me.txt_ascent.TabIndex = 295
        Me.txt_ascent.Text = "0"
        Me.txt_ascent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Speed
        '
        Me.txt_Speed.BackColor = System.Drawing.Color.Transparent
        Me.txt_Speed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_Speed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Speed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_Speed.Location = New System.Drawing.Point(691, 142)
        Me.txt_Speed.Name = "txt_Speed"
        Me.txt_Speed.Size = New System.Drawing.Size(84, 15)
        Me.txt_Speed.TabIndex = 294
        Me.txt_Speed.Text = "0"
        Me.txt_Speed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_maxspeed
        '
        Me.txt_maxspeed.BackColor = System.Drawing.Color.Transparent
        Me.txt_maxspeed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_maxspeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_maxspeed.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_maxspeed.Location = New System.Drawing.Point(370, 303)
        Me.txt_maxspeed.Name = "txt_maxspeed"
        Me.txt_maxspeed.Size = New System.Drawing.Size(84, 15)
        Me.txt_maxspeed.TabIndex = 293
        Me.txt_maxspeed.Text = "0"
        Me.txt_maxspeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_maxascent
        '
        Me.txt_maxascent.BackColor = System.Drawing.Color.Transparent
        Me.txt_maxascent.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_maxascent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_maxascent.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_maxascent.Location = New System.Drawing.Point(370, 286)
        Me.txt_maxascent.Name = "txt_maxascent"
        Me.txt_maxascent.Size = New System.Drawing.Size(84, 15)
        Me.txt_maxascent.TabIndex = 292
        Me.txt_maxascent.Text = "0"
        Me.txt_maxascent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_maxaltitude
        '
        Me.txt_maxaltitude.BackColor = System.Drawing.Color.Transparent
        Me.txt_maxaltitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_maxaltitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_maxaltitude.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_maxaltitude.Location = New System.Drawing.Point(370, 270)
        Me.txt_maxaltitude.Name = "txt_maxaltitude"
        Me.txt_maxaltitude.Size = New System.Drawing.Size(84, 15)
        Me.txt_maxaltitude.TabIndex = 291
        Me.txt_maxaltitude.Text = "0"
        Me.txt_maxaltitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_time
        '
        Me.txt_time.BackColor = System.Drawing.Color.Transparent
        Me.txt_time.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_time.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_time.Location = New System.Drawing.Point(370, 254)
        Me.txt_time.Name = "txt_time"
        Me.txt_time.Size = New System.Drawing.Size(84, 15)
        Me.txt_time.TabIndex = 290
        Me.txt_time.Text = "0"
        Me.txt_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_yangle
        '
        Me.txt_yangle.BackColor = System.Drawing.Color.Transparent
        Me.txt_yangle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_yangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_yangle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_yangle.Location = New System.Drawing.Point(691, 299)
        Me.txt_yangle.Name = "txt_yangle"
        Me.txt_yangle.Size = New System.Drawing.Size(84, 15)
        Me.txt_yangle.TabIndex = 289
        Me.txt_yangle.Text = "0"
        Me.txt_yangle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_xangle
        '
        Me.txt_xangle.BackColor = System.Drawing.Color.Transparent
        Me.txt_xangle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_xangle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_xangle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_xangle.Location = New System.Drawing.Point(691, 283)
        Me.txt_xangle.Name = "txt_xangle"
        Me.txt_xangle.Size = New System.Drawing.Size(84, 15)
        Me.txt_xangle.TabIndex = 288
        Me.txt_xangle.Text = "0"
        Me.txt_xangle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Altitude
        '
        Me.txt_Altitude.BackColor = System.Drawing.Color.Transparent
        Me.txt_Altitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_Altitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Altitude.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_Altitude.Location = New System.Drawing.Point(370, 202)
        Me.txt_Altitude.Name = "txt_Altitude"
        Me.txt_Altitude.Size = New System.Drawing.Size(84, 15)
        Me.txt_Altitude.TabIndex = 287
        Me.txt_Altitude.Text = "0"
        Me.txt_Altitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Latitude
        '
        Me.txt_Latitude.BackColor = System.Drawing.Color.Transparent
        Me.txt_Latitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_Latitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Latitude.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_Latitude.Location = New System.Drawing.Point(370, 186)
        Me.txt_Latitude.Name = "txt_Latitude"
        Me.txt_Latitude.Size = New System.Drawing.Size(103, 15)
        Me.txt_Latitude.TabIndex = 286
        Me.txt_Latitude.Text = "0"
        Me.txt_Latitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Longitude
        '
        Me.txt_Longitude.BackColor = System.Drawing.Color.Transparent
        Me.txt_Longitude.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_Longitude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Longitude.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_Longitude.Location = New System.Drawing.Point(370, 170)
        Me.txt_Longitude.Name = "txt_Longitude"
        Me.txt_Longitude.Size = New System.Drawing.Size(103, 15)
        Me.txt_Longitude.TabIndex = 285
        Me.txt_Longitude.Text = "0"
        Me.txt_Longitude.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_dateTime
        '
        Me.txt_dateTime.BackColor = System.Drawing.Color.Transparent
        Me.txt_dateTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_dateTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_dateTime.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_dateTime.Location = New System.Drawing.Point(370, 154)
        Me.txt_dateTime.Name = "txt_dateTime"
        Me.txt_dateTime.Size = New System.Drawing.Size(100, 15)
        Me.txt_dateTime.TabIndex = 284
        Me.txt_dateTime.Text = "0"
        Me.txt_dateTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Date
        '
        Me.txt_Date.BackColor = System.Drawing.Color.Transparent
        Me.txt_Date.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txt_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txt_Date.ForeColor = System.Drawing.Color.MidnightBlue
        Me.txt_Date.Location = New System.Drawing.Point(370, 138)
        Me.txt_Date.Name = "txt_Date"
        Me.txt_Date.Size = New System.Drawing.Size(116, 15)
        Me.txt_Date.TabIndex = 283
        Me.txt_Date.Text = "0"
        Me.txt_Date.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.Sienna
        Me.Label225.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label225.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(0, 24)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(1008, 40)
        Me.Label225.TabIndex = 396
        Me.Label225.Text = "EVVEDEX FLUGSCHREIBERDATEN"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = true
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(285, 366)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(416, 20)
        Me.HScrollBar1.TabIndex = 398
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'LogDateiBehälter
        '
        Me.LogDateiBehälter.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LogDateiBehälter.Location = New System.Drawing.Point(1032, 6)
        Me.LogDateiBehälter.Multiline = true
        Me.LogDateiBehälter.Name = "LogDateiBehälter"
        Me.LogDateiBehälter.Size = New System.Drawing.Size(336, 98)
        Me.LogDateiBehälter.TabIndex = 401
        Me.LogDateiBehälter.Tag = "Pufferfeld für Originaldateiinhalt"
        Me.LogDateiBehälter.Text = "Pufferfeld für Originaldateiinhalt"
        Me.LogDateiBehälter.WordWrap = false
        '
        'Chk_vertraulich
        '
        Me.Chk_vertraulich.BackColor = System.Drawing.Color.Gainsboro
        Me.Chk_vertraulich.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_vertraulich.Enabled = false
        Me.Chk_vertraulich.Location = New System.Drawing.Point(898, 68)
        Me.Chk_vertraulich.Name = "Chk_vertraulich"
        Me.Chk_vertraulich.Size = New System.Drawing.Size(88, 30)
        Me.Chk_vertraulich.TabIndex = 402
        Me.Chk_vertraulich.Text = "Verberge "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" Koordinaten"
        Me.Chk_vertraulich.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Chk_vertraulich.UseVisualStyleBackColor = false
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = true
        Me.ToolTip1.ShowAlways = true
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Sienna
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(181, 363)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 26)
        Me.Button1.TabIndex = 407
        Me.Button1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Button1, " Klick legt Startposition der Range fest ")
        Me.Button1.UseVisualStyleBackColor = false
        Me.Button1.Visible = false
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Sienna
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(705, 363)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 26)
        Me.Button2.TabIndex = 408
        Me.Button2.Text = "0"
        Me.ToolTip1.SetToolTip(Me.Button2, " Klick legt Endposition der Range fest ")
        Me.Button2.UseVisualStyleBackColor = false
        Me.Button2.Visible = false
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Maroon
        Me.Label114.Location = New System.Drawing.Point(284, 389)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(416, 16)
        Me.Label114.TabIndex = 411
        Me.Label114.Text = "0"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label114, " aktuelle Datensatzposition ")
        Me.Label114.Visible = false
        '
        'heading
        '
        Me.heading.BackColor = System.Drawing.Color.Transparent
        Me.heading.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.heading.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.heading.ForeColor = System.Drawing.Color.MidnightBlue
        Me.heading.Location = New System.Drawing.Point(691, 246)
        Me.heading.Name = "heading"
        Me.heading.Size = New System.Drawing.Size(84, 15)
        Me.heading.TabIndex = 420
        Me.heading.Text = "0"
        Me.heading.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Transparent
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label111.Location = New System.Drawing.Point(183, 365)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(98, 22)
        Me.Label111.TabIndex = 409
        Me.Label111.Text = "0"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Transparent
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label113.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label113.Location = New System.Drawing.Point(707, 365)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(98, 22)
        Me.Label113.TabIndex = 410
        Me.Label113.Text = "0"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'KMLGPXContainer
        '
        Me.KMLGPXContainer.BackColor = System.Drawing.Color.SteelBlue
        Me.KMLGPXContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.KMLGPXContainer.Controls.Add(Me.ProzessPanel)
        Me.KMLGPXContainer.Controls.Add(Me.GPXtext)
        Me.KMLGPXContainer.Controls.Add(Me.KMLtext)
        Me.KMLGPXContainer.Controls.Add(Me.Button14)
        Me.KMLGPXContainer.Controls.Add(Me.Label120)
        Me.KMLGPXContainer.Location = New System.Drawing.Point(999, 64)
        Me.KMLGPXContainer.Name = "KMLGPXContainer"
        Me.KMLGPXContainer.Size = New System.Drawing.Size(626, 361)
        Me.KMLGPXContainer.TabIndex = 418
        Me.KMLGPXContainer.Visible = false
        '
        'ProzessPanel
        '
        Me.ProzessPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProzessPanel.Controls.Add(Me.ProgressBar1)
        Me.ProzessPanel.Controls.Add(Me.Label121)
        Me.ProzessPanel.Location = New System.Drawing.Point(24, 120)
        Me.ProzessPanel.Name = "ProzessPanel"
        Me.ProzessPanel.Size = New System.Drawing.Size(575, 96)
        Me.ProzessPanel.TabIndex = 10
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Orange
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 58)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(524, 24)
        Me.ProgressBar1.Step = 5
        Me.ProgressBar1.TabIndex = 1
        '
        'Label121
        '
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Khaki
        Me.Label121.Location = New System.Drawing.Point(20, 16)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(598, 24)
        Me.Label121.TabIndex = 0
        Me.Label121.Text = "WORKING ..... Bitte etwas Geduld"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GPXtext
        '
        Me.GPXtext.BackColor = System.Drawing.Color.SteelBlue
        Me.GPXtext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GPXtext.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.GPXtext.ForeColor = System.Drawing.Color.White
        Me.GPXtext.Location = New System.Drawing.Point(23, 42)
        Me.GPXtext.Multiline = true
        Me.GPXtext.Name = "GPXtext"
        Me.GPXtext.ReadOnly = true
        Me.GPXtext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.GPXtext.ShortcutsEnabled = false
        Me.GPXtext.Size = New System.Drawing.Size(577, 270)
        Me.GPXtext.TabIndex = 9
        Me.GPXtext.Visible = false
        '
        'KMLtext
        '
        Me.KMLtext.BackColor = System.Drawing.Color.SteelBlue
        Me.KMLtext.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KMLtext.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KMLtext.ForeColor = System.Drawing.Color.White
        Me.KMLtext.Location = New System.Drawing.Point(23, 42)
        Me.KMLtext.Multiline = true
        Me.KMLtext.Name = "KMLtext"
        Me.KMLtext.ReadOnly = true
        Me.KMLtext.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.KMLtext.ShortcutsEnabled = false
        Me.KMLtext.Size = New System.Drawing.Size(577, 270)
        Me.KMLtext.TabIndex = 8
        Me.KMLtext.Visible = false
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Gainsboro
        Me.Button14.Location = New System.Drawing.Point(272, 320)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(68, 30)
        Me.Button14.TabIndex = 0
        Me.Button14.Text = "OK"
        Me.Button14.UseVisualStyleBackColor = false
        '
        'Label120
        '
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Khaki
        Me.Label120.Location = New System.Drawing.Point(16, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(588, 24)
        Me.Label120.TabIndex = 7
        Me.Label120.Text = "KML"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(533, 246)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(152, 15)
        Me.Label21.TabIndex = 419
        Me.Label21.Text = "Drehung (Grad)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = true
        Me.ToolStrip1.AutoSize = false
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.plast01
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.ToolStrip1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator4, Me.ToolStripButton1, Me.ToolStripSeparator2, Me.ToolStripButton8, Me.ToolStripButton27, Me.ToolStripSeparator7, Me.ToolStripButton22, Me.ToolStripButton16, Me.ToolStripSeparator10, Me.ToolStripButton18, Me.ToolStripSeparator1, Me.ToolStripButton7, Me.ToolStripButton3, Me.SetRange, Me.ToolStripDropDownButton1, Me.ToolStripButton5, Me.ToolStripButton4, Me.ToolStripButton10, Me.ToolStripSeparator6, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton25, Me.ToolStripButton15, Me.ToolStripButton24, Me.ToolStripLabel2, Me.ToolStripSeparator8, Me.ToolStripButton2, Me.ToolStripButton26, Me.Geschw, Me.NeuToolStripButton, Me.SpeichernToolStripButton, Me.toolStripSeparator, Me.ToolStripButton6, Me.ToolStripButton17, Me.ToolStripButton19, Me.ToolStripSeparator13, Me.ToolStripButton23, Me.ToolStripButton21, Me.ToolStripButton20, Me.ToolStripButton9})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 64)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 38)
        Me.ToolStrip1.Stretch = true
        Me.ToolStrip1.TabIndex = 397
        Me.ToolStrip1.Text = "Symbolpanel"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.AutoSize = false
        Me.ToolStripButton1.BackgroundImage = CType(resources.GetObject("ToolStripButton1.BackgroundImage"),System.Drawing.Image)
        Me.ToolStripButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(70, 35)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.AutoSize = false
        Me.ToolStripButton8.BackgroundImage = My.Resources.Resources.DB_klein
        Me.ToolStripButton8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(32, 28)
        Me.ToolStripButton8.Text = "Daten in DB schreiben"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.AutoSize = false
        Me.ToolStripButton27.BackgroundImage = My.Resources.Resources.Lizenzlesen
        Me.ToolStripButton27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton27.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton27.Enabled = false
        Me.ToolStripButton27.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton27.Text = "MDaten"
        Me.ToolStripButton27.ToolTipText = " Manuelle DB-Daten eingeben "
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.AutoSize = false
        Me.ToolStripButton22.Enabled = false
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(5, 35)
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.AutoSize = false
        Me.ToolStripButton16.BackgroundImage = My.Resources.Resources.Setting_trans
        Me.ToolStripButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton16.Text = "Werkzeug"
        Me.ToolStripButton16.ToolTipText = "Settings"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.AutoSize = false
        Me.ToolStripButton18.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Enabled = false
        Me.ToolStripButton18.Image = My.Resources.Resources.Earth3_transp
        Me.ToolStripButton18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(32, 35)
        Me.ToolStripButton18.Text = "Karten"
        Me.ToolStripButton18.ToolTipText = "Kartenansicht öffnen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.AutoSize = false
        Me.ToolStripButton7.Enabled = false
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(15, 35)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Enabled = false
        Me.ToolStripButton3.Image = My.Resources.Resources.Play_Gr
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton3.Text = "Play"
        Me.ToolStripButton3.ToolTipText = "Starte Animation"
        '
        'SetRange
        '
        Me.SetRange.AutoSize = false
        Me.SetRange.BackColor = System.Drawing.Color.Transparent
        Me.SetRange.CheckOnClick = true
        Me.SetRange.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SetRange.Enabled = false
        Me.SetRange.Image = CType(resources.GetObject("SetRange.Image"),System.Drawing.Image)
        Me.SetRange.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SetRange.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetRange.Name = "SetRange"
        Me.SetRange.Size = New System.Drawing.Size(29, 35)
        Me.SetRange.ToolTipText = " Animation innerhalb einer vom User festgelegten Range abspielen "
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnalyseToolStripMenuItem, Me.SchnellToolStripMenuItem, Me.SchnellerToolStripMenuItem, Me.TurboToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"),System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(13, 35)
        '
        'AnalyseToolStripMenuItem
        '
        Me.AnalyseToolStripMenuItem.Checked = true
        Me.AnalyseToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AnalyseToolStripMenuItem.Name = "AnalyseToolStripMenuItem"
        Me.AnalyseToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.AnalyseToolStripMenuItem.Text = "Standart       1x"
        '
        'SchnellToolStripMenuItem
        '
        Me.SchnellToolStripMenuItem.Checked = false
        Me.SchnellToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Unchecked
        Me.SchnellToolStripMenuItem.Name = "SchnellToolStripMenuItem"
        Me.SchnellToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SchnellToolStripMenuItem.Text = "Schnell          2x"
        '
        'SchnellerToolStripMenuItem
        '
        Me.SchnellerToolStripMenuItem.Name = "SchnellerToolStripMenuItem"
        Me.SchnellerToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.SchnellerToolStripMenuItem.Text = "Schneller       5x"
        '
        'TurboToolStripMenuItem
        '
        Me.TurboToolStripMenuItem.Name = "TurboToolStripMenuItem"
        Me.TurboToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.TurboToolStripMenuItem.Text = "Turbo          30x"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Enabled = false
        Me.ToolStripButton5.Image = My.Resources.Resources.Pause_GB
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton5.Text = "Pause"
        Me.ToolStripButton5.ToolTipText = "Anhalten Animation"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Enabled = false
        Me.ToolStripButton4.Image = My.Resources.Resources.Stop_Rt
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(29, 35)
        Me.ToolStripButton4.Text = "Beenden Animation"
        Me.ToolStripButton4.ToolTipText = "Stop Animation"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.AutoSize = false
        Me.ToolStripButton10.Enabled = false
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(15, 35)
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.AutoSize = false
        Me.ToolStripButton11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Enabled = false
        Me.ToolStripButton11.Image = My.Resources.Resources.Speeddiagramm
        Me.ToolStripButton11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton11.Text = "Energie"
        Me.ToolStripButton11.ToolTipText = " Geschwindigkeitsdiagramm "
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.AutoSize = false
        Me.ToolStripButton12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Enabled = false
        Me.ToolStripButton12.Image = My.Resources.Resources.Hoehendiagramm
        Me.ToolStripButton12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton12.Text = "Antrieb"
        Me.ToolStripButton12.ToolTipText = " Höhendiagramm "
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.AutoSize = false
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Enabled = false
        Me.ToolStripButton13.Image = My.Resources.Resources.Temperaturdiagramm
        Me.ToolStripButton13.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton13.Text = "Speed"
        Me.ToolStripButton13.ToolTipText = " Temperaturdiagramm "
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.AutoSize = false
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Enabled = false
        Me.ToolStripButton14.Image = My.Resources.Resources.Satellitenrdiagramm
        Me.ToolStripButton14.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton14.Text = "Steuerung"
        Me.ToolStripButton14.ToolTipText = " Satellitendiagramm "
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.AutoSize = false
        Me.ToolStripButton25.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton25.Enabled = false
        Me.ToolStripButton25.Image = My.Resources.Resources.Drehungsdiagramm
        Me.ToolStripButton25.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton25.ToolTipText = "Drehungsdiagramm"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.AutoSize = false
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Enabled = false
        Me.ToolStripButton15.Image = My.Resources.Resources.Druckdiagramm
        Me.ToolStripButton15.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton15.ToolTipText = "Druckdiagramm"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.AutoSize = false
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Enabled = false
        Me.ToolStripButton24.Image = My.Resources.Resources.Alldiagramm
        Me.ToolStripButton24.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(28, 30)
        Me.ToolStripButton24.Text = "Strecke"
        Me.ToolStripButton24.ToolTipText = " Diagrammzusammenfassung "
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.BackgroundImage = My.Resources.Resources.plast01
        Me.ToolStripLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.None
        Me.ToolStripLabel2.Enabled = false
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(0, 35)
        Me.ToolStripLabel2.Text = "          "
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.AutoSize = false
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Enabled = false
        Me.ToolStripButton2.Image = My.Resources.Resources.Setting
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(15, 35)
        Me.ToolStripButton2.Text = " Toolleiste "
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton26.Enabled = false
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"),System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(23, 35)
        Me.ToolStripButton26.Text = "ToolStripButton26"
        '
        'Geschw
        '
        Me.Geschw.BackColor = System.Drawing.Color.Transparent
        Me.Geschw.Name = "Geschw"
        Me.Geschw.Size = New System.Drawing.Size(19, 35)
        Me.Geschw.Text = "...."
        '
        'NeuToolStripButton
        '
        Me.NeuToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NeuToolStripButton.Enabled = false
        Me.NeuToolStripButton.Image = CType(resources.GetObject("NeuToolStripButton.Image"),System.Drawing.Image)
        Me.NeuToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NeuToolStripButton.Name = "NeuToolStripButton"
        Me.NeuToolStripButton.Size = New System.Drawing.Size(23, 35)
        Me.NeuToolStripButton.Text = "&Neu"
        '
        'SpeichernToolStripButton
        '
        Me.SpeichernToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SpeichernToolStripButton.Enabled = false
        Me.SpeichernToolStripButton.Image = CType(resources.GetObject("SpeichernToolStripButton.Image"),System.Drawing.Image)
        Me.SpeichernToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpeichernToolStripButton.Name = "SpeichernToolStripButton"
        Me.SpeichernToolStripButton.Size = New System.Drawing.Size(23, 35)
        Me.SpeichernToolStripButton.Text = "&Speichern"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.AutoSize = false
        Me.ToolStripButton6.Enabled = false
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(10, 35)
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.AutoSize = false
        Me.ToolStripButton17.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton17.BackgroundImage = My.Resources.Resources.Flagge_German1
        Me.ToolStripButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Enabled = false
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"),System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(35, 25)
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.AutoSize = false
        Me.ToolStripButton19.Enabled = false
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(10, 35)
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 38)
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.AutoSize = false
        Me.ToolStripButton23.Enabled = false
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(10, 35)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.AutoSize = false
        Me.ToolStripButton21.Enabled = false
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(10, 35)
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.AutoSize = false
        Me.ToolStripButton20.Enabled = false
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(10, 35)
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.AutoSize = false
        Me.ToolStripButton9.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = My.Resources.Resources.Tuer_Evvedex
        Me.ToolStripButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Goldenrod
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(36, 52)
        Me.ToolStripButton9.Text = "Beenden"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = My.Resources.Resources.plast01
        Me.StatusStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel14, Me.ToolStripStatusLabel6, Me.ViewDS, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel12, Me.DB_Kennzahl})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 423)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.StatusStrip1.TabIndex = 395
        Me.StatusStrip1.Text = "0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = false
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(61, 19)
        Me.ToolStripStatusLabel3.Text = " Quelle  :  "
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = false
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Sienna
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(450, 19)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel14
        '
        Me.ToolStripStatusLabel14.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel14.Name = "ToolStripStatusLabel14"
        Me.ToolStripStatusLabel14.Size = New System.Drawing.Size(16, 19)
        Me.ToolStripStatusLabel14.Text = "   "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(39, 19)
        Me.ToolStripStatusLabel6.Text = "Flug  : "
        '
        'ViewDS
        '
        Me.ViewDS.AutoSize = false
        Me.ViewDS.BackColor = System.Drawing.Color.Transparent
        Me.ViewDS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ViewDS.ForeColor = System.Drawing.Color.Sienna
        Me.ViewDS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ViewDS.Name = "ViewDS"
        Me.ViewDS.Size = New System.Drawing.Size(150, 19)
        Me.ViewDS.Text = "-------"
        Me.ViewDS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(34, 19)
        Me.ToolStripStatusLabel2.Text = "         "
        '
        'ToolStripStatusLabel12
        '
        Me.ToolStripStatusLabel12.AutoSize = false
        Me.ToolStripStatusLabel12.BackColor = System.Drawing.Color.LightGray
        Me.ToolStripStatusLabel12.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.ToolStripStatusLabel12.Name = "ToolStripStatusLabel12"
        Me.ToolStripStatusLabel12.Size = New System.Drawing.Size(90, 19)
        Me.ToolStripStatusLabel12.Text = "DB-Kennung"
        Me.ToolStripStatusLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DB_Kennzahl
        '
        Me.DB_Kennzahl.AutoSize = false
        Me.DB_Kennzahl.BackColor = System.Drawing.Color.Transparent
        Me.DB_Kennzahl.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.DB_Kennzahl.ForeColor = System.Drawing.Color.Sienna
        Me.DB_Kennzahl.Name = "DB_Kennzahl"
        Me.DB_Kennzahl.Size = New System.Drawing.Size(150, 19)
        Me.DB_Kennzahl.Text = "0000000000000"
        Me.DB_Kennzahl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.Datei_oeffnen3
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L),System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(198, 22)
        Me.ToolStripMenuItem2.Text = "Laden"
        '
        'FlugdatenAusDBLadenToolStripMenuItem
        '
        Me.FlugdatenAusDBLadenToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FlugdatenAusDBLadenToolStripMenuItem.Image = My.Resources.Resources.speichern
        Me.FlugdatenAusDBLadenToolStripMenuItem.Name = "FlugdatenAusDBLadenToolStripMenuItem"
        Me.FlugdatenAusDBLadenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.FlugdatenAusDBLadenToolStripMenuItem.Text = "Flugdaten aus DB laden"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.Tuer
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C),System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'FlugdatenAufnehmenToolStripMenuItem
        '
        Me.FlugdatenAufnehmenToolStripMenuItem.Enabled = false
        Me.FlugdatenAufnehmenToolStripMenuItem.Image = My.Resources.Resources.DB_klein
        Me.FlugdatenAufnehmenToolStripMenuItem.Name = "FlugdatenAufnehmenToolStripMenuItem"
        Me.FlugdatenAufnehmenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.FlugdatenAufnehmenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.FlugdatenAufnehmenToolStripMenuItem.Text = "Flugdaten in Datenbank schreiben"
        Me.FlugdatenAufnehmenToolStripMenuItem.Visible = false
        '
        'ManuelleDatenEinpflegenToolStripMenuItem
        '
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Image = My.Resources.Resources.Lizenzlesen
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Name = "ManuelleDatenEinpflegenToolStripMenuItem"
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Size = New System.Drawing.Size(279, 22)
        Me.ManuelleDatenEinpflegenToolStripMenuItem.Text = "User-Daten manuell einpflegen"
        '
        'StarteFluganimationToolStripMenuItem
        '
        Me.StarteFluganimationToolStripMenuItem.Enabled = false
        Me.StarteFluganimationToolStripMenuItem.Image = My.Resources.Resources.Play_Gr
        Me.StarteFluganimationToolStripMenuItem.Name = "StarteFluganimationToolStripMenuItem"
        Me.StarteFluganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R),System.Windows.Forms.Keys)
        Me.StarteFluganimationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.StarteFluganimationToolStripMenuItem.Text = "&Abspielen"
        '
        'PauseFluganimationToolStripMenuItem
        '
        Me.PauseFluganimationToolStripMenuItem.Enabled = false
        Me.PauseFluganimationToolStripMenuItem.Image = My.Resources.Resources.Pause_GB
        Me.PauseFluganimationToolStripMenuItem.Name = "PauseFluganimationToolStripMenuItem"
        Me.PauseFluganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P),System.Windows.Forms.Keys)
        Me.PauseFluganimationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PauseFluganimationToolStripMenuItem.Text = "&Pause"
        '
        'BeendeFluiganimationToolStripMenuItem
        '
        Me.BeendeFluiganimationToolStripMenuItem.Enabled = false
        Me.BeendeFluiganimationToolStripMenuItem.Image = My.Resources.Resources.Stop_Rt
        Me.BeendeFluiganimationToolStripMenuItem.Name = "BeendeFluiganimationToolStripMenuItem"
        Me.BeendeFluiganimationToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H),System.Windows.Forms.Keys)
        Me.BeendeFluiganimationToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.BeendeFluiganimationToolStripMenuItem.Text = "An&halten"
        '
        'BingHybridMapToolStripMenuItem1
        '
        Me.BingHybridMapToolStripMenuItem1.Enabled = false
        Me.BingHybridMapToolStripMenuItem1.Image = My.Resources.Resources.Earth2
        Me.BingHybridMapToolStripMenuItem1.Name = "BingHybridMapToolStripMenuItem1"
        Me.BingHybridMapToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.BingHybridMapToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.BingHybridMapToolStripMenuItem1.Text = "Karte anzeigen"
        '
        'GermanToolStripMenuItem
        '
        Me.GermanToolStripMenuItem.Image = My.Resources.Resources.Flagge_German
        Me.GermanToolStripMenuItem.Name = "GermanToolStripMenuItem"
        Me.GermanToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.G),System.Windows.Forms.Keys)
        Me.GermanToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.GermanToolStripMenuItem.Text = "German"
        '
        'EnglischToolStripMenuItem
        '
        Me.EnglischToolStripMenuItem.Image = My.Resources.Resources.Flagge_Englisch
        Me.EnglischToolStripMenuItem.Name = "EnglischToolStripMenuItem"
        Me.EnglischToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E),System.Windows.Forms.Keys)
        Me.EnglischToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.EnglischToolStripMenuItem.Text = "Englisch"
        '
        'EinstellungenToolStripMenuItem
        '
        Me.EinstellungenToolStripMenuItem.Image = My.Resources.Resources.Setting
        Me.EinstellungenToolStripMenuItem.Name = "EinstellungenToolStripMenuItem"
        Me.EinstellungenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.EinstellungenToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.EinstellungenToolStripMenuItem.Text = "Einstellungen"
        '
        'StatistikSpeedToolStripMenuItem
        '
        Me.StatistikSpeedToolStripMenuItem.Enabled = false
        Me.StatistikSpeedToolStripMenuItem.Image = My.Resources.Resources.Speeddiagramm
        Me.StatistikSpeedToolStripMenuItem.Name = "StatistikSpeedToolStripMenuItem"
        Me.StatistikSpeedToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G),System.Windows.Forms.Keys)
        Me.StatistikSpeedToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.StatistikSpeedToolStripMenuItem.Text = "Diagramm Geschwindigkeit"
        '
        'StatistikStreckeToolStripMenuItem
        '
        Me.StatistikStreckeToolStripMenuItem.Enabled = false
        Me.StatistikStreckeToolStripMenuItem.Image = My.Resources.Resources.Hoehendiagramm
        Me.StatistikStreckeToolStripMenuItem.Name = "StatistikStreckeToolStripMenuItem"
        Me.StatistikStreckeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F),System.Windows.Forms.Keys)
        Me.StatistikStreckeToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.StatistikStreckeToolStripMenuItem.Text = "Diagramm Flughöhe"
        '
        'DiagrammTemperaturToolStripMenuItem
        '
        Me.DiagrammTemperaturToolStripMenuItem.Enabled = false
        Me.DiagrammTemperaturToolStripMenuItem.Image = My.Resources.Resources.Temperaturdiagramm
        Me.DiagrammTemperaturToolStripMenuItem.Name = "DiagrammTemperaturToolStripMenuItem"
        Me.DiagrammTemperaturToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T),System.Windows.Forms.Keys)
        Me.DiagrammTemperaturToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DiagrammTemperaturToolStripMenuItem.Text = "Diagramm Temperatur"
        '
        'DiagrammSatellitenToolStripMenuItem
        '
        Me.DiagrammSatellitenToolStripMenuItem.Enabled = false
        Me.DiagrammSatellitenToolStripMenuItem.Image = My.Resources.Resources.Satellitenrdiagramm
        Me.DiagrammSatellitenToolStripMenuItem.Name = "DiagrammSatellitenToolStripMenuItem"
        Me.DiagrammSatellitenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S),System.Windows.Forms.Keys)
        Me.DiagrammSatellitenToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DiagrammSatellitenToolStripMenuItem.Text = "Diagramm Satelliten"
        '
        'DiagrammLuftdruckToolStripMenuItem
        '
        Me.DiagrammLuftdruckToolStripMenuItem.Enabled = false
        Me.DiagrammLuftdruckToolStripMenuItem.Image = My.Resources.Resources.Druckdiagramm
        Me.DiagrammLuftdruckToolStripMenuItem.Name = "DiagrammLuftdruckToolStripMenuItem"
        Me.DiagrammLuftdruckToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B),System.Windows.Forms.Keys)
        Me.DiagrammLuftdruckToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DiagrammLuftdruckToolStripMenuItem.Text = "Diagramm Luftdruck"
        '
        'DiagrammKopterDrehungToolStripMenuItem
        '
        Me.DiagrammKopterDrehungToolStripMenuItem.Enabled = false
        Me.DiagrammKopterDrehungToolStripMenuItem.Image = My.Resources.Resources.Drehungsdiagramm
        Me.DiagrammKopterDrehungToolStripMenuItem.Name = "DiagrammKopterDrehungToolStripMenuItem"
        Me.DiagrammKopterDrehungToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D),System.Windows.Forms.Keys)
        Me.DiagrammKopterDrehungToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DiagrammKopterDrehungToolStripMenuItem.Text = "Diagramm Kopter-Drehung"
        '
        'DiagrammGesamtToolStripMenuItem
        '
        Me.DiagrammGesamtToolStripMenuItem.Enabled = false
        Me.DiagrammGesamtToolStripMenuItem.Image = My.Resources.Resources.Alldiagramm
        Me.DiagrammGesamtToolStripMenuItem.Name = "DiagrammGesamtToolStripMenuItem"
        Me.DiagrammGesamtToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A),System.Windows.Forms.Keys)
        Me.DiagrammGesamtToolStripMenuItem.Size = New System.Drawing.Size(264, 22)
        Me.DiagrammGesamtToolStripMenuItem.Text = "Diagramm Gesamt"
        '
        'Haubtansicht
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.LightGray
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 447)
        Me.Controls.Add(Me.KMLGPXContainer)
        Me.Controls.Add(Me.heading)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Chk_vertraulich)
        Me.Controls.Add(Me.LogDateiBehälter)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label225)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.txt_temperature)
        Me.Controls.Add(Me.txt_pressure)
        Me.Controls.Add(Me.txt_maxdistance)
        Me.Controls.Add(Me.txt_NumberOfSat)
        Me.Controls.Add(Me.txt_zangle)
        Me.Controls.Add(Me.txt_distance)
        Me.Controls.Add(Me.txt_ascent)
        Me.Controls.Add(Me.txt_Speed)
        Me.Controls.Add(Me.txt_maxspeed)
        Me.Controls.Add(Me.txt_maxascent)
        Me.Controls.Add(Me.txt_maxaltitude)
        Me.Controls.Add(Me.txt_time)
        Me.Controls.Add(Me.txt_yangle)
        Me.Controls.Add(Me.txt_xangle)
        Me.Controls.Add(Me.txt_Altitude)
        Me.Controls.Add(Me.txt_Latitude)
        Me.Controls.Add(Me.txt_Longitude)
        Me.Controls.Add(Me.txt_dateTime)
        Me.Controls.Add(Me.txt_Date)
        Me.Controls.Add(Me.Lab_temperature)
        Me.Controls.Add(Me.Lab_pressure)
        Me.Controls.Add(Me.Lab_maxdistance)
        Me.Controls.Add(Me.Lab_numberofsat)
        Me.Controls.Add(Me.Lab_zangle)
        Me.Controls.Add(Me.lab_distance)
        Me.Controls.Add(Me.lab_ascent)
        Me.Controls.Add(Me.lab_speed)
        Me.Controls.Add(Me.Lab_maxspeed)
        Me.Controls.Add(Me.Lab_maxascent)
        Me.Controls.Add(Me.Lab_max_altitude)
        Me.Controls.Add(Me.Lab_time)
        Me.Controls.Add(Me.Lab_yangle)
        Me.Controls.Add(Me.Lab_xangle)
        Me.Controls.Add(Me.Lab_Altitude)
        Me.Controls.Add(Me.Lab_Latitude)
        Me.Controls.Add(Me.Lab_Longitude)
        Me.Controls.Add(Me.Lab_dateTime)
        Me.Controls.Add(Me.Lab_Date)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label113)
        Me.DoubleBuffered = true
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.KeyPreview = true
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(1024, 486)
        Me.Name = "Haubtansicht"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Text = "EvveDex Viewer"
        Me.MenuStrip1.ResumeLayout(false)
        Me.MenuStrip1.PerformLayout
        Me.KMLGPXContainer.ResumeLayout(false)
        Me.KMLGPXContainer.PerformLayout
        Me.ProzessPanel.ResumeLayout(false)
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
