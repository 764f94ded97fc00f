<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNadwyzkaPrzychodu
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
        Me.btnZatwierdz = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblNadwyzka = New System.Windows.Forms.Label()
        Me.txtPrzychodZwolniony = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblLimitRoczny = New System.Windows.Forms.Label()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.BtnZakończ = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnZatwierdz
        '
        Me.btnZatwierdz.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnZatwierdz.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZatwierdz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZatwierdz.ForeColor = System.Drawing.Color.Black
        Me.btnZatwierdz.Location = New System.Drawing.Point(365, 293)
        Me.btnZatwierdz.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZatwierdz.Name = "btnZatwierdz"
        Me.btnZatwierdz.Size = New System.Drawing.Size(116, 26)
        Me.btnZatwierdz.TabIndex = 0
        Me.btnZatwierdz.Text = "Zatwierdź"
        Me.btnZatwierdz.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(35, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(446, 53)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "Podaj dane w celu ustalenie podatku dochodowego od osób fizycznych w sytuacji pr" & _
    "zekroczenia limitu zwolnienia podatkowego dla osób, które nie ukończyły 26 roku " & _
    "życia."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.lblNadwyzka)
        Me.GroupBox1.Controls.Add(Me.txtPrzychodZwolniony)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblLimitRoczny)
        Me.GroupBox1.Controls.Add(Me.lblLimit)
        Me.GroupBox1.Location = New System.Drawing.Point(35, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(446, 198)
        Me.GroupBox1.TabIndex = 57
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(19, 134)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(269, 33)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Limit roczny przekroczono o wartość"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNadwyzka
        '
        Me.lblNadwyzka.Location = New System.Drawing.Point(306, 138)
        Me.lblNadwyzka.Name = "lblNadwyzka"
        Me.lblNadwyzka.Size = New System.Drawing.Size(97, 24)
        Me.lblNadwyzka.TabIndex = 76
        Me.lblNadwyzka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrzychodZwolniony
        '
        Me.txtPrzychodZwolniony.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrzychodZwolniony.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.txtPrzychodZwolniony.Location = New System.Drawing.Point(306, 82)
        Me.txtPrzychodZwolniony.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrzychodZwolniony.Name = "txtPrzychodZwolniony"
        Me.txtPrzychodZwolniony.Size = New System.Drawing.Size(97, 24)
        Me.txtPrzychodZwolniony.TabIndex = 0
        Me.txtPrzychodZwolniony.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(19, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(269, 33)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "Kwota dotychczasowego przychodu zwolniona z podatku dochodowego"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLimitRoczny
        '
        Me.lblLimitRoczny.Location = New System.Drawing.Point(283, 37)
        Me.lblLimitRoczny.Name = "lblLimitRoczny"
        Me.lblLimitRoczny.Size = New System.Drawing.Size(120, 20)
        Me.lblLimitRoczny.TabIndex = 73
        Me.lblLimitRoczny.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLimit
        '
        Me.lblLimit.Location = New System.Drawing.Point(19, 37)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(222, 20)
        Me.lblLimit.TabIndex = 58
        Me.lblLimit.Text = "Limit roczny"
        Me.lblLimit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BtnZakończ
        '
        Me.BtnZakończ.BackColor = System.Drawing.Color.LightSteelBlue
        Me.BtnZakończ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnZakończ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BtnZakończ.ForeColor = System.Drawing.Color.Black
        Me.BtnZakończ.Location = New System.Drawing.Point(38, 293)
        Me.BtnZakończ.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnZakończ.Name = "BtnZakończ"
        Me.BtnZakończ.Size = New System.Drawing.Size(116, 26)
        Me.BtnZakończ.TabIndex = 1
        Me.BtnZakończ.Text = "Anuluj"
        Me.BtnZakończ.UseVisualStyleBackColor = False
        '
        'frmNadwyzkaPrzychodu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(517, 338)
        Me.Controls.Add(Me.BtnZakończ)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnZatwierdz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNadwyzkaPrzychodu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ustalenie podatku dochodowego"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnZatwierdz As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblLimitRoczny As System.Windows.Forms.Label
    Friend WithEvents lblLimit As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPrzychodZwolniony As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblNadwyzka As System.Windows.Forms.Label
    Friend WithEvents BtnZakończ As System.Windows.Forms.Button
End Class
