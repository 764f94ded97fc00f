Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalkulatorWynagrodzeń))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtNetto = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczane = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblPodatekDochodowy = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnNettoToBrutto = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.lblSumaSpolecznego = New System.Windows.Forms.Label()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.lblPodstawaZdrowotnego = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBrutto = New System.Windows.Forms.TextBox()
        Me.lblWynagrodzenie = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblOgraniczenieChorobowa = New System.Windows.Forms.Label()
        Me.picZUS = New System.Windows.Forms.PictureBox()
        Me.lblProcent = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lblOgraniczoneEmerytRent1 = New System.Windows.Forms.Label()
        Me.lblOgraniczoneEmerytRent = New System.Windows.Forms.Label()
        Me.lblPodstawChorobowych = New System.Windows.Forms.Label()
        Me.chbOgraniczenie = New System.Windows.Forms.CheckBox()
        Me.txtDodatkowyZUS = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.lblPodstawER = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblZdrowotneOgraniczone = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblOgraniczoneKUP = New System.Windows.Forms.Label()
        Me.picPPK = New System.Windows.Forms.PictureBox()
        Me.picDodatkowyPrzychod = New System.Windows.Forms.PictureBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtPPK = New System.Windows.Forms.TextBox()
        Me.lblPodatekHipotetyczny = New System.Windows.Forms.Label()
        Me.lblKUP = New System.Windows.Forms.Label()
        Me.lblStawkaPodatku = New System.Windows.Forms.Label()
        Me.lblPPKPracownika = New System.Windows.Forms.Label()
        Me.lblKwotaZmniejszającaPodatek = New System.Windows.Forms.Label()
        Me.lblHipotetyczny = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblPodatekOgraniczony = New System.Windows.Forms.Label()
        Me.lblZdrowotneOdliczOgraniczone = New System.Windows.Forms.Label()
        Me.txtDodatkowyPrzychod = New System.Windows.Forms.TextBox()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPodstawaWypadkowaPracodawcy = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.lblWypadkoweTekst = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.nmrStopa = New System.Windows.Forms.NumericUpDown()
        Me.lblSumaSpołecznychPracod = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.lblPodstawaERPracodawcy = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.lblOgraniczone2 = New System.Windows.Forms.Label()
        Me.lblOgraniczone3 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chbFEP = New System.Windows.Forms.CheckBox()
        Me.lblPPKPracodawcy = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.lblPodstawaFunduszFEP = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblFunduszFEP = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblPodstawaFunduszy = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.btnSprawdzFundusze = New System.Windows.Forms.Button()
        Me.chbFundGwarŚwiadPrac = New System.Windows.Forms.CheckBox()
        Me.chbFunduszPracy = New System.Windows.Forms.CheckBox()
        Me.lblSumaFunduszy = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.tabTab = New System.Windows.Forms.TabControl()
        Me.tabPracownik = New System.Windows.Forms.TabPage()
        Me.picChorobowe = New System.Windows.Forms.PictureBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtWynagrodzenieChorobowe = New System.Windows.Forms.TextBox()
        Me.btnMinimum = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.cmbRok = New System.Windows.Forms.ComboBox()
        Me.tabPracodawca = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblSumaPPK = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblZUSRazem = New System.Windows.Forms.Label()
        Me.lblFunduszeRazem = New System.Windows.Forms.Label()
        Me.lblZdrowotneRazem = New System.Windows.Forms.Label()
        Me.lblSpoleczneRazem = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblKosztyRazem = New System.Windows.Forms.Label()
        Me.lblNarzutRazem = New System.Windows.Forms.Label()
        Me.lblBruttoRazem = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.tabSymulacja = New System.Windows.Forms.TabPage()
        Me.txtRazemKosztyPracodawcy = New System.Windows.Forms.TextBox()
        Me.lblKosztyPracodawcy = New System.Windows.Forms.Label()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.txtBruttoRazem = New System.Windows.Forms.TextBox()
        Me.txtB12 = New System.Windows.Forms.TextBox()
        Me.txtB11 = New System.Windows.Forms.TextBox()
        Me.txtB10 = New System.Windows.Forms.TextBox()
        Me.txtB9 = New System.Windows.Forms.TextBox()
        Me.txtB8 = New System.Windows.Forms.TextBox()
        Me.txtB7 = New System.Windows.Forms.TextBox()
        Me.txtB6 = New System.Windows.Forms.TextBox()
        Me.txtB5 = New System.Windows.Forms.TextBox()
        Me.txtB4 = New System.Windows.Forms.TextBox()
        Me.txtB3 = New System.Windows.Forms.TextBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.txtB1 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.cmbDo = New System.Windows.Forms.ComboBox()
        Me.cmbOd = New System.Windows.Forms.ComboBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.rdbMiesiące = New System.Windows.Forms.RadioButton()
        Me.rdbPełnyRok = New System.Windows.Forms.RadioButton()
        Me.txtNarzutRazem = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.txtNarzut12 = New System.Windows.Forms.TextBox()
        Me.txtNarzut11 = New System.Windows.Forms.TextBox()
        Me.txtNarzut10 = New System.Windows.Forms.TextBox()
        Me.txtNarzut9 = New System.Windows.Forms.TextBox()
        Me.txtNarzut8 = New System.Windows.Forms.TextBox()
        Me.txtNarzut7 = New System.Windows.Forms.TextBox()
        Me.txtNarzut6 = New System.Windows.Forms.TextBox()
        Me.txtNarzut5 = New System.Windows.Forms.TextBox()
        Me.txtNarzut4 = New System.Windows.Forms.TextBox()
        Me.txtNarzut3 = New System.Windows.Forms.TextBox()
        Me.txtNarzut2 = New System.Windows.Forms.TextBox()
        Me.txtNarzut1 = New System.Windows.Forms.TextBox()
        Me.txtNettoRazem = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.txtN12 = New System.Windows.Forms.TextBox()
        Me.txtN11 = New System.Windows.Forms.TextBox()
        Me.txtN10 = New System.Windows.Forms.TextBox()
        Me.txtN9 = New System.Windows.Forms.TextBox()
        Me.txtN8 = New System.Windows.Forms.TextBox()
        Me.txtN7 = New System.Windows.Forms.TextBox()
        Me.txtN6 = New System.Windows.Forms.TextBox()
        Me.txtN5 = New System.Windows.Forms.TextBox()
        Me.txtN4 = New System.Windows.Forms.TextBox()
        Me.txtN3 = New System.Windows.Forms.TextBox()
        Me.txtN2 = New System.Windows.Forms.TextBox()
        Me.txtN1 = New System.Windows.Forms.TextBox()
        Me.txtPITRazem = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.txtPIT12 = New System.Windows.Forms.TextBox()
        Me.txtPIT11 = New System.Windows.Forms.TextBox()
        Me.txtPIT10 = New System.Windows.Forms.TextBox()
        Me.txtPIT9 = New System.Windows.Forms.TextBox()
        Me.txtPIT8 = New System.Windows.Forms.TextBox()
        Me.txtPIT7 = New System.Windows.Forms.TextBox()
        Me.txtPIT6 = New System.Windows.Forms.TextBox()
        Me.txtPIT5 = New System.Windows.Forms.TextBox()
        Me.txtPIT4 = New System.Windows.Forms.TextBox()
        Me.txtPIT3 = New System.Windows.Forms.TextBox()
        Me.txtPIT2 = New System.Windows.Forms.TextBox()
        Me.txtPIT1 = New System.Windows.Forms.TextBox()
        Me.txtZRazem = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.txtZ12 = New System.Windows.Forms.TextBox()
        Me.txtZ11 = New System.Windows.Forms.TextBox()
        Me.txtZ10 = New System.Windows.Forms.TextBox()
        Me.txtZ9 = New System.Windows.Forms.TextBox()
        Me.txtZ8 = New System.Windows.Forms.TextBox()
        Me.txtZ7 = New System.Windows.Forms.TextBox()
        Me.txtZ6 = New System.Windows.Forms.TextBox()
        Me.txtZ5 = New System.Windows.Forms.TextBox()
        Me.txtZ4 = New System.Windows.Forms.TextBox()
        Me.txtZ3 = New System.Windows.Forms.TextBox()
        Me.txtZ2 = New System.Windows.Forms.TextBox()
        Me.txtZ1 = New System.Windows.Forms.TextBox()
        Me.txtSRazem = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.txtS12 = New System.Windows.Forms.TextBox()
        Me.txtS11 = New System.Windows.Forms.TextBox()
        Me.txtS10 = New System.Windows.Forms.TextBox()
        Me.txtS9 = New System.Windows.Forms.TextBox()
        Me.txtS8 = New System.Windows.Forms.TextBox()
        Me.txtS7 = New System.Windows.Forms.TextBox()
        Me.txtS6 = New System.Windows.Forms.TextBox()
        Me.txtS5 = New System.Windows.Forms.TextBox()
        Me.txtS4 = New System.Windows.Forms.TextBox()
        Me.txtS3 = New System.Windows.Forms.TextBox()
        Me.txtS2 = New System.Windows.Forms.TextBox()
        Me.txtS1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.tabOgraniczenie = New System.Windows.Forms.TabPage()
        Me.lblAktywnyRok = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblPrzekroczenieRóżnica = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblOgraniczenieMiesięczneTekst = New System.Windows.Forms.Label()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.grpOświadczenie = New System.Windows.Forms.GroupBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtPrzychódDrugiegoPracodawcy = New System.Windows.Forms.TextBox()
        Me.txtSumaWszystkichPracodawców = New System.Windows.Forms.TextBox()
        Me.grpMiesiące = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblSumaRoku = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtLuty = New System.Windows.Forms.TextBox()
        Me.txtMarzec = New System.Windows.Forms.TextBox()
        Me.txtKwiecień = New System.Windows.Forms.TextBox()
        Me.txtMaj = New System.Windows.Forms.TextBox()
        Me.txtCzerwiec = New System.Windows.Forms.TextBox()
        Me.txtLipiec = New System.Windows.Forms.TextBox()
        Me.txtSierpień = New System.Windows.Forms.TextBox()
        Me.txtWrzesień = New System.Windows.Forms.TextBox()
        Me.txtPaździernik = New System.Windows.Forms.TextBox()
        Me.txtListopad = New System.Windows.Forms.TextBox()
        Me.txtStyczeń = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblLimitRoczny = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rdbPracaWielu = New System.Windows.Forms.RadioButton()
        Me.rdbPracaJedna = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.btnWydruk = New System.Windows.Forms.Button()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.chbPPKDobrowolne = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.numPPKPracodawcy = New System.Windows.Forms.NumericUpDown()
        Me.numPPKPracownika = New System.Windows.Forms.NumericUpDown()
        Me.chbPPK = New System.Windows.Forms.CheckBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.rdbNiepelny = New System.Windows.Forms.RadioButton()
        Me.rdbPelen = New System.Windows.Forms.RadioButton()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.chbZdrowotne = New System.Windows.Forms.CheckBox()
        Me.chbEmerytalneRentowe = New System.Windows.Forms.CheckBox()
        Me.chbChorobowe = New System.Windows.Forms.CheckBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.rdbODzielo = New System.Windows.Forms.RadioButton()
        Me.rdbCywilnoprawna = New System.Windows.Forms.RadioButton()
        Me.rdbPraca = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtKUPRzeczywiste = New System.Windows.Forms.TextBox()
        Me.rdbMiejscowy = New System.Windows.Forms.RadioButton()
        Me.rdbBrak = New System.Windows.Forms.RadioButton()
        Me.rdbZamiejscowy = New System.Windows.Forms.RadioButton()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chbKwotaZmniejszająca = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chbRozliczenieRyczaltowe = New System.Windows.Forms.CheckBox()
        Me.rdbStawka32 = New System.Windows.Forms.RadioButton()
        Me.rdbStawka17 = New System.Windows.Forms.RadioButton()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.chbPrzekroczenieLimitu = New System.Windows.Forms.CheckBox()
        Me.rdbDo26 = New System.Windows.Forms.RadioButton()
        Me.rdbPonad26 = New System.Windows.Forms.RadioButton()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.chbStudent = New System.Windows.Forms.CheckBox()
        Me.chbKontraktMenedzerski = New System.Windows.Forms.CheckBox()
        Me.chbCzlonekZarzaduOgolne = New System.Windows.Forms.CheckBox()
        Me.chbCzlonekZarzaduRyczalt = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        CType(Me.picZUS, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox2.SuspendLayout
        Me.GroupBox3.SuspendLayout
        CType(Me.picPPK, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.picDodatkowyPrzychod, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox7.SuspendLayout
        Me.tabTab.SuspendLayout
        Me.tabPracownik.SuspendLayout
        CType(Me.picChorobowe, System.ComponentModel.ISupportInitialize).BeginInit
        Me.tabPracodawca.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.tabSymulacja.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.tabOgraniczenie.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.grpOświadczenie.SuspendLayout
        Me.grpMiesiące.SuspendLayout
        Me.GroupBox10.SuspendLayout
        CType(Me.numPPKPracodawcy, System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.numPPKPracownika, System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox21.SuspendLayout
        Me.GroupBox19.SuspendLayout
        Me.GroupBox20.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.GroupBox15.SuspendLayout
        Me.GroupBox16.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.SuspendLayout
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label18.Location = New System.Drawing.Point(15, 699)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 80
        Me.Label18.Text = "2021  wer. 1.4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"),System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 8)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 36)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 78
        Me.PictureBox1.TabStop = false
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(15, 717)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(180, 13)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "AUTOR:  autor@example.com"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNetto
        '
        Me.txtNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.txtNetto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtNetto.Location = New System.Drawing.Point(357, 704)
        Me.txtNetto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNetto.Name = "txtNetto"
        Me.txtNetto.ReadOnly = true
        Me.txtNetto.Size = New System.Drawing.Size(115, 26)
        Me.txtNetto.TabIndex = 72
        Me.txtNetto.Text = "0"
        Me.txtNetto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label17.Location = New System.Drawing.Point(260, 710)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 15)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "Kwota netto:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblZaliczka.Location = New System.Drawing.Point(343, 224)
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.Size = New System.Drawing.Size(90, 15)
        Me.lblZaliczka.TabIndex = 70
        Me.lblZaliczka.Text = "0"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label16.AutoSize = true
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label16.Location = New System.Drawing.Point(118, 225)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(191, 13)
        Me.Label16.TabIndex = 69
        Me.Label16.Text = "Zaliczka na podatek dochodowy"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneOdliczane
        '
        Me.lblZdrowotneOdliczane.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblZdrowotneOdliczane.Location = New System.Drawing.Point(373, 204)
        Me.lblZdrowotneOdliczane.Name = "lblZdrowotneOdliczane"
        Me.lblZdrowotneOdliczane.Size = New System.Drawing.Size(60, 13)
        Me.lblZdrowotneOdliczane.TabIndex = 68
        Me.lblZdrowotneOdliczane.Text = "0,00"
        Me.lblZdrowotneOdliczane.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = true
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label14.Location = New System.Drawing.Point(132, 204)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(177, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Ubezpieczenie zdrowotne odliczane"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label15.Location = New System.Drawing.Point(204, 160)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 13)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Podatek dochodowy"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekDochodowy
        '
        Me.lblPodatekDochodowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPodatekDochodowy.Location = New System.Drawing.Point(373, 160)
        Me.lblPodatekDochodowy.Name = "lblPodatekDochodowy"
        Me.lblPodatekDochodowy.Size = New System.Drawing.Size(60, 13)
        Me.lblPodatekDochodowy.TabIndex = 63
        Me.lblPodatekDochodowy.Text = "0,00"
        Me.lblPodatekDochodowy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label13.Location = New System.Drawing.Point(224, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 13)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Stawka podatku"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label12.Location = New System.Drawing.Point(162, 138)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(147, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "Kwota zmniejszająca podatek"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnNettoToBrutto
        '
        Me.btnNettoToBrutto.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnNettoToBrutto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNettoToBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 7!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.btnNettoToBrutto.Location = New System.Drawing.Point(478, 704)
        Me.btnNettoToBrutto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNettoToBrutto.Name = "btnNettoToBrutto"
        Me.btnNettoToBrutto.Size = New System.Drawing.Size(116, 26)
        Me.btnNettoToBrutto.TabIndex = 59
        Me.btnNettoToBrutto.Text = "Netto do Brutto"
        Me.btnNettoToBrutto.UseVisualStyleBackColor = false
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label11.Location = New System.Drawing.Point(264, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 57
        Me.Label11.Text = "Dochód"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblEmerytalne.Location = New System.Drawing.Point(373, 71)
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.Size = New System.Drawing.Size(60, 13)
        Me.lblEmerytalne.TabIndex = 4
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowe
        '
        Me.lblRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblRentowe.Location = New System.Drawing.Point(373, 91)
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.Size = New System.Drawing.Size(60, 13)
        Me.lblRentowe.TabIndex = 6
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label10.Location = New System.Drawing.Point(130, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(179, 13)
        Me.Label10.TabIndex = 56
        Me.Label10.Text = "Koszty uzyskania przychodów (KUP)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblChorobowe.Location = New System.Drawing.Point(373, 131)
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.Size = New System.Drawing.Size(60, 13)
        Me.lblChorobowe.TabIndex = 7
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSumaSpolecznego
        '
        Me.lblSumaSpolecznego.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblSumaSpolecznego.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpolecznego.Location = New System.Drawing.Point(341, 149)
        Me.lblSumaSpolecznego.Name = "lblSumaSpolecznego"
        Me.lblSumaSpolecznego.Size = New System.Drawing.Size(92, 15)
        Me.lblSumaSpolecznego.TabIndex = 8
        Me.lblSumaSpolecznego.Text = "0,00"
        Me.lblSumaSpolecznego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDochód
        '
        Me.lblDochód.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblDochód.Location = New System.Drawing.Point(373, 94)
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.Size = New System.Drawing.Size(60, 13)
        Me.lblDochód.TabIndex = 58
        Me.lblDochód.Text = "0"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label5.Location = New System.Drawing.Point(146, 151)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(163, 13)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "Suma ubezpieczeń społecznych"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoSize = true
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label4.Location = New System.Drawing.Point(144, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 13)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Ubezpieczenie chorobowe 2,45%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = true
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label3.Location = New System.Drawing.Point(165, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 13)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "Ubezpieczenie rentowe 1,5%"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label7.Location = New System.Drawing.Point(137, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Ubezpieczenie zdrowotne 9%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblZdrowotne.Location = New System.Drawing.Point(344, 41)
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.Size = New System.Drawing.Size(89, 15)
        Me.lblZdrowotne.TabIndex = 15
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaZdrowotnego
        '
        Me.lblPodstawaZdrowotnego.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPodstawaZdrowotnego.Location = New System.Drawing.Point(368, 17)
        Me.lblPodstawaZdrowotnego.Name = "lblPodstawaZdrowotnego"
        Me.lblPodstawaZdrowotnego.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawaZdrowotnego.TabIndex = 13
        Me.lblPodstawaZdrowotnego.Text = "0,00"
        Me.lblPodstawaZdrowotnego.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label2.Location = New System.Drawing.Point(146, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 13)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBrutto
        '
        Me.txtBrutto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.txtBrutto.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtBrutto.Location = New System.Drawing.Point(335, 17)
        Me.txtBrutto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBrutto.MaxLength = 10
        Me.txtBrutto.Name = "txtBrutto"
        Me.txtBrutto.Size = New System.Drawing.Size(115, 26)
        Me.txtBrutto.TabIndex = 0
        Me.txtBrutto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWynagrodzenie
        '
        Me.lblWynagrodzenie.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWynagrodzenie.AutoSize = true
        Me.lblWynagrodzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblWynagrodzenie.ForeColor = System.Drawing.SystemColors.Highlight
        Me.lblWynagrodzenie.Location = New System.Drawing.Point(139, 23)
        Me.lblWynagrodzenie.Name = "lblWynagrodzenie"
        Me.lblWynagrodzenie.Size = New System.Drawing.Size(185, 15)
        Me.lblWynagrodzenie.TabIndex = 51
        Me.lblWynagrodzenie.Text = "Wynagrodzenie zasadnicze:"
        Me.lblWynagrodzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblOgraniczenieChorobowa)
        Me.GroupBox1.Controls.Add(Me.picZUS)
        Me.GroupBox1.Controls.Add(Me.lblProcent)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.lblOgraniczoneEmerytRent1)
        Me.GroupBox1.Controls.Add(Me.lblOgraniczoneEmerytRent)
        Me.GroupBox1.Controls.Add(Me.lblSumaSpolecznego)
        Me.GroupBox1.Controls.Add(Me.lblPodstawChorobowych)
        Me.GroupBox1.Controls.Add(Me.chbOgraniczenie)
        Me.GroupBox1.Controls.Add(Me.lblChorobowe)
        Me.GroupBox1.Controls.Add(Me.txtDodatkowyZUS)
        Me.GroupBox1.Controls.Add(Me.Label54)
        Me.GroupBox1.Controls.Add(Me.lblPodstawER)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblRentowe)
        Me.GroupBox1.Controls.Add(Me.Label52)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblEmerytalne)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 78)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(535, 182)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Ubezpieczenia społeczne"
        '
        'lblOgraniczenieChorobowa
        '
        Me.lblOgraniczenieChorobowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblOgraniczenieChorobowa.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblOgraniczenieChorobowa.Location = New System.Drawing.Point(444, 111)
        Me.lblOgraniczenieChorobowa.Name = "lblOgraniczenieChorobowa"
        Me.lblOgraniczenieChorobowa.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczenieChorobowa.TabIndex = 96
        '
        'picZUS
        '
        Me.picZUS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picZUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picZUS.Image = CType(resources.GetObject("picZUS.Image"),System.Drawing.Image)
        Me.picZUS.Location = New System.Drawing.Point(443, 22)
        Me.picZUS.Name = "picZUS"
        Me.picZUS.Size = New System.Drawing.Size(15, 15)
        Me.picZUS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picZUS.TabIndex = 95
        Me.picZUS.TabStop = false
        '
        'lblProcent
        '
        Me.lblProcent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblProcent.Location = New System.Drawing.Point(434, 151)
        Me.lblProcent.Name = "lblProcent"
        Me.lblProcent.Size = New System.Drawing.Size(99, 13)
        Me.lblProcent.TabIndex = 56
        '
        'Label65
        '
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label65.AutoSize = true
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label65.Location = New System.Drawing.Point(114, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(195, 13)
        Me.Label65.TabIndex = 94
        Me.Label65.Text = "Dolicz do oskładkowania ZUS i do PIT:"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczoneEmerytRent1
        '
        Me.lblOgraniczoneEmerytRent1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblOgraniczoneEmerytRent1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblOgraniczoneEmerytRent1.Location = New System.Drawing.Point(444, 71)
        Me.lblOgraniczoneEmerytRent1.Name = "lblOgraniczoneEmerytRent1"
        Me.lblOgraniczoneEmerytRent1.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneEmerytRent1.TabIndex = 83
        '
        'lblOgraniczoneEmerytRent
        '
        Me.lblOgraniczoneEmerytRent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblOgraniczoneEmerytRent.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblOgraniczoneEmerytRent.Location = New System.Drawing.Point(444, 91)
        Me.lblOgraniczoneEmerytRent.Name = "lblOgraniczoneEmerytRent"
        Me.lblOgraniczoneEmerytRent.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneEmerytRent.TabIndex = 10
        '
        'lblPodstawChorobowych
        '
        Me.lblPodstawChorobowych.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPodstawChorobowych.Location = New System.Drawing.Point(368, 111)
        Me.lblPodstawChorobowych.Name = "lblPodstawChorobowych"
        Me.lblPodstawChorobowych.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawChorobowych.TabIndex = 57
        Me.lblPodstawChorobowych.Text = "0,00"
        Me.lblPodstawChorobowych.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbOgraniczenie
        '
        Me.chbOgraniczenie.AutoSize = true
        Me.chbOgraniczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.chbOgraniczenie.Location = New System.Drawing.Point(23, 27)
        Me.chbOgraniczenie.Name = "chbOgraniczenie"
        Me.chbOgraniczenie.Size = New System.Drawing.Size(47, 17)
        Me.chbOgraniczenie.TabIndex = 84
        Me.chbOgraniczenie.Text = "Limit"
        Me.chbOgraniczenie.UseVisualStyleBackColor = true
        '
        'txtDodatkowyZUS
        '
        Me.txtDodatkowyZUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.txtDodatkowyZUS.ForeColor = System.Drawing.Color.Black
        Me.txtDodatkowyZUS.Location = New System.Drawing.Point(334, 19)
        Me.txtDodatkowyZUS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDodatkowyZUS.MaxLength = 10
        Me.txtDodatkowyZUS.Name = "txtDodatkowyZUS"
        Me.txtDodatkowyZUS.Size = New System.Drawing.Size(99, 21)
        Me.txtDodatkowyZUS.TabIndex = 90
        Me.txtDodatkowyZUS.Text = "0,00"
        Me.txtDodatkowyZUS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label54.AutoSize = true
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label54.Location = New System.Drawing.Point(142, 49)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(167, 13)
        Me.Label54.TabIndex = 86
        Me.Label54.Text = "Podstawa ubezpieczeń em. - rent."
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawER
        '
        Me.lblPodstawER.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPodstawER.Location = New System.Drawing.Point(368, 49)
        Me.lblPodstawER.Name = "lblPodstawER"
        Me.lblPodstawER.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawER.TabIndex = 85
        Me.lblPodstawER.Text = "0,00"
        Me.lblPodstawER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label52.AutoSize = true
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label52.Location = New System.Drawing.Point(116, 111)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(193, 13)
        Me.Label52.TabIndex = 58
        Me.Label52.Text = "Podstawa ubezpieczenia chorobowego"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblZdrowotneOgraniczone)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lblZdrowotne)
        Me.GroupBox2.Controls.Add(Me.lblPodstawaZdrowotnego)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(17, 263)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(535, 67)
        Me.GroupBox2.TabIndex = 75
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Ubezpieczenia zdrowotne"
        '
        'lblZdrowotneOgraniczone
        '
        Me.lblZdrowotneOgraniczone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblZdrowotneOgraniczone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblZdrowotneOgraniczone.Location = New System.Drawing.Point(444, 43)
        Me.lblZdrowotneOgraniczone.Name = "lblZdrowotneOgraniczone"
        Me.lblZdrowotneOgraniczone.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneOgraniczone.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label6.Location = New System.Drawing.Point(120, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Podstawa ubezpieczenia zdrowotnego"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblOgraniczoneKUP)
        Me.GroupBox3.Controls.Add(Me.picPPK)
        Me.GroupBox3.Controls.Add(Me.picDodatkowyPrzychod)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.txtPPK)
        Me.GroupBox3.Controls.Add(Me.lblPodatekHipotetyczny)
        Me.GroupBox3.Controls.Add(Me.lblKUP)
        Me.GroupBox3.Controls.Add(Me.lblPodatekDochodowy)
        Me.GroupBox3.Controls.Add(Me.lblStawkaPodatku)
        Me.GroupBox3.Controls.Add(Me.lblPPKPracownika)
        Me.GroupBox3.Controls.Add(Me.lblKwotaZmniejszającaPodatek)
        Me.GroupBox3.Controls.Add(Me.lblHipotetyczny)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label59)
        Me.GroupBox3.Controls.Add(Me.lblPodatekOgraniczony)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczOgraniczone)
        Me.GroupBox3.Controls.Add(Me.txtDodatkowyPrzychod)
        Me.GroupBox3.Controls.Add(Me.lblDochód)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.lblZdrowotneOdliczane)
        Me.GroupBox3.Controls.Add(Me.lblZaliczka)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic),System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 333)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(538, 269)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Podatek dochodowy"
        '
        'lblOgraniczoneKUP
        '
        Me.lblOgraniczoneKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblOgraniczoneKUP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.lblOgraniczoneKUP.Location = New System.Drawing.Point(446, 72)
        Me.lblOgraniczoneKUP.Name = "lblOgraniczoneKUP"
        Me.lblOgraniczoneKUP.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczoneKUP.TabIndex = 98
        '
        'picPPK
        '
        Me.picPPK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picPPK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picPPK.Image = CType(resources.GetObject("picPPK.Image"),System.Drawing.Image)
        Me.picPPK.Location = New System.Drawing.Point(445, 46)
        Me.picPPK.Name = "picPPK"
        Me.picPPK.Size = New System.Drawing.Size(15, 15)
        Me.picPPK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPPK.TabIndex = 97
        Me.picPPK.TabStop = false
        '
        'picDodatkowyPrzychod
        '
        Me.picDodatkowyPrzychod.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picDodatkowyPrzychod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picDodatkowyPrzychod.Image = CType(resources.GetObject("picDodatkowyPrzychod.Image"),System.Drawing.Image)
        Me.picDodatkowyPrzychod.Location = New System.Drawing.Point(445, 18)
        Me.picDodatkowyPrzychod.Name = "picDodatkowyPrzychod"
        Me.picDodatkowyPrzychod.Size = New System.Drawing.Size(15, 15)
        Me.picDodatkowyPrzychod.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picDodatkowyPrzychod.TabIndex = 96
        Me.picDodatkowyPrzychod.TabStop = false
        '
        'Label66
        '
        Me.Label66.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label66.AutoSize = true
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.Label66.Location = New System.Drawing.Point(93, 47)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(216, 13)
        Me.Label66.TabIndex = 95
        Me.Label66.Text = "PPK opłacane przez Podmiot Zatrudniający:"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPPK
        '
        Me.txtPPK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.txtPPK.ForeColor = System.Drawing.Color.Black
        Me.txtPPK.Location = New System.Drawing.Point(336, 42)
        Me.txtPPK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPPK.MaxLength = 10
        Me.txtPPK.Name = "txtPPK"
        Me.txtPPK.Size = New System.Drawing.Size(99, 21)
        Me.txtPPK.TabIndex = 94
        Me.txtPPK.Text = "0,00"
        Me.txtPPK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPodatekHipotetyczny
        '
        Me.lblPodatekHipotetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPodatekHipotetyczny.Location = New System.Drawing.Point(343, 181)
        Me.lblPodatekHipotetyczny.Name = "lblPodatekHipotetyczny"
        Me.lblPodatekHipotetyczny.Size = New System.Drawing.Size(90, 15)
        Me.lblPodatekHipotetyczny.TabIndex = 76
        Me.lblPodatekHipotetyczny.Text = "0"
        Me.lblPodatekHipotetyczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKUP
        '
        Me.lblKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblKUP.Location = New System.Drawing.Point(373, 72)
        Me.lblKUP.Name = "lblKUP"
        Me.lblKUP.Size = New System.Drawing.Size(60, 13)
        Me.lblKUP.TabIndex = 72
        Me.lblKUP.Text = "111,25"
        Me.lblKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStawkaPodatku
        '
        Me.lblStawkaPodatku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblStawkaPodatku.Location = New System.Drawing.Point(373, 116)
        Me.lblStawkaPodatku.Name = "lblStawkaPodatku"
        Me.lblStawkaPodatku.Size = New System.Drawing.Size(60, 13)
        Me.lblStawkaPodatku.TabIndex = 74
        Me.lblStawkaPodatku.Text = "0"
        Me.lblStawkaPodatku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPPKPracownika
        '
        Me.lblPPKPracownika.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblPPKPracownika.Location = New System.Drawing.Point(373, 248)
        Me.lblPPKPracownika.Name = "lblPPKPracownika"
        Me.lblPPKPracownika.Size = New System.Drawing.Size(60, 13)
        Me.lblPPKPracownika.TabIndex = 89
        Me.lblPPKPracownika.Text = "0,00"
        Me.lblPPKPracownika.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKwotaZmniejszającaPodatek
        '
        Me.lblKwotaZmniejszającaPodatek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblKwotaZmniejszającaPodatek.Location = New System.Drawing.Point(373, 138)
        Me.lblKwotaZmniejszającaPodatek.Name = "lblKwotaZmniejszającaPodatek"
        Me.lblKwotaZmniejszającaPodatek.Size = New System.Drawing.Size(60, 13)
        Me.lblKwotaZmniejszającaPodatek.TabIndex = 73
        Me.lblKwotaZmniejszającaPodatek.Text = "0"
        Me.lblKwotaZmniejszającaPodatek.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHipotetyczny
        '
        Me.lblHipotetyczny.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblHipotetyczny.AutoSize = true
        Me.lblHipotetyczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238,Byte))
        Me.lblHipotetyczny.Location = New System.Drawing.Point(141, 182)
        Me.lblHipotetyczny.Name = "lblHipotetyczny"
        Me.lblHipotetyczny.Size = New System.Drawing.Size(168, 13)
        Me.lblHipotetyczny.TabIndex = 75
        Me.lblHipotetyczny.Text = "Hipotetyczny podatek dochodowy"
        Me.lblHipotetyczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = true
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
