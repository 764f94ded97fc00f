''' <summary>
''' Holds the program's shared state as Public module-level fields and constants, which any code in
''' the project can read or write by bare name because a VB Module's members are shared and need no
''' qualifier. Nothing here computes values. Each field starts at its type's default (0 for Double
''' and Integer, Nothing for String) until other code assigns it, so the order in which that code
''' sets these fields decides what they hold.
''' </summary>
Module Zmienne
    Public dblBrutto, dblWynagrodzenieChorobowe, dblPodstawaUbezpieczeniaEmerytRent, dblDodatkowyZUS, dblUbezpieczenieEmerytalne,
        dblUbezpieczenieEmerytalnePr, dblUbezpieczenieRentowe, dblUbezpieczenieRentowePr, dblPodstawaChorobowego, dblUbezpieczenieChorobowe,
        dblOgraniczenieChorobowe, dblPodstawaWypadkowa, dblUbezpieczenieWypadkowe, dblStawkaWypadkowa As Double

    ''' <summary>
    ''' Const values are fixed at compile time and cannot be assigned at run time; the two 0.0976
    ''' constants are separate names, so editing one leaves the other unchanged.
    ''' </summary>
    Public Const dblStawkaEmerytalna As Double = 0.0976
    Public Const dblStawkaEmerytalnaPr As Double = 0.0976
    Public Const dblStawkaRentowa As Double = 0.015
    Public Const dblStawkaRentowaPr As Double = 0.065
    Public Const dblStawkaChorobowa As Double = 0.0245

    Public dblPodstawaUbezpieczeniaZdrowotnego, dblUbezpieczenieZdrowotne, dblUbezpieczenieZdrowotneOdliczane As Double

    Public Const dblStawkaZdrowotna As Double = 0.09
    Public Const dblStawkaZdrowotnaOdliczana As Double = 0.0775

    Public dblPodstawaFunduszy, dblFunduszPracy, dblFGSP, dblPodstawaFEP, dblFEP As Double

    Public Const dblStawkaFP As Double = 0.0245
    Public Const dblStawkaFGSP As Double = 0.001
    Public Const dblStawkaFEP As Double = 0.015

    ''' <summary>
    ''' The explicit = 0 matches the Double default, so this field reads 0 until some code assigns
    ''' it.
    ''' </summary>
    Public dblDotychczasowyPrzychod As Double = 0
    Public dblDodatkowyPrzychod, dblDodatkowyPrzychodPPK As Double

    Public dblStawkaKUP, dblKwotaKUP, dblKUPHipotetyczne As Double

    Public dblDochod, dblDochodPoPrzekroczeniu, dblDochódHipotetyczny, dblStawkaPodatku, dblKwotaZmniejszająca,
        dblKwotaZmniejszajacaHipotetyczna, dblPDOF, dblPDOFHipotetyczny, dblPDOFDoZaplaty As Double

    Public dblNetto, dblPodstawaPPK, dblStawkaPPKPracownika, dblStawkaPPKPracodawcy, dblPPKPracownika, dblPPKPracodawcy As Double

    Public dblSumaCalegoZUS, dblSumaFunduszy, dblSumaSpolecznych, dblSumaPPK As Double

    Public strPracownik, strPracodawca As String
    Public result As DialogResult
    Public intZnacznikPPK, intRok As Integer
    Public Znacznikformy As Integer = 0
    Public dblWynagrodzenieMin As Double

    Public Brutto, dblPrógSkali, PierwszyProgSkali, Stopa, Stawka As Double
    Public RokSprawdzenie As Integer

End Module
