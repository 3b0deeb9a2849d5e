Imports Lanterex.Licensing

' GUI and License's shared state: run one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' License as the program's start reads it, on a machine with no licence installed (the licensing
''' stand-in finds none).
''' </summary>
Public Class LicenseTests

    <Fact>
    Public Sub NothingInstalled_NoModulesNotActiveNoFeature()
        License.Verify()

        Assert.Equal(License.LicenseStates.NoInstalledModules, License.State)
        Assert.False(License.Active)
        Assert.False(License.IsDemoOnly)
        Assert.Equal("Nessuna licenza installata su questo computer.", License.StatusMessage)
        Assert.False(License.Supports(Lanterex.Features.ExtendedList.Anagrafiche))
        Assert.False(License.Supports(Lanterex.Features.ExtendedList.FatturazioneDDT))
        For Each m As ApplicationModule In License.Modules.Values
            Assert.Equal(ModuleState.NotInstalled, m.State)
            Assert.False(m.Active)
        Next
        Assert.Equal(ModuleState.NotInstalled, License.Modules(ApplicationModulesList.Professional).State)
        Assert.Equal(String.Empty, License.InstallationSerial)
    End Sub

End Class

Public Class PartitaIvaTests

    <Theory>
    <InlineData("12345678903", True)>
    <InlineData("00743110157", True)>
    <InlineData("12345678904", False)>
    <InlineData("1234567890", False)>
    <InlineData("1234567890A", False)>
    <InlineData("-1234567890", False)>
    <InlineData("+1234567890", False)>
    Public Sub ControllaPartitaIVA_ChecksLengthDigitsAndCheckDigit(code As String, expected As Boolean)
        Assert.Equal(expected, Lanterex.PartitaIva.ControllaPartitaIVA(code))
    End Sub

End Class
