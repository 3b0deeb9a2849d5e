Imports System.IO
Imports Lanterex.Data
Imports Lanterex.Data.DataProvider
Imports Lanterex.Features
Imports Lanterex.Tools

<Collection("Company database")>
Public Class ProbeTests
    Private ReadOnly mDb As CompanyDatabase
    Public Sub New(db As CompanyDatabase)
        mDb = db
    End Sub

    <Fact>
    Public Sub Probe()
        mDb.Open()
        Dim dp = GenericTools.DataProvider
        Dim banca = dp.GetData(DataKeys.Banche).AddNew()
        banca("Nome") = "Banca Assuntrice" : banca("ABI") = "05428" : banca("CAB") = "11101" : banca("CC") = "000000123456"
        banca.EndEdit()
        dp.UpdateCompany(DataKeys.Banche)
        Dim features As New FeaturesCollection()
        Dim f = features(ExtendedList.DistinteRiBa)
        f.BindingContext = New BindingContext()
        Dim ctl = f.EditControl
        Console.WriteLine("control ok")
        Dim file = Path.Combine(mDb.Folder, "distinta.txt")
        Using u As New Ui(
            Ui.On("DistintaRiBaDataForm", Sub(form)
                                              Dim c = Ui.AllControls(form).OfType(Of Lanterex.Forms.DataControls.DistintaRiBaDataControl)().Single()
                                              Ui.Field(Of Object)(c, "cboBanca").Value = banca("Id")
                                              Ui.Field(Of Object)(c, "cboDataPresentazione").BindableValue = New Date(2024, 4, 2)
                                              Console.WriteLine("filled")
                                              Ui.Click(Ui.Field(Of Control)(c, "btnAggiungi"))
                                              Console.WriteLine("after aggiungi")
                                          End Sub),
            Ui.On("ScadenzeInDistinta", Sub(form)
                                            Dim g = Ui.Field(Of Object)(form, "ElencoScadenze")
                                            Console.WriteLine("rows " & g.GridEX.GetRows().Length)
                                            form.Close()
                                        End Sub),
            Ui.On("DistintaRiBaDataForm", Sub(form)
                                              Ui.Field(Of Janus.Windows.UI.CommandBars.UICommand)(form, "cmdSave").PerformClick()
                                          End Sub))
            f.Edit(Nothing)
            Console.WriteLine(String.Join(" | ", u.Seen))
            If u.Error IsNot Nothing Then Console.WriteLine(u.Error.ToString())
        End Using
        Console.WriteLine("distinte " & dp.GetData(DataKeys.DistinteRiBa).Count)
    End Sub
End Class
