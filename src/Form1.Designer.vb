Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.fgEst = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.combo5 = New System.Windows.Forms.ComboBox
        Me.fg = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.EinfügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AusschneidenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.WwwdalberacomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TTs = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Jahresüberschuss = New C1.Win.C1Input.C1TextBox
        Me.Beteiligung = New C1.Win.C1Input.C1TextBox
        Me.nabzBA = New C1.Win.C1Input.C1TextBox
        Me.BetGSE = New C1.Win.C1Input.C1TextBox
        Me.GesZinsen = New C1.Win.C1Input.C1TextBox
        Me.GesMiete = New C1.Win.C1Input.C1TextBox
        Me.Gesgehalt = New C1.Win.C1Input.C1TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SpeichernUnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RückgängigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GeskürzungKap = New C1.Win.C1Input.C1TextBox
        Me.HinzuKap = New C1.Win.C1Input.C1TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Hebesatz = New C1.Win.C1Input.C1TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Gewverlustvortrag = New C1.Win.C1Input.C1TextBox
        Me.GesKürzung = New C1.Win.C1Input.C1TextBox
        Me.Hinzu = New C1.Win.C1Input.C1TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Bilanzkorrektur = New C1.Win.C1Input.C1TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.stfrErträge = New C1.Win.C1Input.C1TextBox
        Me.label60 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.SonderergebnisA = New C1.Win.C1Input.C1TextBox
        Me.SonderErgebnis = New C1.Win.C1Input.C1TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.combo8 = New System.Windows.Forms.ComboBox
        Me.combo7 = New System.Windows.Forms.ComboBox
        Me.combo6 = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.GesZinsenA = New C1.Win.C1Input.C1TextBox
        Me.GesMieteA = New C1.Win.C1Input.C1TextBox
        Me.GesgehaltA = New C1.Win.C1Input.C1TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.combo1 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.EBITDA_Vortrag = New C1.Win.C1Input.C1TextBox
        Me.Zinsvortrag = New C1.Win.C1Input.C1TextBox
        Me.rb4 = New System.Windows.Forms.RadioButton
        Me.rb3 = New System.Windows.Forms.RadioButton
        Me.Afa = New C1.Win.C1Input.C1TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Zinsaufwand = New C1.Win.C1Input.C1TextBox
        Me.Zinsertrag = New C1.Win.C1Input.C1TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.AusschüttungEuro = New C1.Win.C1Input.C1TextBox
        Me.AusschüttungProz = New C1.Win.C1Input.C1TextBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label98 = New System.Windows.Forms.Label
        Me.HinzuIIKap = New C1.Win.C1Input.C1TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.HinzuII = New C1.Win.C1Input.C1TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.sonstigeHinzu = New C1.Win.C1Input.C1TextBox
        Me.H8E = New C1.Win.C1Input.C1TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.H1 = New C1.Win.C1Input.C1TextBox
        Me.HinzuI = New C1.Win.C1Input.C1TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Zwi1 = New C1.Win.C1Input.C1TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Zinsfreibetrag = New C1.Win.C1Input.C1TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.SummeH1 = New C1.Win.C1Input.C1TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.H7E = New C1.Win.C1Input.C1TextBox
        Me.H6E = New C1.Win.C1Input.C1TextBox
        Me.H5E = New C1.Win.C1Input.C1TextBox
        Me.H4E = New C1.Win.C1Input.C1TextBox
        Me.H3E = New C1.Win.C1Input.C1TextBox
        Me.H2E = New C1.Win.C1Input.C1TextBox
        Me.H1E = New C1.Win.C1Input.C1TextBox
        Me.Fak7 = New System.Windows.Forms.Label
        Me.Fak6 = New System.Windows.Forms.Label
        Me.Fak5 = New System.Windows.Forms.Label
        Me.Fak4 = New System.Windows.Forms.Label
        Me.Fak3 = New System.Windows.Forms.Label
        Me.Fak2 = New System.Windows.Forms.Label
        Me.Fak1 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.H7 = New C1.Win.C1Input.C1TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.H6 = New C1.Win.C1Input.C1TextBox
        Me.H5 = New C1.Win.C1Input.C1TextBox
        Me.H4 = New C1.Win.C1Input.C1TextBox
        Me.H3 = New C1.Win.C1Input.C1TextBox
        Me.H2 = New C1.Win.C1Input.C1TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button3 = New System.Windows.Forms.Button
        Me.Kürzung = New C1.Win.C1Input.C1TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.K5 = New C1.Win.C1Input.C1TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.K1E = New C1.Win.C1Input.C1TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.K8E = New C1.Win.C1Input.C1TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.K7E = New C1.Win.C1Input.C1TextBox
        Me.K5E = New C1.Win.C1Input.C1TextBox
        Me.K4E = New C1.Win.C1Input.C1TextBox
        Me.K3E = New C1.Win.C1Input.C1TextBox
        Me.K2E = New C1.Win.C1Input.C1TextBox
        Me.K1 = New C1.Win.C1Input.C1TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Hebsatzzerlegung = New C1.Win.C1Input.C1TextBox
        Me.HS1 = New C1.Win.C1Input.C1TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Proz6 = New C1.Win.C1Input.C1TextBox
        Me.VZ6 = New C1.Win.C1Input.C1TextBox
        Me.AL6 = New C1.Win.C1Input.C1TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.VZ5 = New C1.Win.C1Input.C1TextBox
        Me.VZ4 = New C1.Win.C1Input.C1TextBox
        Me.VZ3 = New C1.Win.C1Input.C1TextBox
        Me.VZ2 = New C1.Win.C1Input.C1TextBox
        Me.VZ1 = New C1.Win.C1Input.C1TextBox
        Me.AL5 = New C1.Win.C1Input.C1TextBox
        Me.AL4 = New C1.Win.C1Input.C1TextBox
        Me.AL3 = New C1.Win.C1Input.C1TextBox
        Me.AL2 = New C1.Win.C1Input.C1TextBox
        Me.AL1 = New C1.Win.C1Input.C1TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Proz5 = New C1.Win.C1Input.C1TextBox
        Me.Proz4 = New C1.Win.C1Input.C1TextBox
        Me.Proz3 = New C1.Win.C1Input.C1TextBox
        Me.Proz2 = New C1.Win.C1Input.C1TextBox
        Me.Proz1 = New C1.Win.C1Input.C1TextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.HS5 = New C1.Win.C1Input.C1TextBox
        Me.HS4 = New C1.Win.C1Input.C1TextBox
        Me.HS3 = New C1.Win.C1Input.C1TextBox
        Me.HS2 = New C1.Win.C1Input.C1TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.WKDivKap = New C1.Win.C1Input.C1TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.WKübrigeZinsen = New C1.Win.C1Input.C1TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Zinsenübrige = New C1.Win.C1Input.C1TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.ZinsKap = New C1.Win.C1Input.C1TextBox
        Me.WKübrigeKSO = New C1.Win.C1Input.C1TextBox
        Me.übrigeKSO = New C1.Win.C1Input.C1TextBox
        Me.WKDiv = New C1.Win.C1Input.C1TextBox
        Me.DivÜbrige = New C1.Win.C1Input.C1TextBox
        Me.DivKap = New C1.Win.C1Input.C1TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Progeinkommen = New C1.Win.C1Input.C1TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.combo4 = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.combo3 = New System.Windows.Forms.ComboBox
        Me.combo2 = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.EstVErlustvortrag = New C1.Win.C1Input.C1TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.combo9 = New System.Windows.Forms.ComboBox
        Me.HebsatzGSE = New C1.Win.C1Input.C1TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.GewKorrektur = New C1.Win.C1Input.C1TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.GSEvorGewSt = New C1.Win.C1Input.C1TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.antGewSteu = New C1.Win.C1Input.C1TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.GSEMessbetrag = New C1.Win.C1Input.C1TextBox
        Me.GSE = New C1.Win.C1Input.C1TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Gewerbebetrieb = New System.Windows.Forms.GroupBox
        Me.ThesrücklageFirma = New C1.Win.C1Input.C1TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.antGewSteuFirma = New C1.Win.C1Input.C1TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.GesmessbetragFirma = New C1.Win.C1Input.C1TextBox
        Me.GSEFirma = New C1.Win.C1Input.C1TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.VuVKap = New C1.Win.C1Input.C1TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.NKap = New C1.Win.C1Input.C1TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Nübrige = New C1.Win.C1Input.C1TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.SA = New C1.Win.C1Input.C1TextBox
        Me.sonstigeEinkünfte = New C1.Win.C1Input.C1TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.VuVübrige = New C1.Win.C1Input.C1TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.LuF = New C1.Win.C1Input.C1TextBox
        Me.SArbeit = New C1.Win.C1Input.C1TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.EG = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.C1PdfDocument1 = New C1.C1Pdf.C1PdfDocument
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonNeu = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonSpeichern = New System.Windows.Forms.ToolStripButton
        Me.Berechnen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonDrucken = New System.Windows.Forms.ToolStripButton
        Me.ToolStripExcel = New System.Windows.Forms.ToolStripButton
        Me.Export = New System.Windows.Forms.ToolStripButton
        Me.C1XLBook1 = New C1.C1Excel.C1XLBook
        Me.GroupBox2.SuspendLayout()
        CType(Me.fgEst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.fg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Jahresüberschuss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Beteiligung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nabzBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BetGSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesZinsen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesMiete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gesgehalt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.TabC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GeskürzungKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HinzuKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hebesatz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gewverlustvortrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesKürzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.Bilanzkorrektur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stfrErträge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SonderergebnisA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonderErgebnis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.GesZinsenA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesMieteA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesgehaltA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.EBITDA_Vortrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsvortrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Afa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsaufwand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsertrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.AusschüttungEuro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AusschüttungProz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.HinzuIIKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HinzuII, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sonstigeHinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HinzuI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zwi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsfreibetrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SummeH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H6E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.H2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.Kürzung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K8E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K7E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K5E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K4E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K2E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.K1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.Hebsatzzerlegung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proz1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.WKDivKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WKübrigeZinsen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zinsenübrige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZinsKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WKübrigeKSO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.übrigeKSO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WKDiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DivÜbrige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DivKap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.Progeinkommen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstVErlustvortrag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.HebsatzGSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GewKorrektur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSEvorGewSt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.antGewSteu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSEMessbetrag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gewerbebetrieb.SuspendLayout()
        CType(Me.ThesrücklageFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.antGewSteuFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GesmessbetragFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GSEFirma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.VuVKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NKap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nübrige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sonstigeEinkünfte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VuVübrige, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LuF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SArbeit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.ShortcutKeyDisplayString = "F1"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.fgEst)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox2, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.GroupBox2.Location = New System.Drawing.Point(10000, 15000)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(369, 590)
        Me.GroupBox2.TabIndex = 59
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ergebnis"
        '
        'fgEst
        '
        Me.fgEst.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.fgEst.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgEst.Location = New System.Drawing.Point(100, 500)
        Me.fgEst.Name = "fgEst"
        Me.fgEst.Rows.DefaultSize = 18
        Me.fgEst.Size = New System.Drawing.Size(391, 536)
        Me.fgEst.StyleInfo = resources.GetString("fgEst.StyleInfo")
        Me.fgEst.TabIndex = 32
        Me.fgEst.TabStop = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = ""
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.combo5)
        Me.GroupBox15.Controls.Add(Me.fg)
        Me.GroupBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox15, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.GroupBox15.Location = New System.Drawing.Point(488, 82)
        Me.GroupBox15.Name = "GroupBox15"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox15, True)
        Me.GroupBox15.Size = New System.Drawing.Size(515, 585)
        Me.GroupBox15.TabIndex = 68
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Ergebnis"
        '
        'combo5
        '
        Me.combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combo5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combo5.FormattingEnabled = True
        Me.combo5.Items.AddRange(New Object() {"Gesamtsteuerbelastung", "Steuern der Gesellschaft", "Steuern des Gesellschafters", "Zinsschranke", "Gewinnverteilung  u. Thesaurierungsbetrag"})
        Me.combo5.Location = New System.Drawing.Point(6, 16)
        Me.combo5.Name = "combo5"
        Me.combo5.Size = New System.Drawing.Size(270, 21)
        Me.combo5.TabIndex = 35
        '
        'fg
        '
        Me.fg.ColumnInfo = "10,1,0,0,0,90,Columns:"
        Me.fg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fg.Location = New System.Drawing.Point(6, 43)
        Me.fg.Name = "fg"
        Me.fg.Rows.Count = 134
        Me.fg.Rows.DefaultSize = 18
        Me.fg.Size = New System.Drawing.Size(503, 530)
        Me.fg.StyleInfo = resources.GetString("fg.StyleInfo")
        Me.fg.TabIndex = 30
        Me.fg.TabStop = False
        '
        'EinfügenToolStripMenuItem
        '
        Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
        Me.EinfügenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.EinfügenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EinfügenToolStripMenuItem.Text = "Einfügen"
        '
        'KopierenToolStripMenuItem
        '
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        Me.KopierenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.KopierenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.KopierenToolStripMenuItem.Text = "Kopieren"
        '
        'AusschneidenToolStripMenuItem
        '
        Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
        Me.AusschneidenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.AusschneidenToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AusschneidenToolStripMenuItem.Text = "Ausschneiden"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem, Me.WwwdalberacomToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem2.Text = "?"
        '
        'WwwdalberacomToolStripMenuItem
        '
        Me.WwwdalberacomToolStripMenuItem.Name = "WwwdalberacomToolStripMenuItem"
        Me.WwwdalberacomToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.WwwdalberacomToolStripMenuItem.Text = "www.dalbera.example"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TTs, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 679)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1017, 22)
        Me.StatusStrip1.TabIndex = 57
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TTs
        '
        Me.TTs.Name = "TTs"
        Me.TTs.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(189, 6)
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        '
        'Jahresüberschuss
        '
        Me.Jahresüberschuss.DataType = GetType(Double)
        Me.Jahresüberschuss.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Jahresüberschuss.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Jahresüberschuss.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Jahresüberschuss.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Jahresüberschuss.EmptyAsNull = True
        Me.Jahresüberschuss.ErrorInfo.ShowErrorMessage = False
        Me.Jahresüberschuss.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Jahresüberschuss.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Jahresüberschuss.Location = New System.Drawing.Point(139, 67)
        Me.Jahresüberschuss.MaxLength = 3
        Me.Jahresüberschuss.Name = "Jahresüberschuss"
        Me.Jahresüberschuss.Size = New System.Drawing.Size(85, 21)
        Me.Jahresüberschuss.TabIndex = 3
        Me.Jahresüberschuss.Tag = Nothing
        Me.Jahresüberschuss.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Jahresüberschuss, "Jahresüberschuss gem. Stand der Buchhaltung")
        '
        'Beteiligung
        '
        Me.Beteiligung.DataType = GetType(Double)
        Me.Beteiligung.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Beteiligung.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Beteiligung.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Beteiligung.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Beteiligung.EmptyAsNull = True
        Me.Beteiligung.ErrorInfo.ShowErrorMessage = False
        Me.Beteiligung.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Beteiligung.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Beteiligung.Location = New System.Drawing.Point(139, 40)
        Me.Beteiligung.MaxLength = 3
        Me.Beteiligung.Name = "Beteiligung"
        Me.Beteiligung.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Beteiligung.Size = New System.Drawing.Size(85, 21)
        Me.Beteiligung.TabIndex = 2
        Me.Beteiligung.Tag = Nothing
        Me.Beteiligung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.Beteiligung, "Ihre Beteiligung an diesem Gewerbebetrieb in %")
        '
        'nabzBA
        '
        Me.nabzBA.DataType = GetType(Double)
        Me.nabzBA.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.nabzBA.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.nabzBA.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.nabzBA.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.nabzBA.EmptyAsNull = True
        Me.nabzBA.ErrorInfo.ShowErrorMessage = False
        Me.nabzBA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nabzBA.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.nabzBA.Location = New System.Drawing.Point(139, 98)
        Me.nabzBA.MaxLength = 3
        Me.nabzBA.Name = "nabzBA"
        Me.nabzBA.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.nabzBA.Size = New System.Drawing.Size(85, 21)
        Me.nabzBA.TabIndex = 4
        Me.nabzBA.Tag = Nothing
        Me.nabzBA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.nabzBA, "Nicht abzugsfähige Betriebsausgaben ohne Steuern und vor Zinsschranke. Die nicht " & _
                "abzugsfähigen Zinsaufwendungen werden gesondert ermittelt.")
        '
        'BetGSE
        '
        Me.BetGSE.DataType = GetType(Double)
        Me.BetGSE.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.BetGSE.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.BetGSE.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.BetGSE.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.BetGSE.EmptyAsNull = True
        Me.BetGSE.ErrorInfo.ShowErrorMessage = False
        Me.BetGSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BetGSE.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.BetGSE.Location = New System.Drawing.Point(296, 40)
        Me.BetGSE.MaxLength = 3
        Me.BetGSE.Name = "BetGSE"
        Me.BetGSE.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.BetGSE.Size = New System.Drawing.Size(85, 21)
        Me.BetGSE.TabIndex = 73
        Me.BetGSE.Tag = Nothing
        Me.BetGSE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.BetGSE, "Ihre Beteiligung an diesem Gewerbebetrieb in %")
        '
        'GesZinsen
        '
        Me.GesZinsen.DataType = GetType(Double)
        Me.GesZinsen.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsen.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesZinsen.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsen.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesZinsen.EmptyAsNull = True
        Me.GesZinsen.ErrorInfo.ShowErrorMessage = False
        Me.GesZinsen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GesZinsen.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesZinsen.Location = New System.Drawing.Point(135, 93)
        Me.GesZinsen.MaxLength = 3
        Me.GesZinsen.Name = "GesZinsen"
        Me.GesZinsen.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesZinsen.Size = New System.Drawing.Size(85, 21)
        Me.GesZinsen.TabIndex = 13
        Me.GesZinsen.Tag = Nothing
        Me.GesZinsen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GesMiete
        '
        Me.GesMiete.DataType = GetType(Double)
        Me.GesMiete.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMiete.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesMiete.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMiete.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GesMiete.EmptyAsNull = True
        Me.GesMiete.ErrorInfo.ShowErrorMessage = False
        Me.GesMiete.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GesMiete.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GesMiete.Location = New System.Drawing.Point(135, 66)
        Me.GesMiete.MaxLength = 3
        Me.GesMiete.Name = "GesMiete"
        Me.GesMiete.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GesMiete.Size = New System.Drawing.Size(85, 21)
        Me.GesMiete.TabIndex = 10
        Me.GesMiete.Tag = Nothing
        Me.GesMiete.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gesgehalt
        '
        Me.Gesgehalt.DataType = GetType(Double)
        Me.Gesgehalt.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gesgehalt.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gesgehalt.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gesgehalt.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.Gesgehalt.EmptyAsNull = True
        Me.Gesgehalt.ErrorInfo.ShowErrorMessage = False
        Me.Gesgehalt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gesgehalt.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.Gesgehalt.Location = New System.Drawing.Point(135, 39)
        Me.Gesgehalt.MaxLength = 3
        Me.Gesgehalt.Name = "Gesgehalt"
        Me.Gesgehalt.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.Gesgehalt.Size = New System.Drawing.Size(85, 21)
        Me.Gesgehalt.TabIndex = 7
        Me.Gesgehalt.Tag = Nothing
        Me.Gesgehalt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.DruckenToolStripMenuItem.Text = "Drucken"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(229, 6)
        '
        'SpeichernUnterToolStripMenuItem
        '
        Me.SpeichernUnterToolStripMenuItem.Name = "SpeichernUnterToolStripMenuItem"
        Me.SpeichernUnterToolStripMenuItem.ShortcutKeyDisplayString = "Strg+S+Shift"
        Me.SpeichernUnterToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernUnterToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.SpeichernUnterToolStripMenuItem.Text = "Speichern unter"
        '
        'RückgängigToolStripMenuItem
        '
        Me.RückgängigToolStripMenuItem.Name = "RückgängigToolStripMenuItem"
        Me.RückgängigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RückgängigToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.RückgängigToolStripMenuItem.Text = "Rückgängig"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RückgängigToolStripMenuItem, Me.ToolStripSeparator3, Me.AusschneidenToolStripMenuItem, Me.KopierenToolStripMenuItem, Me.EinfügenToolStripMenuItem})
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.BearbeitenToolStripMenuItem.Text = "Bearbeiten"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.NeuToolStripMenuItem.Text = "Neu"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.ToolStripSeparator1, Me.SpeichernToolStripMenuItem, Me.SpeichernUnterToolStripMenuItem, Me.ToolStripSeparator2, Me.DruckenToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem1.Text = "Datei"
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(229, 6)
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.BearbeitenToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1017, 24)
        Me.MenuStrip1.TabIndex = 55
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabPage1)
        Me.TabC.Controls.Add(Me.TabPage3)
        Me.TabC.Controls.Add(Me.TabPage5)
        Me.TabC.Controls.Add(Me.TabPage6)
        Me.TabC.Controls.Add(Me.TabPage8)
        Me.TabC.Controls.Add(Me.TabPage7)
        Me.TabC.Controls.Add(Me.TabPage2)
        Me.TabC.Controls.Add(Me.TabPage4)
        Me.TabC.Location = New System.Drawing.Point(12, 54)
        Me.TabC.Name = "TabC"
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(474, 620)
        Me.TabC.TabIndex = 60
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(466, 594)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Firma I"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(458, 582)
        Me.GroupBox1.TabIndex = 59
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gesamtübersicht"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GeskürzungKap)
        Me.GroupBox4.Controls.Add(Me.HinzuKap)
        Me.GroupBox4.Controls.Add(Me.Label96)
        Me.GroupBox4.Controls.Add(Me.Label95)
        Me.GroupBox4.Controls.Add(Me.Hebesatz)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Gewverlustvortrag)
        Me.GroupBox4.Controls.Add(Me.GesKürzung)
        Me.GroupBox4.Controls.Add(Me.Hinzu)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(96, Byte), Integer), CType(CType(123, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 429)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(442, 147)
        Me.GroupBox4.TabIndex = 23
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gewerbesteuer"
        '
        'GeskürzungKap
        '
        Me.GeskürzungKap.DataType = GetType(Double)
        Me.GeskürzungKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GeskürzungKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GeskürzungKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GeskürzungKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.GeskürzungKap.EmptyAsNull = True
        Me.GeskürzungKap.ErrorInfo.ShowErrorMessage = False
        Me.GeskürzungKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GeskürzungKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.GeskürzungKap.Location = New System.Drawing.Point(230, 122)
        Me.GeskürzungKap.MaxLength = 3
        Me.GeskürzungKap.Name = "GeskürzungKap"
        Me.GeskürzungKap.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        Me.GeskürzungKap.Size = New System.Drawing.Size(85, 21)
        Me.GeskürzungKap.TabIndex = 30
        Me.GeskürzungKap.Tag = Nothing
        Me.GeskürzungKap.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HinzuKap
        '
        Me.HinzuKap.DataType = GetType(Double)
        Me.HinzuKap.DisplayFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuKap.DisplayFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuKap.EditFormat.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuKap.EditFormat.Inherit = CType(220, C1.Win.C1Input.FormatInfoInheritFlags)
        Me.HinzuKap.EmptyAsNull = True
        Me.HinzuKap.ErrorInfo.ShowErrorMessage = False
        Me.HinzuKap.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HinzuKap.FormatType = CType(6, C1.Win.C1Input.FormatTypeEnum)
        Me.HinzuKap.Location = New System.Drawing.Point(230, 95)
        Me.HinzuKap.MaxLength = 3
        Me.HinzuKap.Name = "HinzuKap"
        Me.HinzuKap.NumericInputKeys = CType(232, C1.Win.C1Input.NumericInputKeyFlags)
        InitializeComponentFirma()
        InitializeComponentHinzurechnung()
        InitializeComponentZerlegung()
        InitializeComponentPrivat()
        InitializeComponentSymbolleiste()
    End Sub

End Class
