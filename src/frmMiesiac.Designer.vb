<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMiesiac
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbMiesiąc = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIlośćGodzinPrzepracowanych = New System.Windows.Forms.TextBox()
        Me.txtWynagrodzenieStałe = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtWynagrodzenieNiepełne = New System.Windows.Forms.TextBox()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.btnZatwierdz = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLiczbaGodzinDoPrzepracowania = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtRok = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(181, 219)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ilość godzin przepracowanych:"
        '
        'cmbMiesiąc
        '
        Me.cmbMiesiąc.FormattingEnabled = True
        Me.cmbMiesiąc.Items.AddRange(New Object() {"styczeń", "luty", "marzec", "kwiecień", "maj", "czerwiec", "lipiec", "sierpień", "wrzesień", "październik", "listopad", "grudzień"})
        Me.cmbMiesiąc.Location = New System.Drawing.Point(369, 97)
        Me.cmbMiesiąc.Name = "cmbMiesiąc"
        Me.cmbMiesiąc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmbMiesiąc.Size = New System.Drawing.Size(121, 21)
        Me.cmbMiesiąc.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(288, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Miesiąc:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(17, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(492, 37)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Wyliczenie wartości wynagrodzenia brutto dla miesiąca nie w pełni przepracowanego" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dla wynagro" &
    "dzeń o charakterze stałym"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIlośćGodzinPrzepracowanych
        '
        Me.txtIlośćGodzinPrzepracowanych.Location = New System.Drawing.Point(390, 216)
        Me.txtIlośćGodzinPrzepracowanych.Name = "txtIlośćGodzinPrzepracowanych"
        Me.txtIlośćGodzinPrzepracowanych.Size = New System.Drawing.Size(100, 20)
        Me.txtIlośćGodzinPrzepracowanych.TabIndex = 6
        Me.txtIlośćGodzinPrzepracowanych.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWynagrodzenieStałe
        '
        Me.txtWynagrodzenieStałe.Location = New System.Drawing.Point(390, 267)
        Me.txtWynagrodzenieStałe.Name = "txtWynagrodzenieStałe"
        Me.txtWynagrodzenieStałe.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieStałe.TabIndex = 7
        Me.txtWynagrodzenieStałe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(111, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(223, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Wynagrodzenie brutto stałe za pełny miesiąc:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(83, 321)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(251, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Wynagrodzenie brutto za niepełny miesiąc:"
        '
        'txtWynagrodzenieNiepełne
        '
        Me.txtWynagrodzenieNiepełne.Enabled = False
        Me.txtWynagrodzenieNiepełne.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWynagrodzenieNiepełne.Location = New System.Drawing.Point(390, 318)
        Me.txtWynagrodzenieNiepełne.Name = "txtWynagrodzenieNiepełne"
        Me.txtWynagrodzenieNiepełne.Size = New System.Drawing.Size(100, 20)
        Me.txtWynagrodzenieNiepełne.TabIndex = 10
        Me.txtWynagrodzenieNiepełne.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnZakończ
        '
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.BtnZakończ.Location = New System.Drawing.Point(44, 383)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(116, 26)
        Me.BtnZakończ.TabIndex = 50
        Me.BtnZakończ.Text = "Anuluj"
        Me.BtnZakończ.UseVisualStyleBackColor = True
        '
        'btnZatwierdz
        '
        Me.btnZatwierdz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZatwierdz.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnZatwierdz.Location = New System.Drawing.Point(374, 383)
        Me.btnZatwierdz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZatwierdz.Name = "btnZatwierdz"
        Me.btnZatwierdz.Size = New System.Drawing.Size(116, 26)
        Me.btnZatwierdz.TabIndex = 51
        Me.btnZatwierdz.Text = "Zatwierdź"
        Me.btnZatwierdz.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(98, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(236, 13)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Ilość godzin przypadających do przepracowania:"
        '
        'txtLiczbaGodzinDoPrzepracowania
        '
        Me.txtLiczbaGodzinDoPrzepracowania.Enabled = False
        Me.txtLiczbaGodzinDoPrzepracowania.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtLiczbaGodzinDoPrzepracowania.Location = New System.Drawing.Point(390, 165)
        Me.txtLiczbaGodzinDoPrzepracowania.Name = "txtLiczbaGodzinDoPrzepracowania"
        Me.txtLiczbaGodzinDoPrzepracowania.Size = New System.Drawing.Size(100, 20)
        Me.txtLiczbaGodzinDoPrzepracowania.TabIndex = 53
        Me.txtLiczbaGodzinDoPrzepracowania.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(98, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "Rok:"
        '
        'txtRok
        '
        Me.txtRok.Enabled = False
        Me.txtRok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtRok.Location = New System.Drawing.Point(149, 97)
        Me.txtRok.Name = "txtRok"
        Me.txtRok.Size = New System.Drawing.Size(64, 20)
        Me.txtRok.TabIndex = 55
        Me.txtRok.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmMiesiac
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(532, 433)
        Me.Controls.Add(Me.txtRok)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtLiczbaGodzinDoPrzepracowania)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnZatwierdz)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.txtWynagrodzenieNiepełne)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWynagrodzenieStałe)
        Me.Controls.Add(Me.txtIlośćGodzinPrzepracowanych)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbMiesiąc)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMiesiac"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyliczenie dla niepełnego miesiąca"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbMiesiąc As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtIlośćGodzinPrzepracowanych As System.Windows.Forms.TextBox
    Friend WithEvents txtWynagrodzenieStałe As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtWynagrodzenieNiepełne As System.Windows.Forms.TextBox
    Friend WithEvents BtnZakończ As System.Windows.Forms.Button
    Friend WithEvents btnZatwierdz As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtLiczbaGodzinDoPrzepracowania As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtRok As System.Windows.Forms.TextBox
End Class
