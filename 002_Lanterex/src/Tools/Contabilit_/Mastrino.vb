' Builds an account ledger: for each account code in a range it produces a header row in Mastrini
' and its dated movements in DettagliMastrino, each with a running balance. The account list comes
' from the chart of accounts or from the customer or supplier cards, depending on the account
' type. Income-statement sections use only the requested period. Other sections also read
' movements from the previous year so that their balances carry forward, and those earlier rows
' are deleted at the end. Optionally, each movement's counter-entries are copied into
' ControMastrini and linked to it.
Imports Lanterex.Data
Imports Lanterex.Enums
Imports Lanterex.Enums.PianoDeiConti

Namespace Tools.Contabilità
Friend Class Mastrino

  ''' <summary>
  ''' Exposes the default view of the Mastrini header table that elaboramastrino fills.
  ''' </summary>
  Shared ReadOnly Property DettagliMastrino As DataView
    Get
      Return GenericTools.DataProvider.CompanyDataSet.Mastrini.DefaultView
    End Get
  End Property

  Public Shared Function elaboramastrino(ByVal dalconto As String, ByVal alconto As String, ByVal da As DateTime, ByVal a As DateTime, ByVal tipoconto As TipoConto, ByVal IsElaboraControPartite As Boolean) As DataView
    Dim dv As DataView, dvdettaglimastrino As DataView
    If tipoconto = TipoConto.Contabile Then
      dv = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Conti)
    ElseIf tipoconto = TipoConto.PartitarioClienti Then
      dv = GenericTools.DataProvider.GetData(DataProvider.DataKeys.SchedeClienti)
    ElseIf tipoconto = TipoConto.PartitarioFornitori Then
      dv = GenericTools.DataProvider.GetData(DataProvider.DataKeys.SchedeFornitori)
    End If
    ' Codes are compared as text, so the range follows string ordering, not numeric ordering.
    dv.RowFilter = "conto >='" & dalconto & "' and conto <='" & alconto & "'"
    dvdettaglimastrino = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)
    Dim dtmastrino As DataTable = GenericTools.DataProvider.CompanyDataSet.Mastrini, dtdettaglimastrino As DataTable = GenericTools.DataProvider.CompanyDataSet.DettagliMastrino
    Dim dvdettaglicontomastrino As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.RegistrazioniContabiliDettagli)
    Dim dtControMastrini As DataTable = GenericTools.DataProvider.CompanyDataSet.ControMastrini
    ' Children before parents: a table with child rows can't be cleared.
    dtControMastrini.Rows.Clear()
    dtdettaglimastrino.Rows.Clear()
    dtmastrino.Rows.Clear()
    dv.Sort = "conto"
    Dim contox As String = "", rowfilter As String = "", saldo As Decimal, sezioneConto As Sezione
    For Each dvRow As DataRowView In dv
      ' Sorting by conto puts equal codes next to each other, so only the first row of each code
      ' builds a ledger.
      If contox <> dvRow("conto") Then
        contox = dvRow("conto")
        If tipoconto = TipoConto.PartitarioClienti OrElse tipoconto = TipoConto.PartitarioFornitori Then
          sezioneConto = Sezione.Patrimoniale
        Else
          sezioneConto = CInt(dvRow("sezione"))
        End If
        ' A date of 15 March in year N gives a window from 15 March for Ricavi, Costi and Utile.
        ' Any other section starts on 1 January of year N−1, so the opening balance is already
        ' included when the running total reaches the period.
        Select Case sezioneConto
          Case PianoDeiConti.Sezione.Ricavi, PianoDeiConti.Sezione.Costi, PianoDeiConti.Sezione.Utile
            rowfilter = String.Format("dataregistrazione >= #{0}# and dataregistrazione <= #{1}# and conto ='{2}'", Format(da, "MM/dd/yyyy"), Format(a, "MM/dd/yyyy"), dvRow("conto"))
          Case Else
            rowfilter = String.Format("dataregistrazione >= #{0}# and dataregistrazione <= #{1}# and conto ='{2}'", "01/01/" & CStr(da.Year - 1), Format(a, "MM/dd/yyyy"), dvRow("conto"))
        End Select
        dvdettaglimastrino.RowFilter = rowfilter
        dvdettaglimastrino.Sort = "dataregistrazione, idregistrazione"
        saldo = 0
        ' Adding the row before reading r("id") lets the table assign the id that the detail rows
        ' point to.
        Dim r As DataRow = dtmastrino.NewRow
        r("conto") = dvRow("conto")
        r("contoesteso") = dvRow("contoesteso")
        If tipoconto = TipoConto.Contabile Then
          r("nome") = dvRow("nome")
        Else
          r("nome") = dvRow("ragionesociale")
        End If

        r("dal") = da
        r("al") = a
        dtmastrino.Rows.Add(r)
        dtdettaglimastrino.Merge(dvdettaglimastrino.ToTable, False, MissingSchemaAction.Ignore)
        ' A VB Dim without an initializer inside a loop keeps its value between passes, so this
        ' index carries on across accounts. It assumes each Merge appends rows in the view's
        ' order.
        Dim r1rowstatus As Integer
        For Each drv As DataRowView In dvdettaglimastrino
          ' For example, dare 100 then avere 30 gives running balances of 100 and 70.
          saldo += (drv("dare") - drv("avere"))
          dtdettaglimastrino.Rows(r1rowstatus)("idmastrino") = r("id")
          dtdettaglimastrino.Rows(r1rowstatus)("saldo") = saldo
          'Se richiesto la logica seguente va a inserire le contropartite dei conti principali (contropartita)
          If IsElaboraControPartite Then
            ' Finds the other lines of the same registration, which are the counter-entries of
            ' this movement.
            Dim Vettoredettagliomastrino = dvdettaglicontomastrino.Table.Select($"IdRegistrazione = {drv("IdRegistrazione")} And Id <> {drv("Id")}")
            Dim dt As New companyDataSet.RegistrazioniContabiliDettagliDataTable
            For Each drontromast In Vettoredettagliomastrino
              dt.ImportRow(drontromast)
            Next
            Dim dtContro As DataTable = dt.DefaultView.ToTable()
            dtControMastrini.Merge(dtContro, False, MissingSchemaAction.Ignore)
            'Spero si faccia prima di AcceptChanges
            Dim vdr() As DataRow = dtControMastrini.Select("", "", DataViewRowState.Added)
            For Each drontromast In vdr
              drontromast("iddettagliomastrino") = dtdettaglimastrino.Rows(r1rowstatus)("id")
            Next
            ' Accepting here ensures that the next Added-state Select returns only the rows from
            ' the following merge.
            dtControMastrini.AcceptChanges()
          End If
          r1rowstatus += 1
        Next
        r("saldo") = saldo
      End If
    Next

    ' The ids are collected first and deleted afterwards, so the loop never changes the collection
    ' it is walking.
    Dim iddettaglimastriniprimadelperiodoselezionato As New ArrayList
    For Each r As DataRow In dtdettaglimastrino.Rows
      If r("dataregistrazione") < da Then
        iddettaglimastriniprimadelperiodoselezionato.Add(r("id"))
      End If
    Next
    ' Find needs the view sorted on the key it searches.
    Dim dvdettaglimastrino1 As DataView = dtdettaglimastrino.DefaultView
    dvdettaglimastrino1.Sort = "id"
    For Each iddettagliomastrino As Integer In iddettaglimastriniprimadelperiodoselezionato
      Dim rowindex As Integer = dvdettaglimastrino1.Find(iddettagliomastrino)
      dvdettaglimastrino1(rowindex).Delete()
    Next
    ' Deleted rows drop out of the default view, so the caller sees only movements from da onward.
    Return dtdettaglimastrino.DefaultView
  End Function

End Class
End Namespace
