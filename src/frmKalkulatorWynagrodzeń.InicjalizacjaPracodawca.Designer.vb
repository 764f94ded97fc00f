Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalkulatorWynagrodzeń))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(278, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "PPK"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label59.Location = New System.Drawing.Point(94, 20)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(215, 13)
        Me.Label59.TabIndex = 93
        Me.Label59.Text = "Dolicz tylko do PIT (np. zasiłek chorobowy):"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodatekOgraniczony
        '
        Me.lblPodatekOgraniczony.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodatekOgraniczony.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPodatekOgraniczony.Location = New System.Drawing.Point(446, 226)
        Me.lblPodatekOgraniczony.Name = "lblPodatekOgraniczony"
        Me.lblPodatekOgraniczony.Size = New System.Drawing.Size(79, 13)
        Me.lblPodatekOgraniczony.TabIndex = 77
        '
        'lblZdrowotneOdliczOgraniczone
        '
        Me.lblZdrowotneOdliczOgraniczone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneOdliczOgraniczone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZdrowotneOdliczOgraniczone.Location = New System.Drawing.Point(446, 204)
        Me.lblZdrowotneOdliczOgraniczone.Name = "lblZdrowotneOdliczOgraniczone"
        Me.lblZdrowotneOdliczOgraniczone.Size = New System.Drawing.Size(79, 13)
        Me.lblZdrowotneOdliczOgraniczone.TabIndex = 78
        '
        'txtDodatkowyPrzychod
        '
        Me.txtDodatkowyPrzychod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDodatkowyPrzychod.ForeColor = System.Drawing.Color.Black
        Me.txtDodatkowyPrzychod.Location = New System.Drawing.Point(336, 15)
        Me.txtDodatkowyPrzychod.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDodatkowyPrzychod.MaxLength = 10
        Me.txtDodatkowyPrzychod.Name = "txtDodatkowyPrzychod"
        Me.txtDodatkowyPrzychod.Size = New System.Drawing.Size(99, 21)
        Me.txtDodatkowyPrzychod.TabIndex = 89
        Me.txtDodatkowyPrzychod.Text = "0,00"
        Me.txtDodatkowyPrzychod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnZakończ
        '
        Me.BtnZakończ.BackColor = System.Drawing.Color.DarkSalmon
        Me.BtnZakończ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.Color.Black
        Me.BtnZakończ.Location = New System.Drawing.Point(752, 704)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(116, 26)
        Me.BtnZakończ.TabIndex = 49
        Me.BtnZakończ.Text = "Zakończ"
        Me.BtnZakończ.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(107, 62)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(163, 13)
        Me.Label20.TabIndex = 82
        Me.Label20.Text = "Ubezpieczenie emerytalne 9,76%"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaWypadkowaPracodawcy
        '
        Me.lblPodstawaWypadkowaPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaWypadkowaPracodawcy.Location = New System.Drawing.Point(324, 116)
        Me.lblPodstawaWypadkowaPracodawcy.Name = "lblPodstawaWypadkowaPracodawcy"
        Me.lblPodstawaWypadkowaPracodawcy.Size = New System.Drawing.Size(65, 13)
        Me.lblPodstawaWypadkowaPracodawcy.TabIndex = 89
        Me.lblPodstawaWypadkowaPracodawcy.Text = "0,00"
        Me.lblPodstawaWypadkowaPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label58.Location = New System.Drawing.Point(73, 116)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(197, 13)
        Me.Label58.TabIndex = 90
        Me.Label58.Text = "Podstawa ubezpieczenia wypadkowego"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkoweTekst
        '
        Me.lblWypadkoweTekst.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWypadkoweTekst.AutoSize = True
        Me.lblWypadkoweTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkoweTekst.Location = New System.Drawing.Point(102, 142)
        Me.lblWypadkoweTekst.Name = "lblWypadkoweTekst"
        Me.lblWypadkoweTekst.Size = New System.Drawing.Size(169, 13)
        Me.lblWypadkoweTekst.TabIndex = 82
        Me.lblWypadkoweTekst.Text = "Ubezpieczenie wypadkowe 1,80%"
        Me.lblWypadkoweTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(81, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(189, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Suma ubezpieczeń społecznych"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(126, 89)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 13)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "Ubezpieczenie rentowe 6,5%"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrStopa
        '
        Me.nmrStopa.BackColor = System.Drawing.SystemColors.Info
        Me.nmrStopa.DecimalPlaces = 2
        Me.nmrStopa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrStopa.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.nmrStopa.Location = New System.Drawing.Point(400, 140)
        Me.nmrStopa.Maximum = New Decimal(New Integer() {72, 0, 0, 65536})
        Me.nmrStopa.Minimum = New Decimal(New Integer() {4, 0, 0, 65536})
        Me.nmrStopa.Name = "nmrStopa"
        Me.nmrStopa.Size = New System.Drawing.Size(49, 20)
        Me.nmrStopa.TabIndex = 84
        Me.nmrStopa.Value = New Decimal(New Integer() {167, 0, 0, 131072})
        '
        'lblSumaSpołecznychPracod
        '
        Me.lblSumaSpołecznychPracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaSpołecznychPracod.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaSpołecznychPracod.Location = New System.Drawing.Point(292, 170)
        Me.lblSumaSpołecznychPracod.Name = "lblSumaSpołecznychPracod"
        Me.lblSumaSpołecznychPracod.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaSpołecznychPracod.TabIndex = 82
        Me.lblSumaSpołecznychPracod.Text = "0,00"
        Me.lblSumaSpołecznychPracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblWypadkowe
        '
        Me.lblWypadkowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWypadkowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWypadkowe.Location = New System.Drawing.Point(292, 143)
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.Size = New System.Drawing.Size(97, 13)
        Me.lblWypadkowe.TabIndex = 82
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaERPracodawcy
        '
        Me.lblPodstawaERPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaERPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaERPracodawcy.Location = New System.Drawing.Point(287, 33)
        Me.lblPodstawaERPracodawcy.Name = "lblPodstawaERPracodawcy"
        Me.lblPodstawaERPracodawcy.Size = New System.Drawing.Size(102, 13)
        Me.lblPodstawaERPracodawcy.TabIndex = 87
        Me.lblPodstawaERPracodawcy.Text = "0,00"
        Me.lblPodstawaERPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalnePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEmerytalnePracod.Location = New System.Drawing.Point(292, 62)
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblEmerytalnePracod.TabIndex = 82
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowePracod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRentowePracod.Location = New System.Drawing.Point(292, 89)
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.Size = New System.Drawing.Size(97, 13)
        Me.lblRentowePracod.TabIndex = 82
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczone2
        '
        Me.lblOgraniczone2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone2.Location = New System.Drawing.Point(424, 62)
        Me.lblOgraniczone2.Name = "lblOgraniczone2"
        Me.lblOgraniczone2.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone2.TabIndex = 82
        '
        'lblOgraniczone3
        '
        Me.lblOgraniczone3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczone3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblOgraniczone3.Location = New System.Drawing.Point(424, 89)
        Me.lblOgraniczone3.Name = "lblOgraniczone3"
        Me.lblOgraniczone3.Size = New System.Drawing.Size(79, 13)
        Me.lblOgraniczone3.TabIndex = 82
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chbFEP)
        Me.GroupBox7.Controls.Add(Me.lblPPKPracodawcy)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaFunduszFEP)
        Me.GroupBox7.Controls.Add(Me.Label61)
        Me.GroupBox7.Controls.Add(Me.lblFunduszFEP)
        Me.GroupBox7.Controls.Add(Me.Label63)
        Me.GroupBox7.Controls.Add(Me.lblPodstawaFunduszy)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.btnSprawdzFundusze)
        Me.GroupBox7.Controls.Add(Me.chbFundGwarŚwiadPrac)
        Me.GroupBox7.Controls.Add(Me.chbFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.lblSumaFunduszy)
        Me.GroupBox7.Controls.Add(Me.lblFGŚP)
        Me.GroupBox7.Controls.Add(Me.lblFunduszPracy)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(16, 223)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(535, 201)
        Me.GroupBox7.TabIndex = 85
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Fundusze"
        '
        'chbFEP
        '
        Me.chbFEP.AutoSize = True
        Me.chbFEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFEP.Location = New System.Drawing.Point(397, 145)
        Me.chbFEP.Name = "chbFEP"
        Me.chbFEP.Size = New System.Drawing.Size(44, 17)
        Me.chbFEP.TabIndex = 96
        Me.chbFEP.Text = "NIE"
        Me.chbFEP.UseVisualStyleBackColor = True
        '
        'lblPPKPracodawcy
        '
        Me.lblPPKPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPPKPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPPKPracodawcy.Location = New System.Drawing.Point(292, 171)
        Me.lblPPKPracodawcy.Name = "lblPPKPracodawcy"
        Me.lblPPKPracodawcy.Size = New System.Drawing.Size(97, 13)
        Me.lblPPKPracodawcy.TabIndex = 95
        Me.lblPPKPracodawcy.Text = "0,00"
        Me.lblPPKPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label60.Location = New System.Drawing.Point(239, 171)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(31, 13)
        Me.Label60.TabIndex = 94
        Me.Label60.Text = "PPK"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaFunduszFEP
        '
        Me.lblPodstawaFunduszFEP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaFunduszFEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaFunduszFEP.Location = New System.Drawing.Point(292, 121)
        Me.lblPodstawaFunduszFEP.Name = "lblPodstawaFunduszFEP"
        Me.lblPodstawaFunduszFEP.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaFunduszFEP.TabIndex = 92
        Me.lblPodstawaFunduszFEP.Text = "0,00"
        Me.lblPodstawaFunduszFEP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label61.Location = New System.Drawing.Point(147, 121)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(123, 13)
        Me.Label61.TabIndex = 93
        Me.Label61.Text = "Podstawa funduszu FEP"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszFEP
        '
        Me.lblFunduszFEP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszFEP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszFEP.Location = New System.Drawing.Point(292, 146)
        Me.lblFunduszFEP.Name = "lblFunduszFEP"
        Me.lblFunduszFEP.Size = New System.Drawing.Size(97, 13)
        Me.lblFunduszFEP.TabIndex = 89
        Me.lblFunduszFEP.Text = "0,00"
        Me.lblFunduszFEP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label63.Location = New System.Drawing.Point(158, 146)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(112, 13)
        Me.Label63.TabIndex = 90
        Me.Label63.Text = "Fundusz FEP 1,5%"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPodstawaFunduszy
        '
        Me.lblPodstawaFunduszy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPodstawaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPodstawaFunduszy.Location = New System.Drawing.Point(292, 21)
        Me.lblPodstawaFunduszy.Name = "lblPodstawaFunduszy"
        Me.lblPodstawaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblPodstawaFunduszy.TabIndex = 87
        Me.lblPodstawaFunduszy.Text = "0,00"
        Me.lblPodstawaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label53.Location = New System.Drawing.Point(119, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(151, 13)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "Podstawa funduszy FP i FGŚP"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnSprawdzFundusze
        '
        Me.btnSprawdzFundusze.Location = New System.Drawing.Point(450, 50)
        Me.btnSprawdzFundusze.Name = "btnSprawdzFundusze"
        Me.btnSprawdzFundusze.Size = New System.Drawing.Size(72, 23)
        Me.btnSprawdzFundusze.TabIndex = 86
        Me.btnSprawdzFundusze.Text = "Sprawdź"
        Me.btnSprawdzFundusze.UseVisualStyleBackColor = True
        '
        'chbFundGwarŚwiadPrac
        '
        Me.chbFundGwarŚwiadPrac.AutoSize = True
        Me.chbFundGwarŚwiadPrac.Checked = True
        Me.chbFundGwarŚwiadPrac.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFundGwarŚwiadPrac.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFundGwarŚwiadPrac.Location = New System.Drawing.Point(397, 70)
        Me.chbFundGwarŚwiadPrac.Name = "chbFundGwarŚwiadPrac"
        Me.chbFundGwarŚwiadPrac.Size = New System.Drawing.Size(47, 17)
        Me.chbFundGwarŚwiadPrac.TabIndex = 85
        Me.chbFundGwarŚwiadPrac.Text = "TAK"
        Me.chbFundGwarŚwiadPrac.UseVisualStyleBackColor = True
        '
        'chbFunduszPracy
        '
        Me.chbFunduszPracy.AutoSize = True
        Me.chbFunduszPracy.Checked = True
        Me.chbFunduszPracy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbFunduszPracy.Location = New System.Drawing.Point(397, 45)
        Me.chbFunduszPracy.Name = "chbFunduszPracy"
        Me.chbFunduszPracy.Size = New System.Drawing.Size(47, 17)
        Me.chbFunduszPracy.TabIndex = 84
        Me.chbFunduszPracy.Text = "TAK"
        Me.chbFunduszPracy.UseVisualStyleBackColor = True
        '
        'lblSumaFunduszy
        '
        Me.lblSumaFunduszy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaFunduszy.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSumaFunduszy.Location = New System.Drawing.Point(292, 96)
        Me.lblSumaFunduszy.Name = "lblSumaFunduszy"
        Me.lblSumaFunduszy.Size = New System.Drawing.Size(97, 13)
        Me.lblSumaFunduszy.TabIndex = 82
        Me.lblSumaFunduszy.Text = "0,00"
        Me.lblSumaFunduszy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFGŚP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFGŚP.Location = New System.Drawing.Point(292, 71)
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.Size = New System.Drawing.Size(97, 13)
        Me.lblFGŚP.TabIndex = 82
        Me.lblFGŚP.Text = "0,00"
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszPracy
        '
        Me.lblFunduszPracy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszPracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszPracy.Location = New System.Drawing.Point(292, 46)
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.Size = New System.Drawing.Size(97, 13)
        Me.lblFunduszPracy.TabIndex = 82
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(116, 96)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(154, 13)
        Me.Label26.TabIndex = 83
        Me.Label26.Text = "Suma funduszy FP i FGŚP"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(93, 46)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(177, 13)
        Me.Label24.TabIndex = 82
        Me.Label24.Text = "Fundusz Pracy (w tym FSON) 2,45%"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(79, 71)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(191, 13)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "Fundusz Gw. Św. Pracowniczych 0,1%"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabTab
        '
        Me.tabTab.Controls.Add(Me.tabPracownik)
        Me.tabTab.Controls.Add(Me.tabPracodawca)
        Me.tabTab.Controls.Add(Me.tabSymulacja)
        Me.tabTab.Controls.Add(Me.tabOgraniczenie)
        Me.tabTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabTab.Location = New System.Drawing.Point(18, 50)
        Me.tabTab.Name = "tabTab"
        Me.tabTab.SelectedIndex = 0
        Me.tabTab.Size = New System.Drawing.Size(576, 636)
        Me.tabTab.TabIndex = 82
        '
        'tabPracownik
        '
        Me.tabPracownik.BackColor = System.Drawing.Color.Bisque
        Me.tabPracownik.Controls.Add(Me.picChorobowe)
        Me.tabPracownik.Controls.Add(Me.Label72)
        Me.tabPracownik.Controls.Add(Me.txtWynagrodzenieChorobowe)
        Me.tabPracownik.Controls.Add(Me.btnMinimum)
        Me.tabPracownik.Controls.Add(Me.lblWynagrodzenie)
        Me.tabPracownik.Controls.Add(Me.GroupBox2)
        Me.tabPracownik.Controls.Add(Me.txtBrutto)
        Me.tabPracownik.Controls.Add(Me.Label45)
        Me.tabPracownik.Controls.Add(Me.GroupBox3)
        Me.tabPracownik.Controls.Add(Me.cmbRok)
        Me.tabPracownik.Controls.Add(Me.GroupBox1)
        Me.tabPracownik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracownik.Location = New System.Drawing.Point(4, 24)
        Me.tabPracownik.Name = "tabPracownik"
        Me.tabPracownik.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracownik.Size = New System.Drawing.Size(568, 608)
        Me.tabPracownik.TabIndex = 0
        Me.tabPracownik.Text = "Pracownik"
        '
        'picChorobowe
        '
        Me.picChorobowe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picChorobowe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picChorobowe.Image = CType(resources.GetObject("picChorobowe.Image"), System.Drawing.Image)
        Me.picChorobowe.Location = New System.Drawing.Point(460, 56)
        Me.picChorobowe.Name = "picChorobowe"
        Me.picChorobowe.Size = New System.Drawing.Size(15, 15)
        Me.picChorobowe.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChorobowe.TabIndex = 101
        Me.picChorobowe.TabStop = False
        '
        'Label72
        '
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label72.Location = New System.Drawing.Point(184, 58)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(140, 13)
        Me.Label72.TabIndex = 100
        Me.Label72.Text = "Wynagrodzenie chorobowe:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWynagrodzenieChorobowe
        '
        Me.txtWynagrodzenieChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieChorobowe.ForeColor = System.Drawing.Color.Black
        Me.txtWynagrodzenieChorobowe.Location = New System.Drawing.Point(335, 53)
        Me.txtWynagrodzenieChorobowe.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWynagrodzenieChorobowe.MaxLength = 10
        Me.txtWynagrodzenieChorobowe.Name = "txtWynagrodzenieChorobowe"
        Me.txtWynagrodzenieChorobowe.Size = New System.Drawing.Size(115, 21)
        Me.txtWynagrodzenieChorobowe.TabIndex = 99
        Me.txtWynagrodzenieChorobowe.Text = "0,00"
        Me.txtWynagrodzenieChorobowe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnMinimum
        '
        Me.btnMinimum.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnMinimum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinimum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnMinimum.ForeColor = System.Drawing.Color.Black
        Me.btnMinimum.Location = New System.Drawing.Point(460, 21)
        Me.btnMinimum.Name = "btnMinimum"
        Me.btnMinimum.Size = New System.Drawing.Size(90, 20)
        Me.btnMinimum.TabIndex = 98
        Me.btnMinimum.Text = "Wstaw min."
        Me.btnMinimum.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label45.Location = New System.Drawing.Point(14, 23)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(32, 15)
        Me.Label45.TabIndex = 25
        Me.Label45.Text = "Rok:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbRok
        '
        Me.cmbRok.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbRok.FormattingEnabled = True
        Me.cmbRok.Items.AddRange(New Object() {"2021", "2020"})
        Me.cmbRok.Location = New System.Drawing.Point(52, 19)
        Me.cmbRok.Name = "cmbRok"
        Me.cmbRok.Size = New System.Drawing.Size(70, 23)
        Me.cmbRok.TabIndex = 24
        Me.cmbRok.TabStop = False
        '
        'tabPracodawca
        '
        Me.tabPracodawca.BackColor = System.Drawing.Color.Bisque
        Me.tabPracodawca.Controls.Add(Me.GroupBox7)
        Me.tabPracodawca.Controls.Add(Me.GroupBox9)
        Me.tabPracodawca.Controls.Add(Me.GroupBox8)
        Me.tabPracodawca.Controls.Add(Me.GroupBox4)
        Me.tabPracodawca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tabPracodawca.Location = New System.Drawing.Point(4, 24)
        Me.tabPracodawca.Name = "tabPracodawca"
        Me.tabPracodawca.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPracodawca.Size = New System.Drawing.Size(568, 608)
        Me.tabPracodawca.TabIndex = 1
        Me.tabPracodawca.Text = "Pracodawca"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblSumaPPK)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.lblZUSRazem)
        Me.GroupBox9.Controls.Add(Me.lblFunduszeRazem)
        Me.GroupBox9.Controls.Add(Me.lblZdrowotneRazem)
        Me.GroupBox9.Controls.Add(Me.lblSpoleczneRazem)
        Me.GroupBox9.Controls.Add(Me.Label30)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(17, 438)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(261, 139)
        Me.GroupBox9.TabIndex = 83
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Składki ZUS i PPK razem"
        '
        'lblSumaPPK
        '
        Me.lblSumaPPK.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSumaPPK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaPPK.Location = New System.Drawing.Point(169, 92)
        Me.lblSumaPPK.Name = "lblSumaPPK"
        Me.lblSumaPPK.Size = New System.Drawing.Size(77, 13)
        Me.lblSumaPPK.TabIndex = 92
        Me.lblSumaPPK.Text = "0,00"
        Me.lblSumaPPK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label67.Location = New System.Drawing.Point(27, 92)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(127, 13)
        Me.Label67.TabIndex = 91
        Me.Label67.Text = "PPK (pracownik i zakład)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZUSRazem
        '
        Me.lblZUSRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZUSRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblZUSRazem.Location = New System.Drawing.Point(169, 114)
        Me.lblZUSRazem.Name = "lblZUSRazem"
        Me.lblZUSRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZUSRazem.TabIndex = 90
        Me.lblZUSRazem.Text = "0,00"
        Me.lblZUSRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFunduszeRazem
        '
        Me.lblFunduszeRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszeRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblFunduszeRazem.Location = New System.Drawing.Point(169, 70)
        Me.lblFunduszeRazem.Name = "lblFunduszeRazem"
        Me.lblFunduszeRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblFunduszeRazem.TabIndex = 89
        Me.lblFunduszeRazem.Text = "0,00"
        Me.lblFunduszeRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblZdrowotneRazem
        '
        Me.lblZdrowotneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblZdrowotneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZdrowotneRazem.Location = New System.Drawing.Point(169, 48)
        Me.lblZdrowotneRazem.Name = "lblZdrowotneRazem"
        Me.lblZdrowotneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblZdrowotneRazem.TabIndex = 88
        Me.lblZdrowotneRazem.Text = "0,00"
        Me.lblZdrowotneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSpoleczneRazem
        '
        Me.lblSpoleczneRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblSpoleczneRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSpoleczneRazem.Location = New System.Drawing.Point(169, 26)
        Me.lblSpoleczneRazem.Name = "lblSpoleczneRazem"
        Me.lblSpoleczneRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblSpoleczneRazem.TabIndex = 87
        Me.lblSpoleczneRazem.Text = "0,00"
        Me.lblSpoleczneRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(37, 114)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(117, 13)
        Me.Label30.TabIndex = 86
        Me.Label30.Text = "Suma składek ZUS"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(101, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(53, 13)
        Me.Label29.TabIndex = 84
        Me.Label29.Text = "Fundusze"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(25, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(129, 13)
        Me.Label28.TabIndex = 84
        Me.Label28.Text = "Ubezpieczenia zdrowotne"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 26)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(130, 13)
        Me.Label27.TabIndex = 84
        Me.Label27.Text = "Ubezpieczenia społeczne"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblKosztyRazem)
        Me.GroupBox8.Controls.Add(Me.lblNarzutRazem)
        Me.GroupBox8.Controls.Add(Me.lblBruttoRazem)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(290, 438)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(261, 139)
        Me.GroupBox8.TabIndex = 82
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Koszty pracodawcy razem"
        '
        'lblKosztyRazem
        '
        Me.lblKosztyRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyRazem.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKosztyRazem.Location = New System.Drawing.Point(172, 114)
        Me.lblKosztyRazem.Name = "lblKosztyRazem"
        Me.lblKosztyRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblKosztyRazem.TabIndex = 96
        Me.lblKosztyRazem.Text = "0,00"
        Me.lblKosztyRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNarzutRazem
        '
        Me.lblNarzutRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblNarzutRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNarzutRazem.Location = New System.Drawing.Point(172, 92)
        Me.lblNarzutRazem.Name = "lblNarzutRazem"
        Me.lblNarzutRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblNarzutRazem.TabIndex = 95
        Me.lblNarzutRazem.Text = "0,00"
        Me.lblNarzutRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBruttoRazem
        '
        Me.lblBruttoRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBruttoRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBruttoRazem.Location = New System.Drawing.Point(172, 70)
        Me.lblBruttoRazem.Name = "lblBruttoRazem"
        Me.lblBruttoRazem.Size = New System.Drawing.Size(77, 13)
        Me.lblBruttoRazem.TabIndex = 94
        Me.lblBruttoRazem.Text = "0,00"
        Me.lblBruttoRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(4, 114)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(160, 13)
        Me.Label38.TabIndex = 93
        Me.Label38.Text = "Suma kosztów pracodawcy"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(72, 92)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(92, 13)
        Me.Label39.TabIndex = 91
        Me.Label39.Text = "Narzut ZUS i PPK"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(53, 70)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(111, 13)
        Me.Label40.TabIndex = 92
        Me.Label40.Text = "Wynagrodzenie brutto"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.lblPodstawaWypadkowaPracodawcy)
        Me.GroupBox4.Controls.Add(Me.nmrStopa)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.lblSumaSpołecznychPracod)
        Me.GroupBox4.Controls.Add(Me.lblWypadkoweTekst)
        Me.GroupBox4.Controls.Add(Me.lblWypadkowe)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.lblPodstawaERPracodawcy)
        Me.GroupBox4.Controls.Add(Me.lblOgraniczone3)
        Me.GroupBox4.Controls.Add(Me.lblOgraniczone2)
        Me.GroupBox4.Controls.Add(Me.lblRentowePracod)
        Me.GroupBox4.Controls.Add(Me.lblEmerytalnePracod)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(535, 202)
        Me.GroupBox4.TabIndex = 81
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Narzut kosztów ZUS pracodawcy"
        '
        'Label56
        '
        Me.Label56.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label56.Location = New System.Drawing.Point(103, 33)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(167, 13)
        Me.Label56.TabIndex = 91
        Me.Label56.Text = "Podstawa ubezpieczeń em. - rent."
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSymulacja
        '
        Me.tabSymulacja.BackColor = System.Drawing.Color.Bisque
        Me.tabSymulacja.Controls.Add(Me.txtRazemKosztyPracodawcy)
        Me.tabSymulacja.Controls.Add(Me.lblKosztyPracodawcy)
        Me.tabSymulacja.Controls.Add(Me.TextBox28)
        Me.tabSymulacja.Controls.Add(Me.txtBruttoRazem)
        Me.tabSymulacja.Controls.Add(Me.txtB12)
        Me.tabSymulacja.Controls.Add(Me.txtB11)
        Me.tabSymulacja.Controls.Add(Me.txtB10)
        Me.tabSymulacja.Controls.Add(Me.txtB9)
        Me.tabSymulacja.Controls.Add(Me.txtB8)
        Me.tabSymulacja.Controls.Add(Me.txtB7)
        Me.tabSymulacja.Controls.Add(Me.txtB6)
        Me.tabSymulacja.Controls.Add(Me.txtB5)
        Me.tabSymulacja.Controls.Add(Me.txtB4)
        Me.tabSymulacja.Controls.Add(Me.txtB3)
        Me.tabSymulacja.Controls.Add(Me.txtB2)
        Me.tabSymulacja.Controls.Add(Me.txtB1)
        Me.tabSymulacja.Controls.Add(Me.GroupBox6)
        Me.tabSymulacja.Controls.Add(Me.txtNarzutRazem)
        Me.tabSymulacja.Controls.Add(Me.TextBox72)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut12)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut11)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut10)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut9)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut8)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut7)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut6)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut5)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut4)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut3)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut2)
        Me.tabSymulacja.Controls.Add(Me.txtNarzut1)
        Me.tabSymulacja.Controls.Add(Me.txtNettoRazem)
        Me.tabSymulacja.Controls.Add(Me.TextBox58)
        Me.tabSymulacja.Controls.Add(Me.txtN12)
        Me.tabSymulacja.Controls.Add(Me.txtN11)
        Me.tabSymulacja.Controls.Add(Me.txtN10)
        Me.tabSymulacja.Controls.Add(Me.txtN9)
        Me.tabSymulacja.Controls.Add(Me.txtN8)
        Me.tabSymulacja.Controls.Add(Me.txtN7)
        Me.tabSymulacja.Controls.Add(Me.txtN6)
        Me.tabSymulacja.Controls.Add(Me.txtN5)
        Me.tabSymulacja.Controls.Add(Me.txtN4)
        Me.tabSymulacja.Controls.Add(Me.txtN3)
        Me.tabSymulacja.Controls.Add(Me.txtN2)
        Me.tabSymulacja.Controls.Add(Me.txtN1)
        Me.tabSymulacja.Controls.Add(Me.txtPITRazem)
        Me.tabSymulacja.Controls.Add(Me.TextBox44)
        Me.tabSymulacja.Controls.Add(Me.txtPIT12)
        Me.tabSymulacja.Controls.Add(Me.txtPIT11)
        Me.tabSymulacja.Controls.Add(Me.txtPIT10)
        Me.tabSymulacja.Controls.Add(Me.txtPIT9)
        Me.tabSymulacja.Controls.Add(Me.txtPIT8)
        Me.tabSymulacja.Controls.Add(Me.txtPIT7)
        Me.tabSymulacja.Controls.Add(Me.txtPIT6)
        Me.tabSymulacja.Controls.Add(Me.txtPIT5)
        Me.tabSymulacja.Controls.Add(Me.txtPIT4)
        Me.tabSymulacja.Controls.Add(Me.txtPIT3)
        Me.tabSymulacja.Controls.Add(Me.txtPIT2)
        Me.tabSymulacja.Controls.Add(Me.txtPIT1)
        Me.tabSymulacja.Controls.Add(Me.txtZRazem)
        Me.tabSymulacja.Controls.Add(Me.TextBox30)
        Me.tabSymulacja.Controls.Add(Me.txtZ12)
        Me.tabSymulacja.Controls.Add(Me.txtZ11)
        Me.tabSymulacja.Controls.Add(Me.txtZ10)
        Me.tabSymulacja.Controls.Add(Me.txtZ9)
        Me.tabSymulacja.Controls.Add(Me.txtZ8)
        Me.tabSymulacja.Controls.Add(Me.txtZ7)
        Me.tabSymulacja.Controls.Add(Me.txtZ6)
        Me.tabSymulacja.Controls.Add(Me.txtZ5)
        Me.tabSymulacja.Controls.Add(Me.txtZ4)
        Me.tabSymulacja.Controls.Add(Me.txtZ3)
        Me.tabSymulacja.Controls.Add(Me.txtZ2)
        Me.tabSymulacja.Controls.Add(Me.txtZ1)
        Me.tabSymulacja.Controls.Add(Me.txtSRazem)
        Me.tabSymulacja.Controls.Add(Me.TextBox16)
        Me.tabSymulacja.Controls.Add(Me.txtS12)
        Me.tabSymulacja.Controls.Add(Me.txtS11)
        Me.tabSymulacja.Controls.Add(Me.txtS10)
        Me.tabSymulacja.Controls.Add(Me.txtS9)
        Me.tabSymulacja.Controls.Add(Me.txtS8)
        Me.tabSymulacja.Controls.Add(Me.txtS7)
        Me.tabSymulacja.Controls.Add(Me.txtS6)
        Me.tabSymulacja.Controls.Add(Me.txtS5)
        Me.tabSymulacja.Controls.Add(Me.txtS4)
        Me.tabSymulacja.Controls.Add(Me.txtS3)
        Me.tabSymulacja.Controls.Add(Me.txtS2)
        Me.tabSymulacja.Controls.Add(Me.txtS1)
        Me.tabSymulacja.Controls.Add(Me.Label68)
        Me.tabSymulacja.Controls.Add(Me.TextBox9)
        Me.tabSymulacja.Controls.Add(Me.TextBox10)
        Me.tabSymulacja.Controls.Add(Me.TextBox11)
        Me.tabSymulacja.Controls.Add(Me.TextBox12)
        Me.tabSymulacja.Controls.Add(Me.TextBox5)
        Me.tabSymulacja.Controls.Add(Me.TextBox6)
        Me.tabSymulacja.Controls.Add(Me.TextBox7)
        Me.tabSymulacja.Controls.Add(Me.TextBox8)
        Me.tabSymulacja.Controls.Add(Me.TextBox3)
        Me.tabSymulacja.Controls.Add(Me.TextBox4)
        Me.tabSymulacja.Controls.Add(Me.TextBox2)
        Me.tabSymulacja.Controls.Add(Me.TextBox1)
        Me.tabSymulacja.Location = New System.Drawing.Point(4, 24)
        Me.tabSymulacja.Name = "tabSymulacja"
        Me.tabSymulacja.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSymulacja.Size = New System.Drawing.Size(568, 608)
        Me.tabSymulacja.TabIndex = 3
        Me.tabSymulacja.Text = "Symulacja roczna"
        '
        'txtRazemKosztyPracodawcy
        '
        Me.txtRazemKosztyPracodawcy.BackColor = System.Drawing.Color.SeaShell
        Me.txtRazemKosztyPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRazemKosztyPracodawcy.ForeColor = System.Drawing.Color.Black
        Me.txtRazemKosztyPracodawcy.Location = New System.Drawing.Point(447, 566)
        Me.txtRazemKosztyPracodawcy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtRazemKosztyPracodawcy.MaxLength = 10
        Me.txtRazemKosztyPracodawcy.Name = "txtRazemKosztyPracodawcy"
        Me.txtRazemKosztyPracodawcy.ReadOnly = True
        Me.txtRazemKosztyPracodawcy.Size = New System.Drawing.Size(109, 21)
        Me.txtRazemKosztyPracodawcy.TabIndex = 192
        Me.txtRazemKosztyPracodawcy.Text = "0,00"
        Me.txtRazemKosztyPracodawcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblKosztyPracodawcy
        '
        Me.lblKosztyPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyPracodawcy.ForeColor = System.Drawing.Color.Black
        Me.lblKosztyPracodawcy.Location = New System.Drawing.Point(42, 568)
        Me.lblKosztyPracodawcy.Name = "lblKosztyPracodawcy"
        Me.lblKosztyPracodawcy.Size = New System.Drawing.Size(399, 19)
        Me.lblKosztyPracodawcy.TabIndex = 191
        Me.lblKosztyPracodawcy.Text = "Łączne koszty pracodawcy:"
        Me.lblKosztyPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox28.ForeColor = System.Drawing.Color.Black
        Me.TextBox28.Location = New System.Drawing.Point(42, 119)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox28.MaxLength = 10
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(79, 20)
        Me.TextBox28.TabIndex = 190
        Me.TextBox28.Text = "Brutto"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBruttoRazem
        '
        Me.txtBruttoRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtBruttoRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtBruttoRazem.ForeColor = System.Drawing.Color.Black
        Me.txtBruttoRazem.Location = New System.Drawing.Point(42, 511)
        Me.txtBruttoRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBruttoRazem.MaxLength = 10
        Me.txtBruttoRazem.Name = "txtBruttoRazem"
        Me.txtBruttoRazem.ReadOnly = True
        Me.txtBruttoRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtBruttoRazem.TabIndex = 189
        Me.txtBruttoRazem.Text = "0,00"
        Me.txtBruttoRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB12
        '
        Me.txtB12.BackColor = System.Drawing.Color.SeaShell
        Me.txtB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB12.ForeColor = System.Drawing.Color.Black
        Me.txtB12.Location = New System.Drawing.Point(42, 474)
        Me.txtB12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB12.MaxLength = 10
        Me.txtB12.Name = "txtB12"
        Me.txtB12.Size = New System.Drawing.Size(79, 20)
        Me.txtB12.TabIndex = 188
        Me.txtB12.Text = "0,00"
        Me.txtB12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB11
        '
        Me.txtB11.BackColor = System.Drawing.Color.SeaShell
        Me.txtB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB11.ForeColor = System.Drawing.Color.Black
        Me.txtB11.Location = New System.Drawing.Point(42, 445)
        Me.txtB11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB11.MaxLength = 10
        Me.txtB11.Name = "txtB11"
        Me.txtB11.Size = New System.Drawing.Size(79, 20)
        Me.txtB11.TabIndex = 187
        Me.txtB11.Text = "0,00"
        Me.txtB11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB10
        '
        Me.txtB10.BackColor = System.Drawing.Color.SeaShell
        Me.txtB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB10.ForeColor = System.Drawing.Color.Black
        Me.txtB10.Location = New System.Drawing.Point(42, 416)
        Me.txtB10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB10.MaxLength = 10
        Me.txtB10.Name = "txtB10"
        Me.txtB10.Size = New System.Drawing.Size(79, 20)
        Me.txtB10.TabIndex = 186
        Me.txtB10.Text = "0,00"
        Me.txtB10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB9
        '
        Me.txtB9.BackColor = System.Drawing.Color.SeaShell
        Me.txtB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB9.ForeColor = System.Drawing.Color.Black
        Me.txtB9.Location = New System.Drawing.Point(42, 387)
        Me.txtB9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB9.MaxLength = 10
        Me.txtB9.Name = "txtB9"
        Me.txtB9.Size = New System.Drawing.Size(79, 20)
        Me.txtB9.TabIndex = 185
        Me.txtB9.Text = "0,00"
    End Sub
End Class
