Imports Janus.Windows.UI.CommandBars
Imports Lanterex.Features
Imports Lanterex.Tools

''' <summary>The section the main window starts on (InitializeFeatures) when it remembers the last one.</summary>
Public Class StartSectionTests

    <Fact>
    Public Sub LastSectionPreferenze_StartFallsBackToClienti()
        Dim s = ClientSession.Current
        Ui.Run(Sub()
                   Dim user = GenericTools.ActiveUser.UserDataRow
                   Dim last = user("Feature"), remember = GenericTools.Preferenze.RicordaPosizione, piva = GenericTools.Preferenze("PartitaIVA")
                   ' Preferenze's command as the licensed Servizi folder has it.
                   Dim key = ExtendedList.Preferenze.ToString()
                   If Not s.Main.cmdManager.Commands.Contains(key) Then s.Main.cmdManager.Commands.Add(New UICommand(key, key))
                   GenericTools.Preferenze.RicordaPosizione = True
                   ' The company's data set up, so the start asks nothing in Preferenze.
                   GenericTools.Preferenze.PartitaIVA = "01234567897"
                   user.Feature = key
                   ' As at the start: no section shown yet.
                   s.Main.GetType().GetField("mCurrentFeature", Ui.Flags).SetValue(s.Main, Nothing)
                   Try
                       s.Main.GetType().GetMethod("InitializeFeatures", Ui.Flags).Invoke(s.Main, Nothing)
                       ' Clienti, the start section, has no command (its folder is Nessuno): no section is shown.
                       Assert.Null(Ui.Field(Of Feature)(s.Main, "mCurrentFeature"))
                   Finally
                       user("Feature") = last
                       GenericTools.Preferenze.RicordaPosizione = remember
                       GenericTools.Preferenze("PartitaIVA") = piva
                       s.Main.cmdManager.Commands.Remove(key)
                   End Try
               End Sub)
    End Sub

End Class
