Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Tools

''' <summary>The checks of tax codes, VAT numbers and bank coordinates the editors of parties, banks and preferences make.</summary>
Public Class CodiciTests

    <Fact>
    Public Sub ATaxCodeIsCheckedByItsCheckLetter()
        Assert.True(GenericTools.ControllaCodiceFiscale("RSSMRA80A01H501U", True))
        Assert.True(GenericTools.ControllaCodiceFiscale("rssmra80a01h501u", True))
        ' A wrong check letter fails the strict check only; a short or misshapen code fails both.
        Assert.False(GenericTools.ControllaCodiceFiscale("RSSMRA80A01H501A", True))
        Assert.True(GenericTools.ControllaCodiceFiscale("RSSMRA80A01H501A", False))
        Assert.False(GenericTools.ControllaCodiceFiscale("RSSMRA80A01H501", False))
        Assert.False(GenericTools.ControllaCodiceFiscale("RSSMRA80A01H501UX", True))
        Assert.False(GenericTools.ControllaCodiceFiscale("12SMRA80A01H501U", True))
    End Sub

    <Fact>
    Public Sub ACompanysNumericTaxCodeFollowsTheVatNumberRule()
        Assert.True(GenericTools.ControllaCodiceFiscale("12345678903", True))
        Assert.False(GenericTools.ControllaCodiceFiscale("12345678904", True))
    End Sub

    <Fact>
    Public Sub AVatNumberIsCheckedByItsCheckDigitWhenStrict()
        Assert.True(GenericTools.ControllaPartitaIVA("01234567897", True))
        Assert.True(GenericTools.ControllaPartitaIVA("IT01234567897", True))
        Assert.False(GenericTools.ControllaPartitaIVA("01234567890", True))
        ' Not strict, only the form counts: eleven digits.
        Assert.True(GenericTools.ControllaPartitaIVA("01234567890", False))
        Assert.False(GenericTools.ControllaPartitaIVA("0123456789", False))
        Assert.False(GenericTools.ControllaPartitaIVA("0123456789A", False))
        Assert.False(GenericTools.ControllaPartitaIVA("", True))
    End Sub

    <Fact>
    Public Sub BankCoordinatesGiveTheirCinAndIban()
        Dim banche As New GenericTools.CheckBancari With {.ABI = "05428", .CAB = "11101", .ContoCorrente = "000000123456"}
        Assert.True(banche.VerificaCin("X"))
        Assert.False(banche.VerificaCin("Y"))
        banche.CIN = "X"
        Assert.Equal("IT60X0542811101000000123456", banche.CalcolaIBAN())
        ' A short account number is padded with zeros, as banks write it.
        Dim corto As New GenericTools.CheckBancari With {.ABI = "05428", .CAB = "11101", .ContoCorrente = "123456"}
        Assert.True(corto.VerificaCin("X"))
    End Sub

    <Fact>
    Public Sub AnIbanIsCheckedByItsCheckDigits()
        Dim banche As New GenericTools.CheckBancari()
        Assert.True(banche.CheckIBAN("IT60X0542811101000000123456"))
        Assert.True(banche.CheckIBAN("IT60 X054 2811 1010 0000 0123 456"))
        Assert.True(banche.CheckIBAN("DE89370400440532013000"))
        Assert.False(banche.CheckIBAN("IT60X0542811101000000123457"))
        Assert.False(banche.CheckIBAN("IT61X0542811101000000123456"))
        ' An Italian IBAN has 27 characters.
        Assert.False(banche.CheckIBAN("IT60X054281110100000012345"))
    End Sub

End Class

''' <summary>The shared rules that read the company database through GenericTools.DataProvider.</summary>
<Collection("Company database")>
Public Class CompanyRulesTests

    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub TheNextOpenItemNumberFollowsTheHighestOfItsYear()
        mDb.Open()
        Assert.Equal(1, GenericTools.GetNextPartita(2023))

        Dim registrazioni = GenericTools.DataProvider.GetData(DataKeys.RegistrazioniContabili)
        Dim reg = registrazioni.AddNew()
        reg("Data") = New Date(2023, 3, 10)
        reg("Nome") = "Fattura 7"
        reg.EndEdit()
        Dim dettagli = reg.CreateChildView("FK_RegistrazioniContabili_RegistrazioniContabiliDettagli")
        For Each p In {New Integer() {2023, 4}, New Integer() {2023, 11}, New Integer() {2022, 30}}
            Dim d = dettagli.AddNew()
            d("Conto") = "0101"
            d("Dare") = 100.0
            d("PartitaAnno") = p(0)
            d("PartitaNumero") = p(1)
            d.EndEdit()
        Next
        GenericTools.UpdateCompanyTree(DataKeys.RegistrazioniContabili)

        ' Read back from the database by a new provider, as after a restart.
        mDb.Open()
        Assert.Equal(12, GenericTools.GetNextPartita(2023))
        Assert.Equal(31, GenericTools.GetNextPartita(2022))
        Assert.Equal(1, GenericTools.GetNextPartita(2024))
    End Sub

    <Fact>
    Public Sub AnArticleCodeAlreadyUsedByAnotherArticleIsADuplicate()
        mDb.Open()
        Dim articoli = GenericTools.DataProvider.GetData(DataKeys.Articoli)
        For Each c In {"A-100", "B-200"}
            Dim a = articoli.AddNew()
            a("Codice") = c
            a("Nome") = "Articolo " & c
            a.EndEdit()
        Next
        GenericTools.UpdateCompany(DataKeys.Articoli)
        mDb.Open()

        ' A feature over the articles with the program's simple editor, sharing its window's
        ' binding context as the main window makes it do.
        Dim host As New Form()
        Dim feature As New ArticoliFeature()
        feature.BindingContext = host.BindingContext
        Dim editor = feature.EditControl
        Dim source = CType(feature.DataSource, DataView)
        Dim codice As New TextBox()
        host.Controls.Add(codice)
        codice.DataBindings.Add("Text", source, "Codice")
        Dim manager = host.BindingContext(source)
        manager.Position = Enumerable.Range(0, source.Count).First(Function(i) CStr(source(i)("Codice")) = "B-200")

        ' Its own code is no duplicate; another article's is, whatever the case; an empty or new code is not.
        Assert.True(GenericTools.ValidateDuplicati(editor, codice))
        codice.Text = "A-100"
        Assert.False(GenericTools.ValidateDuplicati(editor, codice))
        codice.Text = "a-100"
        Assert.False(GenericTools.ValidateDuplicati(editor, codice))
        codice.Text = "C-300"
        Assert.True(GenericTools.ValidateDuplicati(editor, codice))
        codice.Text = ""
        Assert.True(GenericTools.ValidateDuplicati(editor, codice))
        host.Dispose()
    End Sub

End Class

''' <summary>A feature over the company's articles, edited by the program's SimpleDataControl.</summary>
Friend Class ArticoliFeature
    Inherits Lanterex.Features.Feature

    Public Sub New()
        DataControl = New Lanterex.Forms.DataControls.SimpleDataControl()
    End Sub

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Articoli"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As Lanterex.Features.ExtendedList
        Get
            Return Lanterex.Features.ExtendedList.Articoli
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey As DataKeys
        Get
            Return DataKeys.Articoli
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As Lanterex.ApplicationFolders
        Get
            Return Lanterex.ApplicationFolders.Magazzino
        End Get
    End Property
End Class
