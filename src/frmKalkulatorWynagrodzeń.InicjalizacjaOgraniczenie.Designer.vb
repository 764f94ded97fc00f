Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label68.Location = New System.Drawing.Point(12, 6)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(544, 19)
        Me.Label68.TabIndex = 104
        Me.Label68.Text = "Wielomiesięczna symulacja rozliczenia wynagrodzeń"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Black
        Me.TextBox9.Location = New System.Drawing.Point(12, 474)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox9.MaxLength = 10
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(23, 20)
        Me.TextBox9.TabIndex = 102
        Me.TextBox9.Text = "12"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Black
        Me.TextBox10.Location = New System.Drawing.Point(12, 445)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox10.MaxLength = 10
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(23, 20)
        Me.TextBox10.TabIndex = 101
        Me.TextBox10.Text = "11"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Black
        Me.TextBox11.Location = New System.Drawing.Point(12, 416)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox11.MaxLength = 10
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(23, 20)
        Me.TextBox11.TabIndex = 100
        Me.TextBox11.Text = "10"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.Black
        Me.TextBox12.Location = New System.Drawing.Point(12, 387)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox12.MaxLength = 10
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(23, 20)
        Me.TextBox12.TabIndex = 99
        Me.TextBox12.Text = "09"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(12, 358)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox5.MaxLength = 10
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(23, 20)
        Me.TextBox5.TabIndex = 98
        Me.TextBox5.Text = "08"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(12, 329)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox6.MaxLength = 10
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(23, 20)
        Me.TextBox6.TabIndex = 97
        Me.TextBox6.Text = "07"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(12, 300)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox7.MaxLength = 10
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(23, 20)
        Me.TextBox7.TabIndex = 96
        Me.TextBox7.Text = "06"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Black
        Me.TextBox8.Location = New System.Drawing.Point(12, 271)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox8.MaxLength = 10
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(23, 20)
        Me.TextBox8.TabIndex = 95
        Me.TextBox8.Text = "05"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(12, 242)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox3.MaxLength = 10
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(23, 20)
        Me.TextBox3.TabIndex = 94
        Me.TextBox3.Text = "04"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(12, 213)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox4.MaxLength = 10
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(23, 20)
        Me.TextBox4.TabIndex = 93
        Me.TextBox4.Text = "03"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(12, 184)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(23, 20)
        Me.TextBox2.TabIndex = 92
        Me.TextBox2.Text = "02"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(12, 155)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox1.MaxLength = 10
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(23, 20)
        Me.TextBox1.TabIndex = 91
        Me.TextBox1.Text = "01"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tabOgraniczenie
        '
        Me.tabOgraniczenie.BackColor = System.Drawing.Color.Bisque
        Me.tabOgraniczenie.Controls.Add(Me.lblAktywnyRok)
        Me.tabOgraniczenie.Controls.Add(Me.Label44)
        Me.tabOgraniczenie.Controls.Add(Me.Label51)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox11)
        Me.tabOgraniczenie.Controls.Add(Me.grpOświadczenie)
        Me.tabOgraniczenie.Controls.Add(Me.grpMiesiące)
        Me.tabOgraniczenie.Controls.Add(Me.lblLimitRoczny)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox10)
        Me.tabOgraniczenie.Controls.Add(Me.GroupBox13)
        Me.tabOgraniczenie.Location = New System.Drawing.Point(4, 24)
        Me.tabOgraniczenie.Name = "tabOgraniczenie"
        Me.tabOgraniczenie.Padding = New System.Windows.Forms.Padding(3)
        Me.tabOgraniczenie.Size = New System.Drawing.Size(568, 608)
        Me.tabOgraniczenie.TabIndex = 2
        Me.tabOgraniczenie.Text = "Ograniczenie"
        '
        'lblAktywnyRok
        '
        Me.lblAktywnyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAktywnyRok.Location = New System.Drawing.Point(96, 21)
        Me.lblAktywnyRok.Name = "lblAktywnyRok"
        Me.lblAktywnyRok.Size = New System.Drawing.Size(50, 15)
        Me.lblAktywnyRok.TabIndex = 28
        Me.lblAktywnyRok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(22, 21)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 13)
        Me.Label44.TabIndex = 27
        Me.Label44.Text = "Wybrany rok:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label51.Location = New System.Drawing.Point(159, 21)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 13)
        Me.Label51.TabIndex = 26
        Me.Label51.Text = "Limit:"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightSalmon
        Me.GroupBox11.Controls.Add(Me.lblPrzekroczenieRóżnica)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.lblOgraniczenieMiesięczneTekst)
        Me.GroupBox11.Controls.Add(Me.lblLimit)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(17, 460)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(555, 83)
        Me.GroupBox11.TabIndex = 4
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Wyliczenie ograniczenia poboru składek emerytalno - rentowych"
        '
        'lblPrzekroczenieRóżnica
        '
        Me.lblPrzekroczenieRóżnica.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrzekroczenieRóżnica.Location = New System.Drawing.Point(456, 32)
        Me.lblPrzekroczenieRóżnica.Name = "lblPrzekroczenieRóżnica"
        Me.lblPrzekroczenieRóżnica.Size = New System.Drawing.Size(75, 15)
        Me.lblPrzekroczenieRóżnica.TabIndex = 5
        Me.lblPrzekroczenieRóżnica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label49.Location = New System.Drawing.Point(291, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(164, 15)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "Limit przekroczony o kwotę:"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOgraniczenieMiesięczneTekst
        '
        Me.lblOgraniczenieMiesięczneTekst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOgraniczenieMiesięczneTekst.Location = New System.Drawing.Point(6, 56)
        Me.lblOgraniczenieMiesięczneTekst.Name = "lblOgraniczenieMiesięczneTekst"
        Me.lblOgraniczenieMiesięczneTekst.Size = New System.Drawing.Size(449, 15)
        Me.lblOgraniczenieMiesięczneTekst.TabIndex = 3
        Me.lblOgraniczenieMiesięczneTekst.Text = "Ograniczenie podstawy ubezpieczeń emerytalno-rentowych w b. m. do kwoty:"
        Me.lblOgraniczenieMiesięczneTekst.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimit
        '
        Me.lblLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimit.Location = New System.Drawing.Point(456, 56)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(75, 15)
        Me.lblLimit.TabIndex = 0
        Me.lblLimit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'grpOświadczenie
        '
        Me.grpOświadczenie.Controls.Add(Me.Label50)
        Me.grpOświadczenie.Controls.Add(Me.Label47)
        Me.grpOświadczenie.Controls.Add(Me.txtPrzychódDrugiegoPracodawcy)
        Me.grpOświadczenie.Controls.Add(Me.txtSumaWszystkichPracodawców)
        Me.grpOświadczenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpOświadczenie.Location = New System.Drawing.Point(306, 96)
        Me.grpOświadczenie.Name = "grpOświadczenie"
        Me.grpOświadczenie.Size = New System.Drawing.Size(266, 345)
        Me.grpOświadczenie.TabIndex = 2
        Me.grpOświadczenie.TabStop = False
        Me.grpOświadczenie.Text = "Podaj wartości z oświadczenia"
        Me.grpOświadczenie.Visible = False
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(19, 124)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(145, 76)
        Me.Label50.TabIndex = 16
        Me.Label50.Text = "Kwota oskładkowanego przychodu u drugiego pracodawcy uzyskanego w bieżącym miesią" &
    "cu wynosi:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label47.Location = New System.Drawing.Point(19, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(145, 76)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Suma oskładkowanych przychodów u wszystkich pracodawców ogółem od początku roku d" &
    "o zeszłego miesiąca wyniosła:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPrzychódDrugiegoPracodawcy
        '
        Me.txtPrzychódDrugiegoPracodawcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrzychódDrugiegoPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzychódDrugiegoPracodawcy.Location = New System.Drawing.Point(170, 167)
        Me.txtPrzychódDrugiegoPracodawcy.MaxLength = 10
        Me.txtPrzychódDrugiegoPracodawcy.Name = "txtPrzychódDrugiegoPracodawcy"
        Me.txtPrzychódDrugiegoPracodawcy.Size = New System.Drawing.Size(74, 20)
        Me.txtPrzychódDrugiegoPracodawcy.TabIndex = 14
        Me.txtPrzychódDrugiegoPracodawcy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPrzychódDrugiegoPracodawcy.WordWrap = False
        '
        'txtSumaWszystkichPracodawców
        '
        Me.txtSumaWszystkichPracodawców.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSumaWszystkichPracodawców.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSumaWszystkichPracodawców.Location = New System.Drawing.Point(170, 83)
        Me.txtSumaWszystkichPracodawców.MaxLength = 10
        Me.txtSumaWszystkichPracodawców.Name = "txtSumaWszystkichPracodawców"
        Me.txtSumaWszystkichPracodawców.Size = New System.Drawing.Size(74, 20)
        Me.txtSumaWszystkichPracodawców.TabIndex = 13
        Me.txtSumaWszystkichPracodawców.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSumaWszystkichPracodawców.WordWrap = False
        '
        'grpMiesiące
        '
        Me.grpMiesiące.Controls.Add(Me.Label48)
        Me.grpMiesiące.Controls.Add(Me.lblSumaRoku)
        Me.grpMiesiące.Controls.Add(Me.Label46)
        Me.grpMiesiące.Controls.Add(Me.txtLuty)
        Me.grpMiesiące.Controls.Add(Me.txtMarzec)
        Me.grpMiesiące.Controls.Add(Me.txtKwiecień)
        Me.grpMiesiące.Controls.Add(Me.txtMaj)
        Me.grpMiesiące.Controls.Add(Me.txtCzerwiec)
        Me.grpMiesiące.Controls.Add(Me.txtLipiec)
        Me.grpMiesiące.Controls.Add(Me.txtSierpień)
        Me.grpMiesiące.Controls.Add(Me.txtWrzesień)
        Me.grpMiesiące.Controls.Add(Me.txtPaździernik)
        Me.grpMiesiące.Controls.Add(Me.txtListopad)
        Me.grpMiesiące.Controls.Add(Me.txtStyczeń)
        Me.grpMiesiące.Controls.Add(Me.Label43)
        Me.grpMiesiące.Controls.Add(Me.Label42)
        Me.grpMiesiące.Controls.Add(Me.Label41)
        Me.grpMiesiące.Controls.Add(Me.Label37)
        Me.grpMiesiące.Controls.Add(Me.Label36)
        Me.grpMiesiące.Controls.Add(Me.Label35)
        Me.grpMiesiące.Controls.Add(Me.Label34)
        Me.grpMiesiące.Controls.Add(Me.Label33)
        Me.grpMiesiące.Controls.Add(Me.Label32)
        Me.grpMiesiące.Controls.Add(Me.Label31)
        Me.grpMiesiące.Controls.Add(Me.Label22)
        Me.grpMiesiące.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpMiesiące.Location = New System.Drawing.Point(17, 96)
        Me.grpMiesiące.Name = "grpMiesiące"
        Me.grpMiesiące.Size = New System.Drawing.Size(266, 345)
        Me.grpMiesiące.TabIndex = 1
        Me.grpMiesiące.TabStop = False
        Me.grpMiesiące.Text = "Wynagrodzenia z poprzednich m-cy"
        Me.grpMiesiące.Visible = False
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label48.Location = New System.Drawing.Point(22, 21)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(211, 31)
        Me.Label48.TabIndex = 28
        Me.Label48.Text = "Wprowadź kwoty od stycznia do miesiąca poprzedniego"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSumaRoku
        '
        Me.lblSumaRoku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSumaRoku.Location = New System.Drawing.Point(158, 318)
        Me.lblSumaRoku.Name = "lblSumaRoku"
        Me.lblSumaRoku.Size = New System.Drawing.Size(85, 16)
        Me.lblSumaRoku.TabIndex = 27
        Me.lblSumaRoku.Text = "0,00"
        Me.lblSumaRoku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label46.Location = New System.Drawing.Point(62, 320)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(85, 13)
        Me.Label46.TabIndex = 26
        Me.Label46.Text = "Razem"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLuty
        '
        Me.txtLuty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLuty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLuty.Location = New System.Drawing.Point(169, 78)
        Me.txtLuty.MaxLength = 10
        Me.txtLuty.Name = "txtLuty"
        Me.txtLuty.Size = New System.Drawing.Size(74, 20)
        Me.txtLuty.TabIndex = 13
        Me.txtLuty.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarzec
        '
        Me.txtMarzec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMarzec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMarzec.Location = New System.Drawing.Point(169, 101)
        Me.txtMarzec.MaxLength = 10
        Me.txtMarzec.Name = "txtMarzec"
        Me.txtMarzec.Size = New System.Drawing.Size(74, 20)
        Me.txtMarzec.TabIndex = 14
        Me.txtMarzec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKwiecień
        '
        Me.txtKwiecień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKwiecień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKwiecień.Location = New System.Drawing.Point(169, 124)
        Me.txtKwiecień.MaxLength = 10
        Me.txtKwiecień.Name = "txtKwiecień"
        Me.txtKwiecień.Size = New System.Drawing.Size(74, 20)
        Me.txtKwiecień.TabIndex = 15
        Me.txtKwiecień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMaj
        '
        Me.txtMaj.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMaj.Location = New System.Drawing.Point(169, 147)
        Me.txtMaj.MaxLength = 10
        Me.txtMaj.Name = "txtMaj"
        Me.txtMaj.Size = New System.Drawing.Size(74, 20)
        Me.txtMaj.TabIndex = 16
        Me.txtMaj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCzerwiec
        '
        Me.txtCzerwiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCzerwiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCzerwiec.Location = New System.Drawing.Point(169, 170)
        Me.txtCzerwiec.MaxLength = 10
        Me.txtCzerwiec.Name = "txtCzerwiec"
        Me.txtCzerwiec.Size = New System.Drawing.Size(74, 20)
        Me.txtCzerwiec.TabIndex = 17
        Me.txtCzerwiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLipiec
        '
        Me.txtLipiec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLipiec.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLipiec.Location = New System.Drawing.Point(169, 193)
        Me.txtLipiec.MaxLength = 10
        Me.txtLipiec.Name = "txtLipiec"
        Me.txtLipiec.Size = New System.Drawing.Size(74, 20)
        Me.txtLipiec.TabIndex = 18
        Me.txtLipiec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSierpień
        '
        Me.txtSierpień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSierpień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSierpień.Location = New System.Drawing.Point(169, 216)
        Me.txtSierpień.MaxLength = 10
        Me.txtSierpień.Name = "txtSierpień"
        Me.txtSierpień.Size = New System.Drawing.Size(74, 20)
        Me.txtSierpień.TabIndex = 19
        Me.txtSierpień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWrzesień
        '
        Me.txtWrzesień.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWrzesień.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWrzesień.Location = New System.Drawing.Point(169, 239)
        Me.txtWrzesień.MaxLength = 10
        Me.txtWrzesień.Name = "txtWrzesień"
        Me.txtWrzesień.Size = New System.Drawing.Size(74, 20)
        Me.txtWrzesień.TabIndex = 20
        Me.txtWrzesień.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPaździernik
        '
        Me.txtPaździernik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaździernik.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPaździernik.Location = New System.Drawing.Point(169, 262)
        Me.txtPaździernik.MaxLength = 10
        Me.txtPaździernik.Name = "txtPaździernik"
        Me.txtPaździernik.Size = New System.Drawing.Size(74, 20)
        Me.txtPaździernik.TabIndex = 21
        Me.txtPaździernik.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtListopad
        '
        Me.txtListopad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtListopad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtListopad.Location = New System.Drawing.Point(169, 285)
        Me.txtListopad.MaxLength = 10
        Me.txtListopad.Name = "txtListopad"
        Me.txtListopad.Size = New System.Drawing.Size(74, 20)
        Me.txtListopad.TabIndex = 22
        Me.txtListopad.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStyczeń
        '
        Me.txtStyczeń.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStyczeń.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStyczeń.Location = New System.Drawing.Point(169, 55)
        Me.txtStyczeń.MaxLength = 10
        Me.txtStyczeń.Name = "txtStyczeń"
        Me.txtStyczeń.Size = New System.Drawing.Size(74, 20)
        Me.txtStyczeń.TabIndex = 0
        Me.txtStyczeń.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtStyczeń.WordWrap = False
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(83, 289)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 13)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "listopad"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(83, 266)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "październik"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(83, 243)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 13)
        Me.Label41.TabIndex = 8
        Me.Label41.Text = "wrzesień"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(83, 220)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 13)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "sierpień"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(83, 197)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 13)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "lipiec"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(83, 174)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 13)
        Me.Label35.TabIndex = 5
        Me.Label35.Text = "czerwiec"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(83, 151)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 13)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "maj"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(83, 128)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "kwiecień"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(83, 105)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "marzec"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(83, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "luty"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(83, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "styczeń"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimitRoczny
        '
        Me.lblLimitRoczny.AutoSize = True
        Me.lblLimitRoczny.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblLimitRoczny.Location = New System.Drawing.Point(204, 21)
        Me.lblLimitRoczny.Name = "lblLimitRoczny"
        Me.lblLimitRoczny.Size = New System.Drawing.Size(0, 13)
        Me.lblLimitRoczny.TabIndex = 2
        Me.lblLimitRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdbPracaWielu)
        Me.GroupBox10.Controls.Add(Me.rdbPracaJedna)
        Me.GroupBox10.Location = New System.Drawing.Point(17, 42)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(555, 43)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        '
        'rdbPracaWielu
        '
        Me.rdbPracaWielu.AutoSize = True
        Me.rdbPracaWielu.Location = New System.Drawing.Point(311, 15)
        Me.rdbPracaWielu.Name = "rdbPracaWielu"
        Me.rdbPracaWielu.Size = New System.Drawing.Size(222, 19)
        Me.rdbPracaWielu.TabIndex = 1
        Me.rdbPracaWielu.TabStop = True
        Me.rdbPracaWielu.Text = "Pracownik złożył oświadczenie"
        Me.rdbPracaWielu.UseVisualStyleBackColor = True
        '
        'rdbPracaJedna
        '
        Me.rdbPracaJedna.AutoSize = True
        Me.rdbPracaJedna.Location = New System.Drawing.Point(13, 15)
        Me.rdbPracaJedna.Name = "rdbPracaJedna"
        Me.rdbPracaJedna.Size = New System.Drawing.Size(186, 19)
        Me.rdbPracaJedna.TabIndex = 0
        Me.rdbPracaJedna.TabStop = True
        Me.rdbPracaJedna.Text = "Praca tylko u pracodawcy"
        Me.rdbPracaJedna.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(17, 10)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(267, 29)
        Me.GroupBox13.TabIndex = 29
        Me.GroupBox13.TabStop = False
        '
        'btnWydruk
        '
        Me.btnWydruk.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnWydruk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnWydruk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWydruk.ForeColor = System.Drawing.Color.Black
        Me.btnWydruk.Location = New System.Drawing.Point(616, 704)
        Me.btnWydruk.Name = "btnWydruk"
        Me.btnWydruk.Size = New System.Drawing.Size(116, 26)
        Me.btnWydruk.TabIndex = 84
        Me.btnWydruk.Text = "Wydruk LP"
        Me.btnWydruk.UseVisualStyleBackColor = False
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label64.Location = New System.Drawing.Point(226, 76)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 19)
        Me.Label64.TabIndex = 95
        Me.Label64.Text = "%"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label62.Location = New System.Drawing.Point(226, 50)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(20, 19)
        Me.Label62.TabIndex = 94
        Me.Label62.Text = "%"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chbPPKDobrowolne
        '
        Me.chbPPKDobrowolne.AutoSize = True
        Me.chbPPKDobrowolne.Enabled = False
        Me.chbPPKDobrowolne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbPPKDobrowolne.Location = New System.Drawing.Point(149, 20)
        Me.chbPPKDobrowolne.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbPPKDobrowolne.Name = "chbPPKDobrowolne"
        Me.chbPPKDobrowolne.Size = New System.Drawing.Size(83, 17)
        Me.chbPPKDobrowolne.TabIndex = 93
        Me.chbPPKDobrowolne.Text = "Dobrowolne"
        Me.chbPPKDobrowolne.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label57.Location = New System.Drawing.Point(42, 80)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(129, 12)
        Me.Label57.TabIndex = 92
        Me.Label57.Text = "dobrowolna podmiotu"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(17, 52)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(154, 17)
        Me.Label55.TabIndex = 91
        Me.Label55.Text = "dobrowolna uczestnika"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numPPKPracodawcy
        '
        Me.numPPKPracodawcy.BackColor = System.Drawing.SystemColors.Info
        Me.numPPKPracodawcy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numPPKPracodawcy.DecimalPlaces = 1
        Me.numPPKPracodawcy.Enabled = False
        Me.numPPKPracodawcy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.numPPKPracodawcy.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPPKPracodawcy.Location = New System.Drawing.Point(174, 76)
        Me.numPPKPracodawcy.Maximum = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.numPPKPracodawcy.Name = "numPPKPracodawcy"
        Me.numPPKPracodawcy.Size = New System.Drawing.Size(49, 20)
        Me.numPPKPracodawcy.TabIndex = 90
        '
        'numPPKPracownika
        '
        Me.numPPKPracownika.BackColor = System.Drawing.SystemColors.Info
        Me.numPPKPracownika.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.numPPKPracownika.DecimalPlaces = 1
        Me.numPPKPracownika.Enabled = False
        Me.numPPKPracownika.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.numPPKPracownika.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numPPKPracownika.Location = New System.Drawing.Point(174, 50)
        Me.numPPKPracownika.Maximum = New Decimal(New Integer() {20, 0, 0, 65536})
        Me.numPPKPracownika.Name = "numPPKPracownika"
        Me.numPPKPracownika.Size = New System.Drawing.Size(49, 20)
        Me.numPPKPracownika.TabIndex = 87
        '
        'chbPPK
        '
        Me.chbPPK.AutoSize = True
        Me.chbPPK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbPPK.Location = New System.Drawing.Point(17, 20)
        Me.chbPPK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbPPK.Name = "chbPPK"
        Me.chbPPK.Size = New System.Drawing.Size(93, 17)
        Me.chbPPK.TabIndex = 86
        Me.chbPPK.Text = "Obowiązkowe"
        Me.chbPPK.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox21.Controls.Add(Me.Label64)
        Me.GroupBox21.Controls.Add(Me.chbPPK)
        Me.GroupBox21.Controls.Add(Me.Label62)
        Me.GroupBox21.Controls.Add(Me.chbPPKDobrowolne)
        Me.GroupBox21.Controls.Add(Me.numPPKPracodawcy)
        Me.GroupBox21.Controls.Add(Me.Label57)
        Me.GroupBox21.Controls.Add(Me.numPPKPracownika)
        Me.GroupBox21.Controls.Add(Me.Label55)
        Me.GroupBox21.Location = New System.Drawing.Point(616, 579)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(252, 103)
        Me.GroupBox21.TabIndex = 96
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "PPK:"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox19.Controls.Add(Me.rdbNiepelny)
        Me.GroupBox19.Controls.Add(Me.rdbPelen)
        Me.GroupBox19.Location = New System.Drawing.Point(0, 177)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(252, 54)
        Me.GroupBox19.TabIndex = 90
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Miesiąc:"
        '
        'rdbNiepelny
        '
        Me.rdbNiepelny.AutoSize = True
        Me.rdbNiepelny.Location = New System.Drawing.Point(149, 22)
        Me.rdbNiepelny.Name = "rdbNiepelny"
        Me.rdbNiepelny.Size = New System.Drawing.Size(68, 17)
        Me.rdbNiepelny.TabIndex = 1
        Me.rdbNiepelny.Text = "Niepełny"
        Me.rdbNiepelny.UseVisualStyleBackColor = True
        '
        'rdbPelen
        '
        Me.rdbPelen.AutoSize = True
        Me.rdbPelen.Checked = True
        Me.rdbPelen.Location = New System.Drawing.Point(17, 22)
        Me.rdbPelen.Name = "rdbPelen"
        Me.rdbPelen.Size = New System.Drawing.Size(53, 17)
        Me.rdbPelen.TabIndex = 0
        Me.rdbPelen.TabStop = True
        Me.rdbPelen.Text = "Pełny"
        Me.rdbPelen.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox20.Controls.Add(Me.chbZdrowotne)
        Me.GroupBox20.Controls.Add(Me.chbEmerytalneRentowe)
        Me.GroupBox20.Controls.Add(Me.chbChorobowe)
        Me.GroupBox20.Location = New System.Drawing.Point(0, 108)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(252, 65)
        Me.GroupBox20.TabIndex = 91
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Uwzględnij ubezpieczenia:"
        '
        'chbZdrowotne
        '
        Me.chbZdrowotne.AutoSize = True
        Me.chbZdrowotne.Checked = True
        Me.chbZdrowotne.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbZdrowotne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbZdrowotne.Location = New System.Drawing.Point(17, 42)
        Me.chbZdrowotne.Name = "chbZdrowotne"
        Me.chbZdrowotne.Size = New System.Drawing.Size(77, 17)
        Me.chbZdrowotne.TabIndex = 11
        Me.chbZdrowotne.Text = "Zdrowotne"
        Me.chbZdrowotne.UseVisualStyleBackColor = True
        '
        'chbEmerytalneRentowe
        '
        Me.chbEmerytalneRentowe.AutoSize = True
        Me.chbEmerytalneRentowe.Checked = True
        Me.chbEmerytalneRentowe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbEmerytalneRentowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbEmerytalneRentowe.Location = New System.Drawing.Point(17, 18)
        Me.chbEmerytalneRentowe.Name = "chbEmerytalneRentowe"
        Me.chbEmerytalneRentowe.Size = New System.Drawing.Size(78, 17)
        Me.chbEmerytalneRentowe.TabIndex = 9
        Me.chbEmerytalneRentowe.Text = "Emer/Rent"
        Me.chbEmerytalneRentowe.UseVisualStyleBackColor = True
        '
        'chbChorobowe
        '
        Me.chbChorobowe.AutoSize = True
        Me.chbChorobowe.Checked = True
        Me.chbChorobowe.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbChorobowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbChorobowe.Location = New System.Drawing.Point(149, 18)
        Me.chbChorobowe.Name = "chbChorobowe"
        Me.chbChorobowe.Size = New System.Drawing.Size(80, 17)
        Me.chbChorobowe.TabIndex = 10
        Me.chbChorobowe.Text = "Chorobowe"
        Me.chbChorobowe.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.DarkSalmon
        Me.GroupBox18.Controls.Add(Me.rdbODzielo)
        Me.GroupBox18.Controls.Add(Me.rdbCywilnoprawna)
        Me.GroupBox18.Controls.Add(Me.rdbPraca)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(616, 12)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(252, 60)
        Me.GroupBox18.TabIndex = 89
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "UMOWA"
        '
        'rdbODzielo
        '
        Me.rdbODzielo.AutoSize = True
        Me.rdbODzielo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbODzielo.Location = New System.Drawing.Point(150, 35)
        Me.rdbODzielo.Name = "rdbODzielo"
        Me.rdbODzielo.Size = New System.Drawing.Size(71, 17)
        Me.rdbODzielo.TabIndex = 2
        Me.rdbODzielo.Text = "o dzieło"
        Me.rdbODzielo.UseVisualStyleBackColor = True
        '
        'rdbCywilnoprawna
        '
        Me.rdbCywilnoprawna.AutoSize = True
        Me.rdbCywilnoprawna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbCywilnoprawna.Location = New System.Drawing.Point(149, 12)
        Me.rdbCywilnoprawna.Name = "rdbCywilnoprawna"
        Me.rdbCywilnoprawna.Size = New System.Drawing.Size(72, 17)
        Me.rdbCywilnoprawna.TabIndex = 1
        Me.rdbCywilnoprawna.Text = "zlecenie"
        Me.rdbCywilnoprawna.UseVisualStyleBackColor = True
        '
        'rdbPraca
        '
        Me.rdbPraca.AutoSize = True
        Me.rdbPraca.Checked = True
        Me.rdbPraca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbPraca.Location = New System.Drawing.Point(20, 24)
        Me.rdbPraca.Name = "rdbPraca"
        Me.rdbPraca.Size = New System.Drawing.Size(68, 17)
        Me.rdbPraca.TabIndex = 0
        Me.rdbPraca.TabStop = True
        Me.rdbPraca.Text = "o pracę"
        Me.rdbPraca.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox5.Controls.Add(Me.txtKUPRzeczywiste)
        Me.GroupBox5.Controls.Add(Me.rdbMiejscowy)
        Me.GroupBox5.Controls.Add(Me.rdbBrak)
        Me.GroupBox5.Controls.Add(Me.rdbZamiejscowy)
        Me.GroupBox5.Location = New System.Drawing.Point(0, 234)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(252, 74)
        Me.GroupBox5.TabIndex = 92
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "KUP:"
        '
        'txtKUPRzeczywiste
        '
        Me.txtKUPRzeczywiste.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKUPRzeczywiste.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtKUPRzeczywiste.Location = New System.Drawing.Point(136, 43)
        Me.txtKUPRzeczywiste.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKUPRzeczywiste.Name = "txtKUPRzeczywiste"
        Me.txtKUPRzeczywiste.Size = New System.Drawing.Size(97, 24)
        Me.txtKUPRzeczywiste.TabIndex = 90
        Me.txtKUPRzeczywiste.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'rdbMiejscowy
        '
        Me.rdbMiejscowy.Checked = True
        Me.rdbMiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbMiejscowy.Location = New System.Drawing.Point(17, 20)
        Me.rdbMiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbMiejscowy.Name = "rdbMiejscowy"
        Me.rdbMiejscowy.Size = New System.Drawing.Size(92, 17)
        Me.rdbMiejscowy.TabIndex = 19
        Me.rdbMiejscowy.TabStop = True
        Me.rdbMiejscowy.Text = "Podstawowe"
        Me.rdbMiejscowy.UseVisualStyleBackColor = True
        '
        'rdbBrak
        '
        Me.rdbBrak.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbBrak.Location = New System.Drawing.Point(17, 46)
        Me.rdbBrak.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbBrak.Name = "rdbBrak"
        Me.rdbBrak.Size = New System.Drawing.Size(84, 17)
        Me.rdbBrak.TabIndex = 57
        Me.rdbBrak.Text = "Brak"
        Me.rdbBrak.UseVisualStyleBackColor = True
        '
        'rdbZamiejscowy
        '
        Me.rdbZamiejscowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbZamiejscowy.Location = New System.Drawing.Point(149, 20)
        Me.rdbZamiejscowy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub

End Class
