Imports System.Reflection
Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Forms.DataControls
Imports Lanterex.Tools

''' <summary>F24 forms: a form saved from its editor and read back; a form without a name refused; records of its export file.</summary>
<Collection("Company database")>
Public Class F24Tests

    ''' <summary>
    ''' Shared company database of the "Company database" collection, handed in by xUnit through the
    ''' constructor; each test opens it with Open or Fresh before it touches any data.
    ''' </summary>
    Private ReadOnly mDb As CompanyDatabase

    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub AnF24FormIsSavedAndReadBackAFormWithoutANameIsRefused()
        mDb.Open()
        Dim f = PagamentiTests.Sezione(ExtendedList.ModelliF24)
        ' The scripted steps follow the order the dialogs are expected to appear in: save with an
        ' empty name, accept the refusal with OK, then type the name and save again. The refusal
        ' must be the only message seen.
        Using u As New Ui(
            Ui.On("ModelloF24DataForm", Sub(form) Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()),
            Ui.Answer("OK"),
            Ui.On("ModelloF24DataForm", Sub(form)
                                            Dim c = Ui.AllControls(form).OfType(Of ModelloF24DataControl)().Single()
                                            Ui.Field(Of Object)(c, "editNome").Text = "F24 giugno"
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub))
            ' Edit(Nothing) opens the section's editor on a new form rather than on an existing
            ' row.
            f.Edit(Nothing)
            ' A failure raised inside a scripted step is held in u.Error, and throwing it here
            ' makes it fail the test.
            If u.Error IsNot Nothing Then Throw u.Error
            Assert.Equal("E' necessario indicare un nome per questo elemento.", u.Seen.Single())
        End Using
        ' Opened again, so the lookup reads the rows that were saved rather than what the editor
        ' left in memory.
        mDb.Open()
        Assert.Contains(GenericTools.DataProvider.GetData(DataKeys.ModelliF24).Cast(Of DataRowView)(), Function(r) CStr(r("Nome")) = "F24 giugno")
    End Sub

    <Fact>
    Public Sub ANewF24FormOfANaturalPersonTakesTheBirthDataFromTheCompany()
        mDb.Fresh()
        Dim p = GenericTools.DataProvider.CompanyDataSet.Preferenze(0)
        p.RagioneSociale1 = "Rossi Mario"
        p.IsPersonaGiuridica = False
        p.CodiceFiscale = "RSSMRA70A01A944I"
        p.PartitaIVA = "01234567897"
        p.DataNascita = New Date(1970, 1, 1)
        p.LocalitàNascita = "Bologna"
        p.ProvinciaNascita = "BO"
        p.Sesso = "M"
        ' Written to the database before the editor opens, so the new form reads these company
        ' values.
        GenericTools.DataProvider.UpdateCompany(New DataKeys() {DataKeys.Preferenze})
        Using u As New Ui(
            Ui.On("ModelloF24DataForm", Sub(form)
                                            Dim c = Ui.AllControls(form).OfType(Of ModelloF24DataControl)().Single()
                                            Ui.Field(Of Object)(c, "editNome").Text = "F24 agosto"
                                            Ui.Field(Of UICommand)(form, "cmdSave").PerformClick()
                                        End Sub))
            PagamentiTests.Sezione(ExtendedList.ModelliF24).Edit(Nothing)
            If u.Error IsNot Nothing Then Throw u.Error
        End Using
        mDb.Open()
        Dim f24 = GenericTools.DataProvider.GetData(DataKeys.ModelliF24).Cast(Of DataRowView)().Single(Function(r) CStr(r("Nome")) = "F24 agosto")
        ' Each value comes from the preferences set above. LocalitàNascita ends up in the form's
        ' ComuneNascita column.
        Assert.Equal(Of Object)(New Date(1970, 1, 1), f24("DataNascita"))
        Assert.Equal(Of Object)("Bologna", f24("ComuneNascita"))
        Assert.Equal(Of Object)("M", f24("Sesso"))
        Assert.Equal(Of Object)("RSSMRA70A01A944I", f24("CodiceFiscale"))
    End Sub

    <Fact>
    Public Sub ThePaymentRecordKeepsItsWidthWhenTheDelegatedBankIsNotInTheList()
        mDb.Open()
        ' The row is never saved: it lives in a new data set and is only handed to the exporter.
        Dim f24 = New DataView(New Lanterex.Data.companyDataSet().ModelliF24).AddNew()
        f24("DelegaSoggetto") = "Banca non in elenco" : f24("DataVersamento") = Today
        ' The bank name matches no entry in the list, yet the record must still be exactly 120
        ' characters long.
        Assert.Equal(120, Record(f24, "Crea5001").Length)
    End Sub

    <Fact>
    Public Sub TheTaxpayerRecordFillsAShortNameWithSpaces()
        mDb.Open()
        Dim f24 = New DataView(New Lanterex.Data.companyDataSet().ModelliF24).AddNew()
        f24("CodiceFiscale") = "01234567897" : f24("RagioneSociale") = "Verdi Srl"
        ' The first 70 characters are a 10-character lead, the 11-character fiscal code padded to
        ' 16, and the name padded to 44 (10 + 16 + 44 = 70).
        Assert.Equal(" 100000001" & "01234567897     " & "Verdi Srl".PadRight(44), Record(f24, "Crea10").Substring(0, 70))
    End Sub

    <Fact>
    Public Sub ThePayerRecordFillsAShortCompanyNameWithSpaces()
        mDb.Open()
        ' The payer's name comes from the company preferences, not from the form row, so it is
        ' changed on Preferenze(0) in memory only.
        GenericTools.DataProvider.CompanyDataSet.Preferenze(0).RagioneSociale1 = "Verdi Srl"
        Dim f24 = New DataView(New Lanterex.Data.companyDataSet().ModelliF24).AddNew()
        ' From position 62 on, the record holds "1", the name padded to 45, then 12 spaces: 58
        ' characters in all.
        Assert.Equal("1" & "Verdi Srl".PadRight(45) & Space(12), Record(f24, "Crea5002").Substring(62))
    End Sub

    <Fact>
    Public Sub TheICIRecordWritesTheDeductionWithTwoImpliedDecimals()
        mDb.Open()
        Dim f24 = New DataView(New Lanterex.Data.companyDataSet().ModelliF24).AddNew()
        f24("DetrazionePrimaCasaICI") = 103.29
        Dim ici = New DataView(New Lanterex.Data.companyDataSet().Tributi).AddNew()
        ' 103.29 is written as 10329, zero-padded to 15 digits and followed by 38 spaces. This
        ' record function also takes a Tributi row and the number 1 as extra arguments.
        Assert.Equal("000000000010329" & Space(38), Record(f24, "Crea4007", ici, 1).Substring(67))
    End Sub

    ''' <summary>One record of the export file of the form, written by the exporter's function of that name.</summary>
    Private Shared Function Record(f24 As DataRowView, crea As String, ParamArray args As Object()) As String
        ' The type is found by its full name in the assembly that holds Feature. It is built with
        ' the form row, six Nothing arguments and an empty string.
        Dim t = GetType(Feature).Assembly.GetType("Lanterex.Tools.Contabilità.ExportF24")
        Dim export = Activator.CreateInstance(t, f24, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "")
        ' GetMethod yields Nothing when no non-public instance method has that name, so a wrong
        ' name ends in a NullReferenceException at Invoke.
        Return CStr(t.GetMethod(crea, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(export, args))
    End Function

End Class
