' Downloads invoice status updates from the interchange web service and applies them to the
' matching local documents. Progress is logged as child nodes under one tree node in the report
' form. Updates are requested since the stored last-download time. The latest update time among
' applied results is saved back to preferences. Documents and preferences are then persisted
' together.
Imports System.Text
Imports Lanterex.VFW

Namespace Tools.FatturaElettronica
  Partial Public Class FatturaElettronica

    Private Shared Async Function StatiDownload(client As Global.FatturaElettronica.WebService.Client.Client, form As Report) As Task
      Dim trn As TreeNode
      trn = form.report.Nodes.Add("Download aggiornamenti di stato dal servizio di interscambio")
      trn.Expand()
      Try
        ' With no stored download time, Date.MinValue asks the service for all updates.
        Dim lastUpdate As Date =
          If(GenericTools.Preferenze.IsSdiUltimoDownloadNull, Date.MinValue, GenericTools.Preferenze.SdiUltimoDownload)
        Dim lastUpdateMax As Date = lastUpdate
        Dim l As List(Of Global.FatturaElettronica.WebService.Core.SdiResult) = Await client.Download(Of Global.FatturaElettronica.WebService.Core.SdiResult)(lastUpdate)
        If client.Response.StatusCode <> Net.HttpStatusCode.OK Then
          ProblemaComunicazione(client, form, "download aggiornamento di stato")
          Return
        End If
        trn.Nodes.Add($"Scaricati {l.Count} aggiornamenti di stato")
        ' Returning here skips saving, so the stored download time stays unchanged.
        If l.Count = 0 Then Return
        trn.Nodes.Add("Aggiornamento stato dei documenti in corso...")
        For Each x In l
          For Each d In x.DatiFattura
            Dim doc As Lanterex.Data.companyDataSet.DocumentiRow = FatturaElettronica.FindDocumentoByDatoFattura(d)
            If doc Is Nothing Then
              trn.Nodes.Add($"Impossibile rintracciare documento con Id {d.RiferimentoEmittente}")
            ElseIf x.History.Count = 0 Then
              trn.Nodes.Add($"Nessuno stato disponibile per documento con Id {d.RiferimentoEmittente}")
            Else
              doc.IdentificativoSdi = x.IdentificativoSdi
              ' The first history entry supplies the delivery date. The last entry supplies the
              ' current status and description.
              doc.DataConsegnaSdi = x.History.Item(0).DataOraAggiornamento
              Dim y As Global.FatturaElettronica.WebService.Core.SdiResultDetail = x.History.Item(x.History.Count - 1)
              doc.StatoSdi = y.Status
              Dim txt As New StringBuilder
              If Not String.IsNullOrEmpty(y.Descrizione) Then txt.AppendLine(y.Descrizione)
              If y.Errori IsNot Nothing Then
                For Each s In y.Errori
                  txt.AppendLine(s)
                Next
              End If
              ' A non-zero length converts to True. An empty builder stores Nothing rather than an
              ' empty string.
              If txt.Length Then
                doc.DescrizioneStatoSdi = txt.ToString
              Else
                doc.DescrizioneStatoSdi = Nothing
              End If
              trn.Nodes.Add($"n. {doc.Numero} del {doc.Data.ToShortDateString}: {StatoDocumento(y.Status)}.")
              ' The stored time only advances for results that matched a document and had history.
              If x.DataOraAggiornamento > lastUpdateMax Then
                lastUpdateMax = x.DataOraAggiornamento
              End If
            End If
          Next
        Next
        ' An exception before this point skips saving both the time and the modified documents.
        GenericTools.Preferenze.SdiUltimoDownload = lastUpdateMax
        GenericTools.UpdateCompany(Lanterex.Data.DataProvider.DataKeys.Documenti, Lanterex.Data.DataProvider.DataKeys.Preferenze)
      Catch ex As Exception
        trn.Nodes.Add("Si e' verificato un errore.")
        trn.Nodes.Add($"{ex.Message}")
      End Try
    End Function

  End Class
End Namespace
