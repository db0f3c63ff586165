Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArtikeltexteLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdressenLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdressenSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArtikelBearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ArtikelLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArtikelSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DesignSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemLernvideo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BestellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreischaltenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NachUpdatesSuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SupportanfrageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelVisitenkarte = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PanelRechnungRechts = New System.Windows.Forms.Panel()
        Me.PanelArtikel = New System.Windows.Forms.Panel()
        Me.ComboBoxEinheit24 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit23 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit22 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit21 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit20 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit19 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit18 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit17 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit16 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit2 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEinheit1 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ComboBoxMwSt24 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt23 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt22 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt21 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt20 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt19 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt18 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt17 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt16 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt15 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt14 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt13 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt12 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt11 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt10 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt9 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt8 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt7 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt6 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt5 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt4 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt3 = New System.Windows.Forms.ComboBox()
        Me.ComboBoxMwSt2 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBoxMwSt1 = New System.Windows.Forms.ComboBox()
        Me.NumericUpDownPreis24 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl24 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel24 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis23 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl23 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel23 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis22 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl22 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel22 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis21 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl21 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel21 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis20 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl20 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel20 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis19 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl19 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel19 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis18 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl18 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel18 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis17 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl17 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel17 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl16 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel16 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl15 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel15 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl14 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel14 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl13 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel13 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis12 = New System.Windows.Forms.NumericUpDown()
        Me.LinkLabelArtikelLöschen = New System.Windows.Forms.LinkLabel()
        Me.NumericUpDownAnzahl12 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel12 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis11 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl11 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel11 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl10 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel10 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl9 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel9 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl8 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel8 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl7 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel7 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl6 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel6 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl5 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel5 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl4 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel4 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis3 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl3 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel3 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl2 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel2 = New System.Windows.Forms.TextBox()
        Me.NumericUpDownPreis1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownAnzahl1 = New System.Windows.Forms.NumericUpDown()
        Me.TextBoxArtikel1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PanelLeer2 = New System.Windows.Forms.Panel()
        Me.PanelTitelArtikel = New System.Windows.Forms.Panel()
        Me.PanelLeer = New System.Windows.Forms.Panel()
        Me.PanelMwSt = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.NumericUpDownMwSt = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownMwSt2 = New System.Windows.Forms.NumericUpDown()
        Me.CheckBoxNettopreise = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PanelRechnung = New System.Windows.Forms.Panel()
        Me.PanelArtikelListe = New System.Windows.Forms.Panel()
        Me.PanelTitelArtikelListe = New System.Windows.Forms.Panel()
        Me.LinkLabelArtikel = New System.Windows.Forms.LinkLabel()
        Me.DataGridViewArtikel = New System.Windows.Forms.DataGridView()
        Me.NummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EinheitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MwStDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetArtikel = New DorsaNia.DataSetArtikel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PanelLeer3 = New System.Windows.Forms.Panel()
        Me.PanelRechnungsdaten = New System.Windows.Forms.Panel()
        Me.PanelTitelRechnung = New System.Windows.Forms.Panel()
        Me.LinkLabelNeueRechnung = New System.Windows.Forms.LinkLabel()
        Me.TextBoxRechnungsnummer = New System.Windows.Forms.TextBox()
        Me.TextBoxDatumLieferung = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ComboBoxStatus = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxBemerkung = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.LinkLabelErhöhen = New System.Windows.Forms.LinkLabel()
        Me.TextBoxDatumRechnung = New System.Windows.Forms.TextBox()
        Me.PanelRechnungLinks = New System.Windows.Forms.Panel()
        Me.PanelDatenbank = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostfachDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StraßeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Land = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostleitzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kategorie = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kundennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdressenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetAdressen = New DorsaNia.DataSetAdressen()
        Me.ButtonAdresseVerwenden = New System.Windows.Forms.Button()
        Me.ButtonAdresseHinzufügen = New System.Windows.Forms.Button()
        Me.ButtonAdresseLöschen = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TextBoxAbsLand = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBoxKategorie = New System.Windows.Forms.ComboBox()
        Me.ComboBoxAnrede = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBoxAbsPLZ = New System.Windows.Forms.TextBox()
        Me.TextBoxAbsVorname = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LinkLabelAdrLöschen = New System.Windows.Forms.LinkLabel()
        Me.TextBoxKundennummer = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxAbsOrt = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxAbsName = New System.Windows.Forms.TextBox()
        Me.TextBoxAbsPostfach = New System.Windows.Forms.TextBox()
        Me.TextBoxAbsFirma = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBoxAbsPos = New System.Windows.Forms.TextBox()
        Me.TextBoxAbsStraße = New System.Windows.Forms.TextBox()
        Me.PanelTitelEmpfänger = New System.Windows.Forms.Panel()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PanelDesignRechts = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonMusterZurücksetzen = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TrackBarFarbverschiebung = New System.Windows.Forms.TrackBar()
        Me.TrackBarTransparenz = New System.Windows.Forms.TrackBar()
        Me.TrackBarHelligkeit = New System.Windows.Forms.TrackBar()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButtonKartengröße = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonSchriftGross = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonHintergrund = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonBild = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonLinks1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonZentriert1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRechts1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonLinks2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonZentriert2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRechts2 = New System.Windows.Forms.ToolStripButton()
        Me.PanelTitelEinstellungen = New System.Windows.Forms.Panel()
        Me.PanelLinks = New System.Windows.Forms.Panel()
        Me.PanelTexteingaben = New System.Windows.Forms.Panel()
        Me.PanelTitelAbsender = New System.Windows.Forms.Panel()
        Me.TextBoxSwift = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBoxIban = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBoxBankleitzahl = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBoxKontonummer = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxBank = New System.Windows.Forms.TextBox()
        Me.TextBoxMail = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBoxSonstiges1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBoxFax = New System.Windows.Forms.TextBox()
        Me.TextBoxUID = New System.Windows.Forms.TextBox()
        Me.TextBoxHomepage = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBoxSteuernummer = New System.Windows.Forms.TextBox()
        Me.TextBoxMobil = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBoxTelefon = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBoxOrt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBoxFirma = New System.Windows.Forms.TextBox()
        Me.TextBoxStraße = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxZusatz = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxName = New System.Windows.Forms.TextBox()
        Me.PanelMusterSchnitt = New System.Windows.Forms.Panel()
        Me.ButtonDesignStart = New System.Windows.Forms.Button()
        Me.ButtonMusterLöschen = New System.Windows.Forms.Button()
        Me.ButtonSchnittVor = New System.Windows.Forms.Button()
        Me.ButtonSchnittZurück = New System.Windows.Forms.Button()
        Me.PanelMusterBild = New System.Windows.Forms.Panel()
        Me.ButtonMusterBildStart = New System.Windows.Forms.Button()
        Me.ButtonMusterFarbe = New System.Windows.Forms.Button()
        Me.LinkLabelMusterladen = New System.Windows.Forms.LinkLabel()
        Me.ButtonMusterZurück = New System.Windows.Forms.Button()
        Me.ButtonMusterVor = New System.Windows.Forms.Button()
        Me.PanelUnten = New System.Windows.Forms.Panel()
        Me.ButtonLaden = New System.Windows.Forms.Button()
        Me.ButtonVorschau = New System.Windows.Forms.Button()
        Me.ButtonDrucken = New System.Windows.Forms.Button()
        Me.ButtonBestellen = New System.Windows.Forms.Button()
        Me.ButtonSpeichernBrief = New System.Windows.Forms.Button()
        Me.ButtonDesign = New System.Windows.Forms.Button()
        Me.ButtonBrief = New System.Windows.Forms.Button()
        Me.ButtonUpdate = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.TimerMuster = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.AdressenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.PanelVisitenkarte.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PanelRechnungRechts.SuspendLayout()
        Me.PanelArtikel.SuspendLayout()
        CType(Me.NumericUpDownPreis24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPreis1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownAnzahl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelMwSt.SuspendLayout()
        CType(Me.NumericUpDownMwSt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownMwSt2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRechnung.SuspendLayout()
        Me.PanelArtikelListe.SuspendLayout()
        CType(Me.DataGridViewArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRechnungsdaten.SuspendLayout()
        Me.PanelRechnungLinks.SuspendLayout()
        Me.PanelDatenbank.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdressenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelDesignRechts.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBarFarbverschiebung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarTransparenz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHelligkeit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.PanelLinks.SuspendLayout()
        Me.PanelTexteingaben.SuspendLayout()
        Me.PanelMusterSchnitt.SuspendLayout()
        Me.PanelMusterBild.SuspendLayout()
        Me.PanelUnten.SuspendLayout()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(2, 2, 0, 2)
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.DesignToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(2016, 44)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LadenToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.ToolStripSeparator1, Me.DruckenToolStripMenuItem, Me.ToolStripSeparator5, Me.ArtikeltexteLöschenToolStripMenuItem, Me.ToolStripSeparator2, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(91, 36)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.Image = CType(resources.GetObject("LadenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LadenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(359, 44)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Image = CType(resources.GetObject("SpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(359, 44)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(356, 6)
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Image = CType(resources.GetObject("DruckenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(359, 44)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(356, 6)
        '
        'ArtikeltexteLöschenToolStripMenuItem
        '
        Me.ArtikeltexteLöschenToolStripMenuItem.Name = "ArtikeltexteLöschenToolStripMenuItem"
        Me.ArtikeltexteLöschenToolStripMenuItem.Size = New System.Drawing.Size(359, 44)
        Me.ArtikeltexteLöschenToolStripMenuItem.Text = "Artikeltexte löschen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(356, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = CType(resources.GetObject("BeendenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(359, 44)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BearbeitenToolStripMenuItem, Me.ToolStripSeparator9, Me.AdressenLadenToolStripMenuItem, Me.AdressenSpeichernToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(132, 36)
        Me.ToolStripMenuItem1.Text = "Adressen"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.Image = CType(resources.GetObject("BearbeitenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.BearbeitenToolStripMenuItem.Text = "Bearbeiten"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(261, 6)
        '
        'AdressenLadenToolStripMenuItem
        '
        Me.AdressenLadenToolStripMenuItem.Image = CType(resources.GetObject("AdressenLadenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdressenLadenToolStripMenuItem.Name = "AdressenLadenToolStripMenuItem"
        Me.AdressenLadenToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.AdressenLadenToolStripMenuItem.Text = "Laden"
        '
        'AdressenSpeichernToolStripMenuItem
        '
        Me.AdressenSpeichernToolStripMenuItem.Image = CType(resources.GetObject("AdressenSpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdressenSpeichernToolStripMenuItem.Name = "AdressenSpeichernToolStripMenuItem"
        Me.AdressenSpeichernToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.AdressenSpeichernToolStripMenuItem.Text = "Speichern"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArtikelBearbeitenToolStripMenuItem, Me.ToolStripSeparator10, Me.ArtikelLadenToolStripMenuItem, Me.ArtikelSpeichernToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(103, 36)
        Me.ToolStripMenuItem2.Text = "Artikel"
        '
        'ArtikelBearbeitenToolStripMenuItem
        '
        Me.ArtikelBearbeitenToolStripMenuItem.Image = CType(resources.GetObject("ArtikelBearbeitenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArtikelBearbeitenToolStripMenuItem.Name = "ArtikelBearbeitenToolStripMenuItem"
        Me.ArtikelBearbeitenToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.ArtikelBearbeitenToolStripMenuItem.Text = "Bearbeiten"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(261, 6)
        '
        'ArtikelLadenToolStripMenuItem
        '
        Me.ArtikelLadenToolStripMenuItem.Image = CType(resources.GetObject("ArtikelLadenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArtikelLadenToolStripMenuItem.Name = "ArtikelLadenToolStripMenuItem"
        Me.ArtikelLadenToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.ArtikelLadenToolStripMenuItem.Text = "Laden"
        '
        'ArtikelSpeichernToolStripMenuItem
        '
        Me.ArtikelSpeichernToolStripMenuItem.Image = CType(resources.GetObject("ArtikelSpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ArtikelSpeichernToolStripMenuItem.Name = "ArtikelSpeichernToolStripMenuItem"
        Me.ArtikelSpeichernToolStripMenuItem.Size = New System.Drawing.Size(264, 44)
        Me.ArtikelSpeichernToolStripMenuItem.Text = "Speichern"
        '
        'DesignToolStripMenuItem
        '
        Me.DesignToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesignLadenToolStripMenuItem, Me.DesignSpeichernToolStripMenuItem})
        Me.DesignToolStripMenuItem.Name = "DesignToolStripMenuItem"
        Me.DesignToolStripMenuItem.Size = New System.Drawing.Size(109, 36)
        Me.DesignToolStripMenuItem.Text = "Design"
        '
        'DesignLadenToolStripMenuItem
        '
        Me.DesignLadenToolStripMenuItem.Image = CType(resources.GetObject("DesignLadenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesignLadenToolStripMenuItem.Name = "DesignLadenToolStripMenuItem"
        Me.DesignLadenToolStripMenuItem.Size = New System.Drawing.Size(255, 44)
        Me.DesignLadenToolStripMenuItem.Text = "Laden"
        '
        'DesignSpeichernToolStripMenuItem
        '
        Me.DesignSpeichernToolStripMenuItem.Image = CType(resources.GetObject("DesignSpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesignSpeichernToolStripMenuItem.Name = "DesignSpeichernToolStripMenuItem"
        Me.DesignSpeichernToolStripMenuItem.Size = New System.Drawing.Size(255, 44)
        Me.DesignSpeichernToolStripMenuItem.Text = "Speichern"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem1, Me.ToolStripMenuItemLernvideo, Me.ToolStripSeparator3, Me.HomepageToolStripMenuItem, Me.BestellenToolStripMenuItem, Me.FreischaltenToolStripMenuItem, Me.NachUpdatesSuchenToolStripMenuItem, Me.SupportanfrageToolStripMenuItem, Me.ToolStripSeparator4, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(85, 36)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'HilfeToolStripMenuItem1
        '
        Me.HilfeToolStripMenuItem1.Image = CType(resources.GetObject("HilfeToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HilfeToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.HilfeToolStripMenuItem1.Name = "HilfeToolStripMenuItem1"
        Me.HilfeToolStripMenuItem1.Size = New System.Drawing.Size(381, 44)
        Me.HilfeToolStripMenuItem1.Text = "Hilfe"
        '
        'ToolStripMenuItemLernvideo
        '
        Me.ToolStripMenuItemLernvideo.Image = CType(resources.GetObject("ToolStripMenuItemLernvideo.Image"), System.Drawing.Image)
        Me.ToolStripMenuItemLernvideo.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ToolStripMenuItemLernvideo.Name = "ToolStripMenuItemLernvideo"
        Me.ToolStripMenuItemLernvideo.Size = New System.Drawing.Size(381, 44)
        Me.ToolStripMenuItemLernvideo.Text = "Lernvideo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(378, 6)
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.Image = CType(resources.GetObject("HomepageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HomepageToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.HomepageToolStripMenuItem.Text = "Homepage"
        '
        'BestellenToolStripMenuItem
        '
        Me.BestellenToolStripMenuItem.Name = "BestellenToolStripMenuItem"
        Me.BestellenToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.BestellenToolStripMenuItem.Text = "Bestellen"
        '
        'FreischaltenToolStripMenuItem
        '
        Me.FreischaltenToolStripMenuItem.Name = "FreischaltenToolStripMenuItem"
        Me.FreischaltenToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.FreischaltenToolStripMenuItem.Text = "Freischalten"
        '
        'NachUpdatesSuchenToolStripMenuItem
        '
        Me.NachUpdatesSuchenToolStripMenuItem.Image = CType(resources.GetObject("NachUpdatesSuchenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NachUpdatesSuchenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.NachUpdatesSuchenToolStripMenuItem.Name = "NachUpdatesSuchenToolStripMenuItem"
        Me.NachUpdatesSuchenToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.NachUpdatesSuchenToolStripMenuItem.Text = "Nach Updates suchen"
        '
        'SupportanfrageToolStripMenuItem
        '
        Me.SupportanfrageToolStripMenuItem.Image = CType(resources.GetObject("SupportanfrageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SupportanfrageToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.SupportanfrageToolStripMenuItem.Name = "SupportanfrageToolStripMenuItem"
        Me.SupportanfrageToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.SupportanfrageToolStripMenuItem.Text = "Supportanfrage"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(378, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = CType(resources.GetObject("InfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InfoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(381, 44)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'PanelVisitenkarte
        '
        Me.PanelVisitenkarte.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PanelVisitenkarte.Controls.Add(Me.TabControl1)
        Me.PanelVisitenkarte.Controls.Add(Me.PanelUnten)
        Me.PanelVisitenkarte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelVisitenkarte.Location = New System.Drawing.Point(0, 44)
        Me.PanelVisitenkarte.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelVisitenkarte.Name = "PanelVisitenkarte"
        Me.PanelVisitenkarte.Size = New System.Drawing.Size(2016, 1652)
        Me.PanelVisitenkarte.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(2016, 1494)
        Me.TabControl1.TabIndex = 36
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.PanelRechnungRechts)
        Me.TabPage2.Controls.Add(Me.PanelRechnungLinks)
        Me.TabPage2.Location = New System.Drawing.Point(8, 43)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.TabPage2.Size = New System.Drawing.Size(2000, 1443)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Rechnung"
        '
        'PanelRechnungRechts
        '
        Me.PanelRechnungRechts.BackColor = System.Drawing.Color.Transparent
        Me.PanelRechnungRechts.Controls.Add(Me.PanelArtikel)
        Me.PanelRechnungRechts.Controls.Add(Me.PanelLeer2)
        Me.PanelRechnungRechts.Controls.Add(Me.PanelTitelArtikel)
        Me.PanelRechnungRechts.Controls.Add(Me.PanelLeer)
        Me.PanelRechnungRechts.Controls.Add(Me.PanelMwSt)
        Me.PanelRechnungRechts.Controls.Add(Me.PanelRechnung)
        Me.PanelRechnungRechts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRechnungRechts.Location = New System.Drawing.Point(586, 6)
        Me.PanelRechnungRechts.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnungRechts.Name = "PanelRechnungRechts"
        Me.PanelRechnungRechts.Padding = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelRechnungRechts.Size = New System.Drawing.Size(1409, 1431)
        Me.PanelRechnungRechts.TabIndex = 35
        '
        'PanelArtikel
        '
        Me.PanelArtikel.AutoScroll = True
        Me.PanelArtikel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelArtikel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit24)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit23)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit22)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit21)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit20)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit19)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit18)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit17)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit16)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit15)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit14)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit13)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit12)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit11)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit10)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit9)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit8)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit7)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit6)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit5)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit4)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit3)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit2)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxEinheit1)
        Me.PanelArtikel.Controls.Add(Me.Label26)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt24)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt23)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt22)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt21)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt20)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt19)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt18)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt17)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt16)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt15)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt14)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt13)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt12)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt11)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt10)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt9)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt8)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt7)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt6)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt5)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt4)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt3)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt2)
        Me.PanelArtikel.Controls.Add(Me.Label36)
        Me.PanelArtikel.Controls.Add(Me.ComboBoxMwSt1)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis24)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl24)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel24)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis23)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl23)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel23)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis22)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl22)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel22)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis21)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl21)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel21)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis20)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl20)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel20)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis19)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl19)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel19)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis18)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl18)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel18)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis17)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl17)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel17)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis16)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl16)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel16)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis15)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl15)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel15)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis14)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl14)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel14)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis13)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl13)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel13)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis12)
        Me.PanelArtikel.Controls.Add(Me.LinkLabelArtikelLöschen)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl12)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel12)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis11)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl11)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel11)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis10)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl10)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel10)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis9)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl9)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel9)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis8)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl8)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel8)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis7)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl7)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel7)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis6)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl6)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel6)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis5)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl5)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel5)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis4)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl4)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel4)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis3)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl3)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel3)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis2)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl2)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel2)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownPreis1)
        Me.PanelArtikel.Controls.Add(Me.NumericUpDownAnzahl1)
        Me.PanelArtikel.Controls.Add(Me.TextBoxArtikel1)
        Me.PanelArtikel.Controls.Add(Me.Label34)
        Me.PanelArtikel.Controls.Add(Me.Label33)
        Me.PanelArtikel.Location = New System.Drawing.Point(5, 552)
        Me.PanelArtikel.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.PanelArtikel.Name = "PanelArtikel"
        Me.PanelArtikel.Padding = New System.Windows.Forms.Padding(11, 10, 11, 10)
        Me.PanelArtikel.Size = New System.Drawing.Size(1386, 796)
        Me.PanelArtikel.TabIndex = 29
        '
        'ComboBoxEinheit24
        '
        Me.ComboBoxEinheit24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit24.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME24", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit24.FormattingEnabled = True
        Me.ComboBoxEinheit24.Items.AddRange(New Object() {"Stück", "Paket", "Meter", "Liter", "Std.", "Min.", "Tage", "Stck", "Pk", "m", "cm", "l", "Std", "Min", "Kg"})
        Me.ComboBoxEinheit24.Location = New System.Drawing.Point(304, 1211)
        Me.ComboBoxEinheit24.Margin = New System.Windows.Forms.Padding(5, 6, 5, 6)
        Me.ComboBoxEinheit24.Name = "ComboBoxEinheit24"
        Me.ComboBoxEinheit24.Size = New System.Drawing.Size(196, 33)
        Me.ComboBoxEinheit24.TabIndex = 124
        Me.ComboBoxEinheit24.Text = My.MySettings.Default.ME24
        '
        'ComboBoxEinheit23
        '
        Me.ComboBoxEinheit23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBoxEinheit23.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ME23", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBoxEinheit23.FormattingEnabled = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub
End Class
