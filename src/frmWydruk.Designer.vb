<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWydruk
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
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtPracownik = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPracodawca = New System.Windows.Forms.TextBox()
        Me.tblLista = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBrutto = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblWynagrodzenieChorobowe = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblEmerytalne = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblRentowe = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblChorobowe = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblZdrowotne = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblKUP = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblDochód = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblZaliczka = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblPPKPracownika = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblNetto = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblEmerytalnePracod = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblRentowePracod = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblWypadkowe = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblFunduszPracy = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblFGŚP = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblFunduszFEP = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblPPKPracodawcy = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblKosztyRazem = New System.Windows.Forms.Label()
        Me.btnDrukuj = New System.Windows.Forms.Button()
        Me.btnZamknij = New System.Windows.Forms.Button()
        Me.pdListaPlac = New System.Drawing.Printing.PrintDocument()
        Me.dlgDrukarka = New System.Windows.Forms.PrintDialog()
        Me.tblLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Pracownik:"
        '
        'txtPracownik
        '
        Me.txtPracownik.Location = New System.Drawing.Point(110, 20)
        Me.txtPracownik.Name = "txtPracownik"
        Me.txtPracownik.Size = New System.Drawing.Size(330, 20)
        Me.txtPracownik.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Pracodawca:"
        '
        'txtPracodawca
        '
        Me.txtPracodawca.Location = New System.Drawing.Point(110, 50)
        Me.txtPracodawca.Name = "txtPracodawca"
        Me.txtPracodawca.Size = New System.Drawing.Size(330, 20)
        Me.txtPracodawca.TabIndex = 3
        '
        'tblLista
        '
        Me.tblLista.ColumnCount = 2
        Me.tblLista.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.tblLista.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.tblLista.Controls.Add(Me.Label1, 0, 0)
        Me.tblLista.Controls.Add(Me.Label2, 0, 1)
        Me.tblLista.Controls.Add(Me.lblBrutto, 1, 1)
        Me.tblLista.Controls.Add(Me.Label3, 0, 2)
        Me.tblLista.Controls.Add(Me.lblWynagrodzenieChorobowe, 1, 2)
        Me.tblLista.Controls.Add(Me.Label4, 0, 3)
        Me.tblLista.Controls.Add(Me.lblEmerytalne, 1, 3)
        Me.tblLista.Controls.Add(Me.Label5, 0, 4)
        Me.tblLista.Controls.Add(Me.lblRentowe, 1, 4)
        Me.tblLista.Controls.Add(Me.Label6, 0, 5)
        Me.tblLista.Controls.Add(Me.lblChorobowe, 1, 5)
        Me.tblLista.Controls.Add(Me.Label7, 0, 6)
        Me.tblLista.Controls.Add(Me.lblZdrowotne, 1, 6)
        Me.tblLista.Controls.Add(Me.Label8, 0, 7)
        Me.tblLista.Controls.Add(Me.lblKUP, 1, 7)
        Me.tblLista.Controls.Add(Me.Label9, 0, 8)
        Me.tblLista.Controls.Add(Me.lblDochód, 1, 8)
        Me.tblLista.Controls.Add(Me.Label10, 0, 9)
        Me.tblLista.Controls.Add(Me.lblZaliczka, 1, 9)
        Me.tblLista.Controls.Add(Me.Label11, 0, 10)
        Me.tblLista.Controls.Add(Me.lblPPKPracownika, 1, 10)
        Me.tblLista.Controls.Add(Me.Label12, 0, 11)
        Me.tblLista.Controls.Add(Me.lblNetto, 1, 11)
        Me.tblLista.Controls.Add(Me.Label13, 0, 12)
        Me.tblLista.Controls.Add(Me.Label14, 0, 13)
        Me.tblLista.Controls.Add(Me.lblEmerytalnePracod, 1, 13)
        Me.tblLista.Controls.Add(Me.Label15, 0, 14)
        Me.tblLista.Controls.Add(Me.lblRentowePracod, 1, 14)
        Me.tblLista.Controls.Add(Me.Label16, 0, 15)
        Me.tblLista.Controls.Add(Me.lblWypadkowe, 1, 15)
        Me.tblLista.Controls.Add(Me.Label17, 0, 16)
        Me.tblLista.Controls.Add(Me.lblFunduszPracy, 1, 16)
        Me.tblLista.Controls.Add(Me.Label18, 0, 17)
        Me.tblLista.Controls.Add(Me.lblFGŚP, 1, 17)
        Me.tblLista.Controls.Add(Me.Label19, 0, 18)
        Me.tblLista.Controls.Add(Me.lblFunduszFEP, 1, 18)
        Me.tblLista.Controls.Add(Me.Label20, 0, 19)
        Me.tblLista.Controls.Add(Me.lblPPKPracodawcy, 1, 19)
        Me.tblLista.Controls.Add(Me.Label21, 0, 20)
        Me.tblLista.Controls.Add(Me.lblKosztyRazem, 1, 20)
        Me.tblLista.Location = New System.Drawing.Point(20, 90)
        Me.tblLista.Name = "tblLista"
        Me.tblLista.RowCount = 21
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.tblLista.Size = New System.Drawing.Size(420, 462)
        Me.tblLista.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pracownik"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Wynagrodzenie brutto:"
        '
        'lblBrutto
        '
        Me.lblBrutto.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblBrutto.AutoSize = True
        Me.lblBrutto.Name = "lblBrutto"
        Me.lblBrutto.TabIndex = 0
        Me.lblBrutto.Text = "0,00"
        Me.lblBrutto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Wynagrodzenie chorobowe:"
        '
        'lblWynagrodzenieChorobowe
        '
        Me.lblWynagrodzenieChorobowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWynagrodzenieChorobowe.AutoSize = True
        Me.lblWynagrodzenieChorobowe.Name = "lblWynagrodzenieChorobowe"
        Me.lblWynagrodzenieChorobowe.TabIndex = 0
        Me.lblWynagrodzenieChorobowe.Text = "0,00"
        Me.lblWynagrodzenieChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Ubezpieczenie emerytalne:"
        '
        'lblEmerytalne
        '
        Me.lblEmerytalne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalne.AutoSize = True
        Me.lblEmerytalne.Name = "lblEmerytalne"
        Me.lblEmerytalne.TabIndex = 0
        Me.lblEmerytalne.Text = "0,00"
        Me.lblEmerytalne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Ubezpieczenie rentowe:"
        '
        'lblRentowe
        '
        Me.lblRentowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowe.AutoSize = True
        Me.lblRentowe.Name = "lblRentowe"
        Me.lblRentowe.TabIndex = 0
        Me.lblRentowe.Text = "0,00"
        Me.lblRentowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label6.AutoSize = True
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Ubezpieczenie chorobowe:"
        '
        'lblChorobowe
        '
        Me.lblChorobowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblChorobowe.AutoSize = True
        Me.lblChorobowe.Name = "lblChorobowe"
        Me.lblChorobowe.TabIndex = 0
        Me.lblChorobowe.Text = "0,00"
        Me.lblChorobowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label7.AutoSize = True
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Ubezpieczenie zdrowotne:"
        '
        'lblZdrowotne
        '
        Me.lblZdrowotne.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblZdrowotne.AutoSize = True
        Me.lblZdrowotne.Name = "lblZdrowotne"
        Me.lblZdrowotne.TabIndex = 0
        Me.lblZdrowotne.Text = "0,00"
        Me.lblZdrowotne.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label8.AutoSize = True
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Koszty uzyskania przychodu:"
        '
        'lblKUP
        '
        Me.lblKUP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblKUP.AutoSize = True
        Me.lblKUP.Name = "lblKUP"
        Me.lblKUP.TabIndex = 0
        Me.lblKUP.Text = "0,00"
        Me.lblKUP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label9.AutoSize = True
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Dochód:"
        '
        'lblDochód
        '
        Me.lblDochód.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblDochód.AutoSize = True
        Me.lblDochód.Name = "lblDochód"
        Me.lblDochód.TabIndex = 0
        Me.lblDochód.Text = "0,00"
        Me.lblDochód.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label10.AutoSize = True
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Zaliczka na podatek dochodowy:"
        '
        'lblZaliczka
        '
        Me.lblZaliczka.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblZaliczka.AutoSize = True
        Me.lblZaliczka.Name = "lblZaliczka"
        Me.lblZaliczka.TabIndex = 0
        Me.lblZaliczka.Text = "0,00"
        Me.lblZaliczka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label11.AutoSize = True
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "PPK pracownika:"
        '
        'lblPPKPracownika
        '
        Me.lblPPKPracownika.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPPKPracownika.AutoSize = True
        Me.lblPPKPracownika.Name = "lblPPKPracownika"
        Me.lblPPKPracownika.TabIndex = 0
        Me.lblPPKPracownika.Text = "0,00"
        Me.lblPPKPracownika.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Kwota netto:"
        '
        'lblNetto
        '
        Me.lblNetto.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblNetto.AutoSize = True
        Me.lblNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNetto.Name = "lblNetto"
        Me.lblNetto.TabIndex = 0
        Me.lblNetto.Text = "0,00"
        Me.lblNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Pracodawca"
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label14.AutoSize = True
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Ubezpieczenie emerytalne:"
        '
        'lblEmerytalnePracod
        '
        Me.lblEmerytalnePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblEmerytalnePracod.AutoSize = True
        Me.lblEmerytalnePracod.Name = "lblEmerytalnePracod"
        Me.lblEmerytalnePracod.TabIndex = 0
        Me.lblEmerytalnePracod.Text = "0,00"
        Me.lblEmerytalnePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label15.AutoSize = True
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Ubezpieczenie rentowe:"
        '
        'lblRentowePracod
        '
        Me.lblRentowePracod.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblRentowePracod.AutoSize = True
        Me.lblRentowePracod.Name = "lblRentowePracod"
        Me.lblRentowePracod.TabIndex = 0
        Me.lblRentowePracod.Text = "0,00"
        Me.lblRentowePracod.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label16.AutoSize = True
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Ubezpieczenie wypadkowe:"
        '
        'lblWypadkowe
        '
        Me.lblWypadkowe.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblWypadkowe.AutoSize = True
        Me.lblWypadkowe.Name = "lblWypadkowe"
        Me.lblWypadkowe.TabIndex = 0
        Me.lblWypadkowe.Text = "0,00"
        Me.lblWypadkowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label17.AutoSize = True
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Fundusz Pracy:"
        '
        'lblFunduszPracy
        '
        Me.lblFunduszPracy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszPracy.AutoSize = True
        Me.lblFunduszPracy.Name = "lblFunduszPracy"
        Me.lblFunduszPracy.TabIndex = 0
        Me.lblFunduszPracy.Text = "0,00"
        Me.lblFunduszPracy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label18.AutoSize = True
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "FGŚP:"
        '
        'lblFGŚP
        '
        Me.lblFGŚP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFGŚP.AutoSize = True
        Me.lblFGŚP.Name = "lblFGŚP"
        Me.lblFGŚP.TabIndex = 0
        Me.lblFGŚP.Text = "0,00"
        Me.lblFGŚP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "FEP:"
        '
        'lblFunduszFEP
        '
        Me.lblFunduszFEP.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblFunduszFEP.AutoSize = True
        Me.lblFunduszFEP.Name = "lblFunduszFEP"
        Me.lblFunduszFEP.TabIndex = 0
        Me.lblFunduszFEP.Text = "0,00"
        Me.lblFunduszFEP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "PPK pracodawcy:"
        '
        'lblPPKPracodawcy
        '
        Me.lblPPKPracodawcy.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblPPKPracodawcy.AutoSize = True
        Me.lblPPKPracodawcy.Name = "lblPPKPracodawcy"
        Me.lblPPKPracodawcy.TabIndex = 0
        Me.lblPPKPracodawcy.Text = "0,00"
        Me.lblPPKPracodawcy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Łączne koszty pracodawcy:"
        '
        'lblKosztyRazem
        '
        Me.lblKosztyRazem.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.lblKosztyRazem.AutoSize = True
        Me.lblKosztyRazem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKosztyRazem.Name = "lblKosztyRazem"
        Me.lblKosztyRazem.TabIndex = 0
        Me.lblKosztyRazem.Text = "0,00"
        Me.lblKosztyRazem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnDrukuj
        '
        Me.btnDrukuj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDrukuj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnDrukuj.Location = New System.Drawing.Point(20, 576)
        Me.btnDrukuj.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDrukuj.Name = "btnDrukuj"
        Me.btnDrukuj.Size = New System.Drawing.Size(116, 26)
        Me.btnDrukuj.TabIndex = 5
        Me.btnDrukuj.Text = "Drukuj"
        Me.btnDrukuj.UseVisualStyleBackColor = True
        '
        'btnZamknij
        '
        Me.btnZamknij.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZamknij.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.btnZamknij.Location = New System.Drawing.Point(324, 576)
        Me.btnZamknij.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnZamknij.Name = "btnZamknij"
        Me.btnZamknij.Size = New System.Drawing.Size(116, 26)
        Me.btnZamknij.TabIndex = 6
        Me.btnZamknij.Text = "Zamknij"
        Me.btnZamknij.UseVisualStyleBackColor = True
        '
        'pdListaPlac
        '
        Me.pdListaPlac.DocumentName = "Lista płac"
        '
        'dlgDrukarka
        '
        Me.dlgDrukarka.UseEXDialog = True
        '
        'frmWydruk
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SeaShell
        Me.ClientSize = New System.Drawing.Size(460, 622)
        Me.Controls.Add(Me.btnZamknij)
        Me.Controls.Add(Me.btnDrukuj)
        Me.Controls.Add(Me.tblLista)
        Me.Controls.Add(Me.txtPracodawca)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtPracownik)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWydruk"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lista płac"
        Me.tblLista.ResumeLayout(False)
        Me.tblLista.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtPracownik As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPracodawca As System.Windows.Forms.TextBox
    Friend WithEvents tblLista As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBrutto As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblWynagrodzenieChorobowe As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalne As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblRentowe As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblChorobowe As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblZdrowotne As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblKUP As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblDochód As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblZaliczka As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblPPKPracownika As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNetto As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblEmerytalnePracod As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblRentowePracod As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblWypadkowe As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblFunduszPracy As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblFGŚP As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblFunduszFEP As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblPPKPracodawcy As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblKosztyRazem As System.Windows.Forms.Label
    Friend WithEvents btnDrukuj As System.Windows.Forms.Button
    Friend WithEvents btnZamknij As System.Windows.Forms.Button
    Friend WithEvents pdListaPlac As System.Drawing.Printing.PrintDocument
    Friend WithEvents dlgDrukarka As System.Windows.Forms.PrintDialog
End Class
