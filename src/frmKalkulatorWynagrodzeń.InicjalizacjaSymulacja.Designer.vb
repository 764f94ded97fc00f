Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtB9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB8
        '
        Me.txtB8.BackColor = System.Drawing.Color.SeaShell
        Me.txtB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB8.ForeColor = System.Drawing.Color.Black
        Me.txtB8.Location = New System.Drawing.Point(42, 358)
        Me.txtB8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB8.MaxLength = 10
        Me.txtB8.Name = "txtB8"
        Me.txtB8.Size = New System.Drawing.Size(79, 20)
        Me.txtB8.TabIndex = 184
        Me.txtB8.Text = "0,00"
        Me.txtB8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB7
        '
        Me.txtB7.BackColor = System.Drawing.Color.SeaShell
        Me.txtB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB7.ForeColor = System.Drawing.Color.Black
        Me.txtB7.Location = New System.Drawing.Point(42, 329)
        Me.txtB7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB7.MaxLength = 10
        Me.txtB7.Name = "txtB7"
        Me.txtB7.Size = New System.Drawing.Size(79, 20)
        Me.txtB7.TabIndex = 183
        Me.txtB7.Text = "0,00"
        Me.txtB7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB6
        '
        Me.txtB6.BackColor = System.Drawing.Color.SeaShell
        Me.txtB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB6.ForeColor = System.Drawing.Color.Black
        Me.txtB6.Location = New System.Drawing.Point(42, 300)
        Me.txtB6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB6.MaxLength = 10
        Me.txtB6.Name = "txtB6"
        Me.txtB6.Size = New System.Drawing.Size(79, 20)
        Me.txtB6.TabIndex = 182
        Me.txtB6.Text = "0,00"
        Me.txtB6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB5
        '
        Me.txtB5.BackColor = System.Drawing.Color.SeaShell
        Me.txtB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB5.ForeColor = System.Drawing.Color.Black
        Me.txtB5.Location = New System.Drawing.Point(42, 271)
        Me.txtB5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB5.MaxLength = 10
        Me.txtB5.Name = "txtB5"
        Me.txtB5.Size = New System.Drawing.Size(79, 20)
        Me.txtB5.TabIndex = 181
        Me.txtB5.Text = "0,00"
        Me.txtB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB4
        '
        Me.txtB4.BackColor = System.Drawing.Color.SeaShell
        Me.txtB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB4.ForeColor = System.Drawing.Color.Black
        Me.txtB4.Location = New System.Drawing.Point(42, 242)
        Me.txtB4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB4.MaxLength = 10
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(79, 20)
        Me.txtB4.TabIndex = 180
        Me.txtB4.Text = "0,00"
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB3
        '
        Me.txtB3.BackColor = System.Drawing.Color.SeaShell
        Me.txtB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB3.ForeColor = System.Drawing.Color.Black
        Me.txtB3.Location = New System.Drawing.Point(42, 213)
        Me.txtB3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB3.MaxLength = 10
        Me.txtB3.Name = "txtB3"
        Me.txtB3.Size = New System.Drawing.Size(79, 20)
        Me.txtB3.TabIndex = 179
        Me.txtB3.Text = "0,00"
        Me.txtB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB2
        '
        Me.txtB2.BackColor = System.Drawing.Color.SeaShell
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB2.ForeColor = System.Drawing.Color.Black
        Me.txtB2.Location = New System.Drawing.Point(42, 184)
        Me.txtB2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB2.MaxLength = 10
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(79, 20)
        Me.txtB2.TabIndex = 178
        Me.txtB2.Text = "0,00"
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtB1
        '
        Me.txtB1.BackColor = System.Drawing.Color.SeaShell
        Me.txtB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB1.ForeColor = System.Drawing.Color.Black
        Me.txtB1.Location = New System.Drawing.Point(42, 155)
        Me.txtB1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtB1.MaxLength = 10
        Me.txtB1.Name = "txtB1"
        Me.txtB1.Size = New System.Drawing.Size(79, 20)
        Me.txtB1.TabIndex = 177
        Me.txtB1.Text = "0,00"
        Me.txtB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox6.Controls.Add(Me.cmbDo)
        Me.GroupBox6.Controls.Add(Me.cmbOd)
        Me.GroupBox6.Controls.Add(Me.Label70)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.rdbMiesiące)
        Me.GroupBox6.Controls.Add(Me.rdbPełnyRok)
        Me.GroupBox6.Location = New System.Drawing.Point(42, 33)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(514, 68)
        Me.GroupBox6.TabIndex = 176
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Symulacja okresu:"
        '
        'cmbDo
        '
        Me.cmbDo.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbDo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDo.FormattingEnabled = True
        Me.cmbDo.Items.AddRange(New Object() {"styczeń", "luty", "marzec", "kwiecień", "maj", "czerwiec", "lipiec", "sierpień", "wrzesień", "październik", "listopad", "grudzień"})
        Me.cmbDo.Location = New System.Drawing.Point(340, 40)
        Me.cmbDo.Name = "cmbDo"
        Me.cmbDo.Size = New System.Drawing.Size(125, 21)
        Me.cmbDo.TabIndex = 95
        Me.cmbDo.TabStop = False
        '
        'cmbOd
        '
        Me.cmbOd.AutoCompleteCustomSource.AddRange(New String() {"2012", "2013", "2014", "2015"})
        Me.cmbOd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOd.FormattingEnabled = True
        Me.cmbOd.Items.AddRange(New Object() {"styczeń", "luty", "marzec", "kwiecień", "maj", "czerwiec", "lipiec", "sierpień", "wrzesień", "październik", "listopad", "grudzień"})
        Me.cmbOd.Location = New System.Drawing.Point(170, 40)
        Me.cmbOd.Name = "cmbOd"
        Me.cmbOd.Size = New System.Drawing.Size(125, 21)
        Me.cmbOd.TabIndex = 94
        Me.cmbOd.TabStop = False
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label70.Location = New System.Drawing.Point(301, 43)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(33, 17)
        Me.Label70.TabIndex = 93
        Me.Label70.Text = "do:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label69.Location = New System.Drawing.Point(131, 43)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(33, 17)
        Me.Label69.TabIndex = 92
        Me.Label69.Text = "od:"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbMiesiące
        '
        Me.rdbMiesiące.AutoSize = True
        Me.rdbMiesiące.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbMiesiące.Location = New System.Drawing.Point(19, 43)
        Me.rdbMiesiące.Name = "rdbMiesiące"
        Me.rdbMiesiące.Size = New System.Drawing.Size(70, 17)
        Me.rdbMiesiące.TabIndex = 1
        Me.rdbMiesiące.Text = "Miesiące:"
        Me.rdbMiesiące.UseVisualStyleBackColor = True
        '
        'rdbPełnyRok
        '
        Me.rdbPełnyRok.AutoSize = True
        Me.rdbPełnyRok.Checked = True
        Me.rdbPełnyRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbPełnyRok.Location = New System.Drawing.Point(19, 20)
        Me.rdbPełnyRok.Name = "rdbPełnyRok"
        Me.rdbPełnyRok.Size = New System.Drawing.Size(71, 17)
        Me.rdbPełnyRok.TabIndex = 0
        Me.rdbPełnyRok.TabStop = True
        Me.rdbPełnyRok.Text = "Pełny rok"
        Me.rdbPełnyRok.UseVisualStyleBackColor = True
        '
        'txtNarzutRazem
        '
        Me.txtNarzutRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzutRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzutRazem.ForeColor = System.Drawing.Color.Black
        Me.txtNarzutRazem.Location = New System.Drawing.Point(477, 511)
        Me.txtNarzutRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzutRazem.MaxLength = 10
        Me.txtNarzutRazem.Name = "txtNarzutRazem"
        Me.txtNarzutRazem.ReadOnly = True
        Me.txtNarzutRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzutRazem.TabIndex = 175
        Me.txtNarzutRazem.Text = "0,00"
        Me.txtNarzutRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(477, 119)
        Me.TextBox72.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox72.MaxLength = 10
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(79, 20)
        Me.TextBox72.TabIndex = 174
        Me.TextBox72.Text = "Narzut+PPK"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNarzut12
        '
        Me.txtNarzut12.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut12.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut12.Location = New System.Drawing.Point(477, 474)
        Me.txtNarzut12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut12.MaxLength = 10
        Me.txtNarzut12.Name = "txtNarzut12"
        Me.txtNarzut12.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut12.TabIndex = 173
        Me.txtNarzut12.Text = "0,00"
        Me.txtNarzut12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut11
        '
        Me.txtNarzut11.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut11.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut11.Location = New System.Drawing.Point(477, 445)
        Me.txtNarzut11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut11.MaxLength = 10
        Me.txtNarzut11.Name = "txtNarzut11"
        Me.txtNarzut11.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut11.TabIndex = 172
        Me.txtNarzut11.Text = "0,00"
        Me.txtNarzut11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut10
        '
        Me.txtNarzut10.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut10.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut10.Location = New System.Drawing.Point(477, 416)
        Me.txtNarzut10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut10.MaxLength = 10
        Me.txtNarzut10.Name = "txtNarzut10"
        Me.txtNarzut10.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut10.TabIndex = 171
        Me.txtNarzut10.Text = "0,00"
        Me.txtNarzut10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut9
        '
        Me.txtNarzut9.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut9.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut9.Location = New System.Drawing.Point(477, 387)
        Me.txtNarzut9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut9.MaxLength = 10
        Me.txtNarzut9.Name = "txtNarzut9"
        Me.txtNarzut9.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut9.TabIndex = 170
        Me.txtNarzut9.Text = "0,00"
        Me.txtNarzut9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut8
        '
        Me.txtNarzut8.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut8.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut8.Location = New System.Drawing.Point(477, 358)
        Me.txtNarzut8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut8.MaxLength = 10
        Me.txtNarzut8.Name = "txtNarzut8"
        Me.txtNarzut8.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut8.TabIndex = 169
        Me.txtNarzut8.Text = "0,00"
        Me.txtNarzut8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut7
        '
        Me.txtNarzut7.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut7.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut7.Location = New System.Drawing.Point(477, 329)
        Me.txtNarzut7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut7.MaxLength = 10
        Me.txtNarzut7.Name = "txtNarzut7"
        Me.txtNarzut7.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut7.TabIndex = 168
        Me.txtNarzut7.Text = "0,00"
        Me.txtNarzut7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut6
        '
        Me.txtNarzut6.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut6.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut6.Location = New System.Drawing.Point(477, 300)
        Me.txtNarzut6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut6.MaxLength = 10
        Me.txtNarzut6.Name = "txtNarzut6"
        Me.txtNarzut6.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut6.TabIndex = 167
        Me.txtNarzut6.Text = "0,00"
        Me.txtNarzut6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut5
        '
        Me.txtNarzut5.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut5.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut5.Location = New System.Drawing.Point(477, 271)
        Me.txtNarzut5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut5.MaxLength = 10
        Me.txtNarzut5.Name = "txtNarzut5"
        Me.txtNarzut5.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut5.TabIndex = 166
        Me.txtNarzut5.Text = "0,00"
        Me.txtNarzut5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut4
        '
        Me.txtNarzut4.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut4.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut4.Location = New System.Drawing.Point(477, 242)
        Me.txtNarzut4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut4.MaxLength = 10
        Me.txtNarzut4.Name = "txtNarzut4"
        Me.txtNarzut4.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut4.TabIndex = 165
        Me.txtNarzut4.Text = "0,00"
        Me.txtNarzut4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut3
        '
        Me.txtNarzut3.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut3.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut3.Location = New System.Drawing.Point(477, 213)
        Me.txtNarzut3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut3.MaxLength = 10
        Me.txtNarzut3.Name = "txtNarzut3"
        Me.txtNarzut3.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut3.TabIndex = 164
        Me.txtNarzut3.Text = "0,00"
        Me.txtNarzut3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut2
        '
        Me.txtNarzut2.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut2.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut2.Location = New System.Drawing.Point(477, 184)
        Me.txtNarzut2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut2.MaxLength = 10
        Me.txtNarzut2.Name = "txtNarzut2"
        Me.txtNarzut2.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut2.TabIndex = 163
        Me.txtNarzut2.Text = "0,00"
        Me.txtNarzut2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNarzut1
        '
        Me.txtNarzut1.BackColor = System.Drawing.Color.SeaShell
        Me.txtNarzut1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNarzut1.ForeColor = System.Drawing.Color.Black
        Me.txtNarzut1.Location = New System.Drawing.Point(477, 155)
        Me.txtNarzut1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNarzut1.MaxLength = 10
        Me.txtNarzut1.Name = "txtNarzut1"
        Me.txtNarzut1.Size = New System.Drawing.Size(79, 20)
        Me.txtNarzut1.TabIndex = 162
        Me.txtNarzut1.Text = "0,00"
        Me.txtNarzut1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNettoRazem
        '
        Me.txtNettoRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtNettoRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtNettoRazem.ForeColor = System.Drawing.Color.Black
        Me.txtNettoRazem.Location = New System.Drawing.Point(390, 511)
        Me.txtNettoRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNettoRazem.MaxLength = 10
        Me.txtNettoRazem.Name = "txtNettoRazem"
        Me.txtNettoRazem.ReadOnly = True
        Me.txtNettoRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtNettoRazem.TabIndex = 161
        Me.txtNettoRazem.Text = "0,00"
        Me.txtNettoRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.Black
        Me.TextBox58.Location = New System.Drawing.Point(390, 119)
        Me.TextBox58.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox58.MaxLength = 10
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(79, 20)
        Me.TextBox58.TabIndex = 160
        Me.TextBox58.Text = "Netto"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtN12
        '
        Me.txtN12.BackColor = System.Drawing.Color.SeaShell
        Me.txtN12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN12.ForeColor = System.Drawing.Color.Black
        Me.txtN12.Location = New System.Drawing.Point(390, 474)
        Me.txtN12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN12.MaxLength = 10
        Me.txtN12.Name = "txtN12"
        Me.txtN12.Size = New System.Drawing.Size(79, 20)
        Me.txtN12.TabIndex = 159
        Me.txtN12.Text = "0,00"
        Me.txtN12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN11
        '
        Me.txtN11.BackColor = System.Drawing.Color.SeaShell
        Me.txtN11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN11.ForeColor = System.Drawing.Color.Black
        Me.txtN11.Location = New System.Drawing.Point(390, 445)
        Me.txtN11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN11.MaxLength = 10
        Me.txtN11.Name = "txtN11"
        Me.txtN11.Size = New System.Drawing.Size(79, 20)
        Me.txtN11.TabIndex = 158
        Me.txtN11.Text = "0,00"
        Me.txtN11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN10
        '
        Me.txtN10.BackColor = System.Drawing.Color.SeaShell
        Me.txtN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN10.ForeColor = System.Drawing.Color.Black
        Me.txtN10.Location = New System.Drawing.Point(390, 416)
        Me.txtN10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN10.MaxLength = 10
        Me.txtN10.Name = "txtN10"
        Me.txtN10.Size = New System.Drawing.Size(79, 20)
        Me.txtN10.TabIndex = 157
        Me.txtN10.Text = "0,00"
        Me.txtN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN9
        '
        Me.txtN9.BackColor = System.Drawing.Color.SeaShell
        Me.txtN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN9.ForeColor = System.Drawing.Color.Black
        Me.txtN9.Location = New System.Drawing.Point(390, 387)
        Me.txtN9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN9.MaxLength = 10
        Me.txtN9.Name = "txtN9"
        Me.txtN9.Size = New System.Drawing.Size(79, 20)
        Me.txtN9.TabIndex = 156
        Me.txtN9.Text = "0,00"
        Me.txtN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN8
        '
        Me.txtN8.BackColor = System.Drawing.Color.SeaShell
        Me.txtN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN8.ForeColor = System.Drawing.Color.Black
        Me.txtN8.Location = New System.Drawing.Point(390, 358)
        Me.txtN8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN8.MaxLength = 10
        Me.txtN8.Name = "txtN8"
        Me.txtN8.Size = New System.Drawing.Size(79, 20)
        Me.txtN8.TabIndex = 155
        Me.txtN8.Text = "0,00"
        Me.txtN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN7
        '
        Me.txtN7.BackColor = System.Drawing.Color.SeaShell
        Me.txtN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN7.ForeColor = System.Drawing.Color.Black
        Me.txtN7.Location = New System.Drawing.Point(390, 329)
        Me.txtN7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN7.MaxLength = 10
        Me.txtN7.Name = "txtN7"
        Me.txtN7.Size = New System.Drawing.Size(79, 20)
        Me.txtN7.TabIndex = 154
        Me.txtN7.Text = "0,00"
        Me.txtN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN6
        '
        Me.txtN6.BackColor = System.Drawing.Color.SeaShell
        Me.txtN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN6.ForeColor = System.Drawing.Color.Black
        Me.txtN6.Location = New System.Drawing.Point(390, 300)
        Me.txtN6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN6.MaxLength = 10
        Me.txtN6.Name = "txtN6"
        Me.txtN6.Size = New System.Drawing.Size(79, 20)
        Me.txtN6.TabIndex = 153
        Me.txtN6.Text = "0,00"
        Me.txtN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN5
        '
        Me.txtN5.BackColor = System.Drawing.Color.SeaShell
        Me.txtN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN5.ForeColor = System.Drawing.Color.Black
        Me.txtN5.Location = New System.Drawing.Point(390, 271)
        Me.txtN5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN5.MaxLength = 10
        Me.txtN5.Name = "txtN5"
        Me.txtN5.Size = New System.Drawing.Size(79, 20)
        Me.txtN5.TabIndex = 152
        Me.txtN5.Text = "0,00"
        Me.txtN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN4
        '
        Me.txtN4.BackColor = System.Drawing.Color.SeaShell
        Me.txtN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN4.ForeColor = System.Drawing.Color.Black
        Me.txtN4.Location = New System.Drawing.Point(390, 242)
        Me.txtN4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN4.MaxLength = 10
        Me.txtN4.Name = "txtN4"
        Me.txtN4.Size = New System.Drawing.Size(79, 20)
        Me.txtN4.TabIndex = 151
        Me.txtN4.Text = "0,00"
        Me.txtN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN3
        '
        Me.txtN3.BackColor = System.Drawing.Color.SeaShell
        Me.txtN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN3.ForeColor = System.Drawing.Color.Black
        Me.txtN3.Location = New System.Drawing.Point(390, 213)
        Me.txtN3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN3.MaxLength = 10
        Me.txtN3.Name = "txtN3"
        Me.txtN3.Size = New System.Drawing.Size(79, 20)
        Me.txtN3.TabIndex = 150
        Me.txtN3.Text = "0,00"
        Me.txtN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN2
        '
        Me.txtN2.BackColor = System.Drawing.Color.SeaShell
        Me.txtN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN2.ForeColor = System.Drawing.Color.Black
        Me.txtN2.Location = New System.Drawing.Point(390, 184)
        Me.txtN2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN2.MaxLength = 10
        Me.txtN2.Name = "txtN2"
        Me.txtN2.Size = New System.Drawing.Size(79, 20)
        Me.txtN2.TabIndex = 149
        Me.txtN2.Text = "0,00"
        Me.txtN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtN1
        '
        Me.txtN1.BackColor = System.Drawing.Color.SeaShell
        Me.txtN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtN1.ForeColor = System.Drawing.Color.Black
        Me.txtN1.Location = New System.Drawing.Point(390, 155)
        Me.txtN1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtN1.MaxLength = 10
        Me.txtN1.Name = "txtN1"
        Me.txtN1.Size = New System.Drawing.Size(79, 20)
        Me.txtN1.TabIndex = 148
        Me.txtN1.Text = "0,00"
        Me.txtN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPITRazem
        '
        Me.txtPITRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtPITRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPITRazem.ForeColor = System.Drawing.Color.Black
        Me.txtPITRazem.Location = New System.Drawing.Point(303, 511)
        Me.txtPITRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPITRazem.MaxLength = 10
        Me.txtPITRazem.Name = "txtPITRazem"
        Me.txtPITRazem.ReadOnly = True
        Me.txtPITRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtPITRazem.TabIndex = 147
        Me.txtPITRazem.Text = "0,00"
        Me.txtPITRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox44.ForeColor = System.Drawing.Color.Black
        Me.TextBox44.Location = New System.Drawing.Point(303, 119)
        Me.TextBox44.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox44.MaxLength = 10
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(79, 20)
        Me.TextBox44.TabIndex = 146
        Me.TextBox44.Text = "Zaliczka PIT"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPIT12
        '
        Me.txtPIT12.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT12.ForeColor = System.Drawing.Color.Black
        Me.txtPIT12.Location = New System.Drawing.Point(303, 474)
        Me.txtPIT12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT12.MaxLength = 10
        Me.txtPIT12.Name = "txtPIT12"
        Me.txtPIT12.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT12.TabIndex = 145
        Me.txtPIT12.Text = "0,00"
        Me.txtPIT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT11
        '
        Me.txtPIT11.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT11.ForeColor = System.Drawing.Color.Black
        Me.txtPIT11.Location = New System.Drawing.Point(303, 445)
        Me.txtPIT11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT11.MaxLength = 10
        Me.txtPIT11.Name = "txtPIT11"
        Me.txtPIT11.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT11.TabIndex = 144
        Me.txtPIT11.Text = "0,00"
        Me.txtPIT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT10
        '
        Me.txtPIT10.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT10.ForeColor = System.Drawing.Color.Black
        Me.txtPIT10.Location = New System.Drawing.Point(303, 416)
        Me.txtPIT10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT10.MaxLength = 10
        Me.txtPIT10.Name = "txtPIT10"
        Me.txtPIT10.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT10.TabIndex = 143
        Me.txtPIT10.Text = "0,00"
        Me.txtPIT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT9
        '
        Me.txtPIT9.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT9.ForeColor = System.Drawing.Color.Black
        Me.txtPIT9.Location = New System.Drawing.Point(303, 387)
        Me.txtPIT9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT9.MaxLength = 10
        Me.txtPIT9.Name = "txtPIT9"
        Me.txtPIT9.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT9.TabIndex = 142
        Me.txtPIT9.Text = "0,00"
        Me.txtPIT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT8
        '
        Me.txtPIT8.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT8.ForeColor = System.Drawing.Color.Black
        Me.txtPIT8.Location = New System.Drawing.Point(303, 358)
        Me.txtPIT8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT8.MaxLength = 10
        Me.txtPIT8.Name = "txtPIT8"
        Me.txtPIT8.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT8.TabIndex = 141
        Me.txtPIT8.Text = "0,00"
        Me.txtPIT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT7
        '
        Me.txtPIT7.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT7.ForeColor = System.Drawing.Color.Black
        Me.txtPIT7.Location = New System.Drawing.Point(303, 329)
        Me.txtPIT7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT7.MaxLength = 10
        Me.txtPIT7.Name = "txtPIT7"
        Me.txtPIT7.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT7.TabIndex = 140
        Me.txtPIT7.Text = "0,00"
        Me.txtPIT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT6
        '
        Me.txtPIT6.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT6.ForeColor = System.Drawing.Color.Black
        Me.txtPIT6.Location = New System.Drawing.Point(303, 300)
        Me.txtPIT6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT6.MaxLength = 10
        Me.txtPIT6.Name = "txtPIT6"
        Me.txtPIT6.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT6.TabIndex = 139
        Me.txtPIT6.Text = "0,00"
        Me.txtPIT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT5
        '
        Me.txtPIT5.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT5.ForeColor = System.Drawing.Color.Black
        Me.txtPIT5.Location = New System.Drawing.Point(303, 271)
        Me.txtPIT5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT5.MaxLength = 10
        Me.txtPIT5.Name = "txtPIT5"
        Me.txtPIT5.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT5.TabIndex = 138
        Me.txtPIT5.Text = "0,00"
        Me.txtPIT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT4
        '
        Me.txtPIT4.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT4.ForeColor = System.Drawing.Color.Black
        Me.txtPIT4.Location = New System.Drawing.Point(303, 242)
        Me.txtPIT4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT4.MaxLength = 10
        Me.txtPIT4.Name = "txtPIT4"
        Me.txtPIT4.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT4.TabIndex = 137
        Me.txtPIT4.Text = "0,00"
        Me.txtPIT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT3
        '
        Me.txtPIT3.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT3.ForeColor = System.Drawing.Color.Black
        Me.txtPIT3.Location = New System.Drawing.Point(303, 213)
        Me.txtPIT3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT3.MaxLength = 10
        Me.txtPIT3.Name = "txtPIT3"
        Me.txtPIT3.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT3.TabIndex = 136
        Me.txtPIT3.Text = "0,00"
        Me.txtPIT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT2
        '
        Me.txtPIT2.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT2.ForeColor = System.Drawing.Color.Black
        Me.txtPIT2.Location = New System.Drawing.Point(303, 184)
        Me.txtPIT2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT2.MaxLength = 10
        Me.txtPIT2.Name = "txtPIT2"
        Me.txtPIT2.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT2.TabIndex = 135
        Me.txtPIT2.Text = "0,00"
        Me.txtPIT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPIT1
        '
        Me.txtPIT1.BackColor = System.Drawing.Color.SeaShell
        Me.txtPIT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPIT1.ForeColor = System.Drawing.Color.Black
        Me.txtPIT1.Location = New System.Drawing.Point(303, 155)
        Me.txtPIT1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPIT1.MaxLength = 10
        Me.txtPIT1.Name = "txtPIT1"
        Me.txtPIT1.Size = New System.Drawing.Size(79, 20)
        Me.txtPIT1.TabIndex = 134
        Me.txtPIT1.Text = "0,00"
        Me.txtPIT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZRazem
        '
        Me.txtZRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtZRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZRazem.ForeColor = System.Drawing.Color.Black
        Me.txtZRazem.Location = New System.Drawing.Point(216, 511)
        Me.txtZRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZRazem.MaxLength = 10
        Me.txtZRazem.Name = "txtZRazem"
        Me.txtZRazem.ReadOnly = True
        Me.txtZRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtZRazem.TabIndex = 133
        Me.txtZRazem.Text = "0,00"
        Me.txtZRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox30.ForeColor = System.Drawing.Color.Black
        Me.TextBox30.Location = New System.Drawing.Point(216, 119)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox30.MaxLength = 10
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(79, 20)
        Me.TextBox30.TabIndex = 132
        Me.TextBox30.Text = "Zdrowotne"
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZ12
        '
        Me.txtZ12.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ12.ForeColor = System.Drawing.Color.Black
        Me.txtZ12.Location = New System.Drawing.Point(216, 474)
        Me.txtZ12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ12.MaxLength = 10
        Me.txtZ12.Name = "txtZ12"
        Me.txtZ12.Size = New System.Drawing.Size(79, 20)
        Me.txtZ12.TabIndex = 131
        Me.txtZ12.Text = "0,00"
        Me.txtZ12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ11
        '
        Me.txtZ11.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ11.ForeColor = System.Drawing.Color.Black
        Me.txtZ11.Location = New System.Drawing.Point(216, 445)
        Me.txtZ11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ11.MaxLength = 10
        Me.txtZ11.Name = "txtZ11"
        Me.txtZ11.Size = New System.Drawing.Size(79, 20)
        Me.txtZ11.TabIndex = 130
        Me.txtZ11.Text = "0,00"
        Me.txtZ11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ10
        '
        Me.txtZ10.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ10.ForeColor = System.Drawing.Color.Black
        Me.txtZ10.Location = New System.Drawing.Point(216, 416)
        Me.txtZ10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ10.MaxLength = 10
        Me.txtZ10.Name = "txtZ10"
        Me.txtZ10.Size = New System.Drawing.Size(79, 20)
        Me.txtZ10.TabIndex = 129
        Me.txtZ10.Text = "0,00"
        Me.txtZ10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ9
        '
        Me.txtZ9.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ9.ForeColor = System.Drawing.Color.Black
        Me.txtZ9.Location = New System.Drawing.Point(216, 387)
        Me.txtZ9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ9.MaxLength = 10
        Me.txtZ9.Name = "txtZ9"
        Me.txtZ9.Size = New System.Drawing.Size(79, 20)
        Me.txtZ9.TabIndex = 128
        Me.txtZ9.Text = "0,00"
        Me.txtZ9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ8
        '
        Me.txtZ8.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ8.ForeColor = System.Drawing.Color.Black
        Me.txtZ8.Location = New System.Drawing.Point(216, 358)
        Me.txtZ8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ8.MaxLength = 10
        Me.txtZ8.Name = "txtZ8"
        Me.txtZ8.Size = New System.Drawing.Size(79, 20)
        Me.txtZ8.TabIndex = 127
        Me.txtZ8.Text = "0,00"
        Me.txtZ8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ7
        '
        Me.txtZ7.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ7.ForeColor = System.Drawing.Color.Black
        Me.txtZ7.Location = New System.Drawing.Point(216, 329)
        Me.txtZ7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ7.MaxLength = 10
        Me.txtZ7.Name = "txtZ7"
        Me.txtZ7.Size = New System.Drawing.Size(79, 20)
        Me.txtZ7.TabIndex = 126
        Me.txtZ7.Text = "0,00"
        Me.txtZ7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ6
        '
        Me.txtZ6.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ6.ForeColor = System.Drawing.Color.Black
        Me.txtZ6.Location = New System.Drawing.Point(216, 300)
        Me.txtZ6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ6.MaxLength = 10
        Me.txtZ6.Name = "txtZ6"
        Me.txtZ6.Size = New System.Drawing.Size(79, 20)
        Me.txtZ6.TabIndex = 125
        Me.txtZ6.Text = "0,00"
        Me.txtZ6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ5
        '
        Me.txtZ5.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ5.ForeColor = System.Drawing.Color.Black
        Me.txtZ5.Location = New System.Drawing.Point(216, 271)
        Me.txtZ5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ5.MaxLength = 10
        Me.txtZ5.Name = "txtZ5"
        Me.txtZ5.Size = New System.Drawing.Size(79, 20)
        Me.txtZ5.TabIndex = 124
        Me.txtZ5.Text = "0,00"
        Me.txtZ5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ4
        '
        Me.txtZ4.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ4.ForeColor = System.Drawing.Color.Black
        Me.txtZ4.Location = New System.Drawing.Point(216, 242)
        Me.txtZ4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ4.MaxLength = 10
        Me.txtZ4.Name = "txtZ4"
        Me.txtZ4.Size = New System.Drawing.Size(79, 20)
        Me.txtZ4.TabIndex = 123
        Me.txtZ4.Text = "0,00"
        Me.txtZ4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ3
        '
        Me.txtZ3.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ3.ForeColor = System.Drawing.Color.Black
        Me.txtZ3.Location = New System.Drawing.Point(216, 213)
        Me.txtZ3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ3.MaxLength = 10
        Me.txtZ3.Name = "txtZ3"
        Me.txtZ3.Size = New System.Drawing.Size(79, 20)
        Me.txtZ3.TabIndex = 122
        Me.txtZ3.Text = "0,00"
        Me.txtZ3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ2
        '
        Me.txtZ2.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ2.ForeColor = System.Drawing.Color.Black
        Me.txtZ2.Location = New System.Drawing.Point(216, 184)
        Me.txtZ2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ2.MaxLength = 10
        Me.txtZ2.Name = "txtZ2"
        Me.txtZ2.Size = New System.Drawing.Size(79, 20)
        Me.txtZ2.TabIndex = 121
        Me.txtZ2.Text = "0,00"
        Me.txtZ2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtZ1
        '
        Me.txtZ1.BackColor = System.Drawing.Color.SeaShell
        Me.txtZ1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ1.ForeColor = System.Drawing.Color.Black
        Me.txtZ1.Location = New System.Drawing.Point(216, 155)
        Me.txtZ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtZ1.MaxLength = 10
        Me.txtZ1.Name = "txtZ1"
        Me.txtZ1.Size = New System.Drawing.Size(79, 20)
        Me.txtZ1.TabIndex = 120
        Me.txtZ1.Text = "0,00"
        Me.txtZ1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSRazem
        '
        Me.txtSRazem.BackColor = System.Drawing.Color.SeaShell
        Me.txtSRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSRazem.ForeColor = System.Drawing.Color.Black
        Me.txtSRazem.Location = New System.Drawing.Point(129, 511)
        Me.txtSRazem.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSRazem.MaxLength = 10
        Me.txtSRazem.Name = "txtSRazem"
        Me.txtSRazem.ReadOnly = True
        Me.txtSRazem.Size = New System.Drawing.Size(79, 20)
        Me.txtSRazem.TabIndex = 119
        Me.txtSRazem.Text = "0,00"
        Me.txtSRazem.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Black
        Me.TextBox16.Location = New System.Drawing.Point(129, 119)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox16.MaxLength = 10
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(79, 20)
        Me.TextBox16.TabIndex = 118
        Me.TextBox16.Text = "Społeczne"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12
        '
        Me.txtS12.BackColor = System.Drawing.Color.SeaShell
        Me.txtS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS12.ForeColor = System.Drawing.Color.Black
        Me.txtS12.Location = New System.Drawing.Point(129, 474)
        Me.txtS12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS12.MaxLength = 10
        Me.txtS12.Name = "txtS12"
        Me.txtS12.Size = New System.Drawing.Size(79, 20)
        Me.txtS12.TabIndex = 117
        Me.txtS12.Text = "0,00"
        Me.txtS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS11
        '
        Me.txtS11.BackColor = System.Drawing.Color.SeaShell
        Me.txtS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS11.ForeColor = System.Drawing.Color.Black
        Me.txtS11.Location = New System.Drawing.Point(129, 445)
        Me.txtS11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS11.MaxLength = 10
        Me.txtS11.Name = "txtS11"
        Me.txtS11.Size = New System.Drawing.Size(79, 20)
        Me.txtS11.TabIndex = 116
        Me.txtS11.Text = "0,00"
        Me.txtS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS10
        '
        Me.txtS10.BackColor = System.Drawing.Color.SeaShell
        Me.txtS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS10.ForeColor = System.Drawing.Color.Black
        Me.txtS10.Location = New System.Drawing.Point(129, 416)
        Me.txtS10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS10.MaxLength = 10
        Me.txtS10.Name = "txtS10"
        Me.txtS10.Size = New System.Drawing.Size(79, 20)
        Me.txtS10.TabIndex = 115
        Me.txtS10.Text = "0,00"
        Me.txtS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS9
        '
        Me.txtS9.BackColor = System.Drawing.Color.SeaShell
        Me.txtS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS9.ForeColor = System.Drawing.Color.Black
        Me.txtS9.Location = New System.Drawing.Point(129, 387)
        Me.txtS9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS9.MaxLength = 10
        Me.txtS9.Name = "txtS9"
        Me.txtS9.Size = New System.Drawing.Size(79, 20)
        Me.txtS9.TabIndex = 114
        Me.txtS9.Text = "0,00"
        Me.txtS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS8
        '
        Me.txtS8.BackColor = System.Drawing.Color.SeaShell
        Me.txtS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS8.ForeColor = System.Drawing.Color.Black
        Me.txtS8.Location = New System.Drawing.Point(129, 358)
        Me.txtS8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS8.MaxLength = 10
        Me.txtS8.Name = "txtS8"
        Me.txtS8.Size = New System.Drawing.Size(79, 20)
        Me.txtS8.TabIndex = 113
        Me.txtS8.Text = "0,00"
        Me.txtS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS7
        '
        Me.txtS7.BackColor = System.Drawing.Color.SeaShell
        Me.txtS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS7.ForeColor = System.Drawing.Color.Black
        Me.txtS7.Location = New System.Drawing.Point(129, 329)
        Me.txtS7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS7.MaxLength = 10
        Me.txtS7.Name = "txtS7"
        Me.txtS7.Size = New System.Drawing.Size(79, 20)
        Me.txtS7.TabIndex = 112
        Me.txtS7.Text = "0,00"
        Me.txtS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS6
        '
        Me.txtS6.BackColor = System.Drawing.Color.SeaShell
        Me.txtS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS6.ForeColor = System.Drawing.Color.Black
        Me.txtS6.Location = New System.Drawing.Point(129, 300)
        Me.txtS6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS6.MaxLength = 10
        Me.txtS6.Name = "txtS6"
        Me.txtS6.Size = New System.Drawing.Size(79, 20)
        Me.txtS6.TabIndex = 111
        Me.txtS6.Text = "0,00"
        Me.txtS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS5
        '
        Me.txtS5.BackColor = System.Drawing.Color.SeaShell
        Me.txtS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS5.ForeColor = System.Drawing.Color.Black
        Me.txtS5.Location = New System.Drawing.Point(129, 271)
        Me.txtS5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS5.MaxLength = 10
        Me.txtS5.Name = "txtS5"
        Me.txtS5.Size = New System.Drawing.Size(79, 20)
        Me.txtS5.TabIndex = 110
        Me.txtS5.Text = "0,00"
        Me.txtS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS4
        '
        Me.txtS4.BackColor = System.Drawing.Color.SeaShell
        Me.txtS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS4.ForeColor = System.Drawing.Color.Black
        Me.txtS4.Location = New System.Drawing.Point(129, 242)
        Me.txtS4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS4.MaxLength = 10
        Me.txtS4.Name = "txtS4"
        Me.txtS4.Size = New System.Drawing.Size(79, 20)
        Me.txtS4.TabIndex = 109
        Me.txtS4.Text = "0,00"
        Me.txtS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS3
        '
        Me.txtS3.BackColor = System.Drawing.Color.SeaShell
        Me.txtS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS3.ForeColor = System.Drawing.Color.Black
        Me.txtS3.Location = New System.Drawing.Point(129, 213)
        Me.txtS3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS3.MaxLength = 10
        Me.txtS3.Name = "txtS3"
        Me.txtS3.Size = New System.Drawing.Size(79, 20)
        Me.txtS3.TabIndex = 108
        Me.txtS3.Text = "0,00"
        Me.txtS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS2
        '
        Me.txtS2.BackColor = System.Drawing.Color.SeaShell
        Me.txtS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS2.ForeColor = System.Drawing.Color.Black
        Me.txtS2.Location = New System.Drawing.Point(129, 184)
        Me.txtS2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS2.MaxLength = 10
        Me.txtS2.Name = "txtS2"
        Me.txtS2.Size = New System.Drawing.Size(79, 20)
        Me.txtS2.TabIndex = 107
        Me.txtS2.Text = "0,00"
        Me.txtS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS1
        '
        Me.txtS1.BackColor = System.Drawing.Color.SeaShell
        Me.txtS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtS1.ForeColor = System.Drawing.Color.Black
        Me.txtS1.Location = New System.Drawing.Point(129, 155)
        Me.txtS1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtS1.MaxLength = 10
        Me.txtS1.Name = "txtS1"
        Me.txtS1.Size = New System.Drawing.Size(79, 20)
        Me.txtS1.TabIndex = 106
        Me.txtS1.Text = "0,00"
        Me.txtS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
