' Holds the form's private working state and its designer-created controls. The state is a set of
' Double fields that the form's calculation code can read and write between event calls, plus one
' String field. The controls are Friend WithEvents references to text boxes, combo boxes, radio
' buttons, check boxes, a picture box, group boxes and labels. The DesignerGenerated attribute
' marks the class for the Windows Forms designer, and Partial lets these members join the class's
' other declarations into one form. Every field is an instance member, so each open form keeps its
' own values.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalkulatorWynagrodzeń
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A class-level Dim is Private. Each Double here starts at 0 and keeps its last value between
    ''' calls, so any calculation that expects one of them to be zero must reset it first.
    ''' </summary>
    Dim kup As Double
    Dim Dochód As Double
    Dim KwotaZmniejszająca As Double
    Dim KwotaDoWypłaty As Double

    Dim KwotaOczekiwana As Double
    ''' <summary>
    ''' Unlike the numeric fields, this String starts as Nothing until something assigns it.
    ''' </summary>
    Dim strKwotaNetto As String

    Dim Emerytalne As Double
    Dim EmerytalnePracodawcy As Double
    Dim Rentowe As Double
    Dim RentowePracodawcy As Double
    Dim Chorobowe As Double
    Dim Wypadkowe As Double
    Dim FunduszPracy As Double
    Dim FunduszGwŚwPrac As Double
    Dim SumaSpolecznego As Double
    Dim SumaSpołecznegoPracod As Double
    Dim SumaFunduszy As Double

    Dim Procent As Double
    Dim SumaRoku As Double
    Dim OgraniczenieRok As Double
    Dim Limit As Double
    Dim Przekroczenie As Double
    Dim PodstawaZdrowotnego As Double
    Dim Zdrowotne As Double
    Dim PodatekDochodowy As Double
    Dim PodatekHipotetyczny As Double
    Dim ZdrowotneOdliczane As Double
    Dim Zaliczka As Double
    Dim SpołeczneRazem As Double
    Dim ZUSRazem As Double

    Dim NarzutRazem As Double
    Dim KosztyRazem As Double
    Dim SumaUWieluPracodawców As Double
    Dim PrzychódUDrugiego As Double

    Dim Netto As Double
    Dim StawkaPierwsza As Double
    Dim StawkaDruga As Double

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents attaches handlers declared with Handles clauses whenever the field is assigned,
    ''' and Friend makes these controls reachable from anywhere in the same assembly.
    ''' </summary>
    Friend WithEvents txtPIT5 As TextBox
    Friend WithEvents txtPIT4 As TextBox
    Friend WithEvents txtPIT3 As TextBox
    Friend WithEvents txtPIT2 As TextBox
    Friend WithEvents txtPIT1 As TextBox
    Friend WithEvents txtZRazem As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents txtZ12 As TextBox
    Friend WithEvents txtZ11 As TextBox
    Friend WithEvents txtZ10 As TextBox
    Friend WithEvents txtZ9 As TextBox
    Friend WithEvents txtZ8 As TextBox
    Friend WithEvents txtZ7 As TextBox
    Friend WithEvents txtZ6 As TextBox
    Friend WithEvents txtZ5 As TextBox
    Friend WithEvents txtZ4 As TextBox
    Friend WithEvents txtZ3 As TextBox
    Friend WithEvents txtZ2 As TextBox
    Friend WithEvents txtZ1 As TextBox
    Friend WithEvents txtSRazem As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents txtS12 As TextBox
    Friend WithEvents txtS11 As TextBox
    Friend WithEvents txtS10 As TextBox
    Friend WithEvents txtS9 As TextBox
    Friend WithEvents txtS8 As TextBox
    Friend WithEvents txtS7 As TextBox
    Friend WithEvents txtS6 As TextBox
    Friend WithEvents txtS5 As TextBox
    Friend WithEvents txtS4 As TextBox
    Friend WithEvents txtS3 As TextBox
    Friend WithEvents txtS2 As TextBox
    Friend WithEvents txtS1 As TextBox
    ''' <summary>
    ''' Controls placed inside a GroupBox move, hide and disable together with it.
    ''' </summary>
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label70 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents rdbMiesiące As RadioButton
    Friend WithEvents rdbPełnyRok As RadioButton
    Friend WithEvents cmbDo As ComboBox
    Friend WithEvents cmbOd As ComboBox
    Friend WithEvents txtRazemKosztyPracodawcy As TextBox
    Friend WithEvents lblKosztyPracodawcy As Label
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents txtBruttoRazem As TextBox
    Friend WithEvents txtB12 As TextBox
    Friend WithEvents txtB11 As TextBox
    Friend WithEvents txtB10 As TextBox
    Friend WithEvents txtB9 As TextBox
    Friend WithEvents txtB8 As TextBox
    Friend WithEvents txtB7 As TextBox
    Friend WithEvents txtB6 As TextBox
    Friend WithEvents txtB5 As TextBox
    Friend WithEvents txtB4 As TextBox
    Friend WithEvents txtB3 As TextBox
    Friend WithEvents txtB2 As TextBox
    Friend WithEvents txtB1 As TextBox
    Friend WithEvents picChorobowe As PictureBox
    Friend WithEvents Label72 As Label
    Friend WithEvents txtWynagrodzenieChorobowe As TextBox
    Friend WithEvents GroupBox14 As GroupBox
    ''' <summary>
    ''' Unlike radio buttons, these check boxes do not clear one another, so any combination of them
    ''' can be checked at once.
    ''' </summary>
    Friend WithEvents chbStudent As CheckBox
    Friend WithEvents chbKontraktMenedzerski As CheckBox
    Friend WithEvents chbCzlonekZarzaduOgolne As CheckBox
    Friend WithEvents chbCzlonekZarzaduRyczalt As CheckBox
    Friend WithEvents Label19 As Label

End Class
