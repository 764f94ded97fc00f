Partial Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.rdbZamiejscowy.Name = "rdbZamiejscowy"
        Me.rdbZamiejscowy.Size = New System.Drawing.Size(97, 17)
        Me.rdbZamiejscowy.TabIndex = 20
        Me.rdbZamiejscowy.Text = "Zwiększone"
        Me.rdbZamiejscowy.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox12.Controls.Add(Me.chbKwotaZmniejszająca)
        Me.GroupBox12.Location = New System.Drawing.Point(0, 311)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(252, 54)
        Me.GroupBox12.TabIndex = 93
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "PIT 2:"
        '
        'chbKwotaZmniejszająca
        '
        Me.chbKwotaZmniejszająca.AutoSize = True
        Me.chbKwotaZmniejszająca.Checked = True
        Me.chbKwotaZmniejszająca.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbKwotaZmniejszająca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbKwotaZmniejszająca.Location = New System.Drawing.Point(17, 23)
        Me.chbKwotaZmniejszająca.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chbKwotaZmniejszająca.Name = "chbKwotaZmniejszająca"
        Me.chbKwotaZmniejszająca.Size = New System.Drawing.Size(133, 17)
        Me.chbKwotaZmniejszająca.TabIndex = 61
        Me.chbKwotaZmniejszająca.Text = "Oświadczenie złożono"
        Me.chbKwotaZmniejszająca.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox15.Controls.Add(Me.chbRozliczenieRyczaltowe)
        Me.GroupBox15.Controls.Add(Me.rdbStawka32)
        Me.GroupBox15.Controls.Add(Me.rdbStawka17)
        Me.GroupBox15.Location = New System.Drawing.Point(0, 368)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(252, 65)
        Me.GroupBox15.TabIndex = 94
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Stawka podatku PIT:"
        '
        'chbRozliczenieRyczaltowe
        '
        Me.chbRozliczenieRyczaltowe.AutoSize = True
        Me.chbRozliczenieRyczaltowe.Enabled = False
        Me.chbRozliczenieRyczaltowe.Location = New System.Drawing.Point(17, 42)
        Me.chbRozliczenieRyczaltowe.Name = "chbRozliczenieRyczaltowe"
        Me.chbRozliczenieRyczaltowe.Size = New System.Drawing.Size(135, 17)
        Me.chbRozliczenieRyczaltowe.TabIndex = 86
        Me.chbRozliczenieRyczaltowe.Text = "Rozliczenie ryczałtowe"
        Me.chbRozliczenieRyczaltowe.UseVisualStyleBackColor = True
        '
        'rdbStawka32
        '
        Me.rdbStawka32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbStawka32.AutoSize = True
        Me.rdbStawka32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka32.Location = New System.Drawing.Point(149, 20)
        Me.rdbStawka32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka32.Name = "rdbStawka32"
        Me.rdbStawka32.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka32.TabIndex = 30
        Me.rdbStawka32.Text = "32%"
        Me.rdbStawka32.UseVisualStyleBackColor = True
        '
        'rdbStawka17
        '
        Me.rdbStawka17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rdbStawka17.AutoSize = True
        Me.rdbStawka17.Checked = True
        Me.rdbStawka17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rdbStawka17.Location = New System.Drawing.Point(17, 20)
        Me.rdbStawka17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdbStawka17.Name = "rdbStawka17"
        Me.rdbStawka17.Size = New System.Drawing.Size(45, 17)
        Me.rdbStawka17.TabIndex = 32
        Me.rdbStawka17.TabStop = True
        Me.rdbStawka17.Text = "17%"
        Me.rdbStawka17.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox16.Controls.Add(Me.chbPrzekroczenieLimitu)
        Me.GroupBox16.Controls.Add(Me.rdbDo26)
        Me.GroupBox16.Controls.Add(Me.rdbPonad26)
        Me.GroupBox16.Location = New System.Drawing.Point(0, 436)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(252, 74)
        Me.GroupBox16.TabIndex = 95
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Wiek dla celów pdof:"
        '
        'chbPrzekroczenieLimitu
        '
        Me.chbPrzekroczenieLimitu.AutoSize = True
        Me.chbPrzekroczenieLimitu.Enabled = False
        Me.chbPrzekroczenieLimitu.Location = New System.Drawing.Point(17, 49)
        Me.chbPrzekroczenieLimitu.Name = "chbPrzekroczenieLimitu"
        Me.chbPrzekroczenieLimitu.Size = New System.Drawing.Size(157, 17)
        Me.chbPrzekroczenieLimitu.TabIndex = 85
        Me.chbPrzekroczenieLimitu.Text = "Miesiąc przekroczenia limitu"
        Me.chbPrzekroczenieLimitu.UseVisualStyleBackColor = True
        '
        'rdbDo26
        '
        Me.rdbDo26.AutoSize = True
        Me.rdbDo26.Location = New System.Drawing.Point(149, 23)
        Me.rdbDo26.Name = "rdbDo26"
        Me.rdbDo26.Size = New System.Drawing.Size(68, 17)
        Me.rdbDo26.TabIndex = 87
        Me.rdbDo26.Text = "Do 26 lat"
        Me.rdbDo26.UseVisualStyleBackColor = True
        '
        'rdbPonad26
        '
        Me.rdbPonad26.AutoSize = True
        Me.rdbPonad26.Checked = True
        Me.rdbPonad26.Location = New System.Drawing.Point(16, 23)
        Me.rdbPonad26.Name = "rdbPonad26"
        Me.rdbPonad26.Size = New System.Drawing.Size(93, 17)
        Me.rdbPonad26.TabIndex = 86
        Me.rdbPonad26.TabStop = True
        Me.rdbPonad26.Text = "Powyżej 26 lat"
        Me.rdbPonad26.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.GroupBox14)
        Me.GroupBox17.Controls.Add(Me.GroupBox16)
        Me.GroupBox17.Controls.Add(Me.GroupBox15)
        Me.GroupBox17.Controls.Add(Me.GroupBox12)
        Me.GroupBox17.Controls.Add(Me.GroupBox5)
        Me.GroupBox17.Controls.Add(Me.GroupBox20)
        Me.GroupBox17.Controls.Add(Me.GroupBox19)
        Me.GroupBox17.Location = New System.Drawing.Point(616, 66)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(252, 620)
        Me.GroupBox17.TabIndex = 85
        Me.GroupBox17.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.DarkSalmon
        Me.GroupBox14.Controls.Add(Me.chbStudent)
        Me.GroupBox14.Controls.Add(Me.chbKontraktMenedzerski)
        Me.GroupBox14.Controls.Add(Me.chbCzlonekZarzaduOgolne)
        Me.GroupBox14.Controls.Add(Me.chbCzlonekZarzaduRyczalt)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(0, 9)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(252, 95)
        Me.GroupBox14.TabIndex = 96
        Me.GroupBox14.TabStop = False
        '
        'chbStudent
        '
        Me.chbStudent.AutoSize = True
        Me.chbStudent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbStudent.Location = New System.Drawing.Point(16, 10)
        Me.chbStudent.Name = "chbStudent"
        Me.chbStudent.Size = New System.Drawing.Size(114, 17)
        Me.chbStudent.TabIndex = 13
        Me.chbStudent.Text = "student do 26  r. ż."
        Me.chbStudent.UseVisualStyleBackColor = True
        '
        'chbKontraktMenedzerski
        '
        Me.chbKontraktMenedzerski.AutoSize = True
        Me.chbKontraktMenedzerski.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbKontraktMenedzerski.Location = New System.Drawing.Point(16, 70)
        Me.chbKontraktMenedzerski.Name = "chbKontraktMenedzerski"
        Me.chbKontraktMenedzerski.Size = New System.Drawing.Size(127, 17)
        Me.chbKontraktMenedzerski.TabIndex = 12
        Me.chbKontraktMenedzerski.Text = "kontrakt menedżerski"
        Me.chbKontraktMenedzerski.UseVisualStyleBackColor = True
        '
        'chbCzlonekZarzaduOgolne
        '
        Me.chbCzlonekZarzaduOgolne.AutoSize = True
        Me.chbCzlonekZarzaduOgolne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbCzlonekZarzaduOgolne.Location = New System.Drawing.Point(16, 30)
        Me.chbCzlonekZarzaduOgolne.Name = "chbCzlonekZarzaduOgolne"
        Me.chbCzlonekZarzaduOgolne.Size = New System.Drawing.Size(227, 17)
        Me.chbCzlonekZarzaduOgolne.TabIndex = 11
        Me.chbCzlonekZarzaduOgolne.Text = "członek zarządu (powołanie - zas. ogólne)"
        Me.chbCzlonekZarzaduOgolne.UseVisualStyleBackColor = True
        '
        'chbCzlonekZarzaduRyczalt
        '
        Me.chbCzlonekZarzaduRyczalt.AutoSize = True
        Me.chbCzlonekZarzaduRyczalt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chbCzlonekZarzaduRyczalt.Location = New System.Drawing.Point(16, 50)
        Me.chbCzlonekZarzaduRyczalt.Name = "chbCzlonekZarzaduRyczalt"
        Me.chbCzlonekZarzaduRyczalt.Size = New System.Drawing.Size(205, 17)
        Me.chbCzlonekZarzaduRyczalt.TabIndex = 10
        Me.chbCzlonekZarzaduRyczalt.Text = "członek zarządu (powołanie - ryczałt)"
        Me.chbCzlonekZarzaduRyczalt.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(178, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(416, 35)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Kalkulator wynagrodzeń 2.0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmKalkulatorWynagrodzeń
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(890, 747)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnWydruk)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.tabTab)
        Me.Controls.Add(Me.btnNettoToBrutto)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtNetto)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.GroupBox17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmKalkulatorWynagrodzeń"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator wynagrodzeń 2.0"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picZUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.picPPK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDodatkowyPrzychod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmrStopa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.tabTab.ResumeLayout(False)
        Me.tabPracownik.ResumeLayout(False)
        Me.tabPracownik.PerformLayout()
        CType(Me.picChorobowe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPracodawca.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.tabSymulacja.ResumeLayout(False)
        Me.tabSymulacja.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.tabOgraniczenie.ResumeLayout(False)
        Me.tabOgraniczenie.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.grpOświadczenie.ResumeLayout(False)
        Me.grpOświadczenie.PerformLayout()
        Me.grpMiesiące.ResumeLayout(False)
        Me.grpMiesiące.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.numPPKPracodawcy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPPKPracownika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
