' Builds the two internal balance sheets: the income statement, with costs against revenues, and
' the balance sheet, with assets against liabilities. Figures come from the active company's
' journal, summed per chart-of-accounts entry from 1 January of the chosen year up to a date.
' Elabora fills one shared DataSet table per section through ElaboraSezione and then appends the
' profit or loss rows through ElaboraUtilePerdita. Bilancio pairs two of those tables side by
' side, and Elabora copies the pairs into the detail rows of a given balance record. The section
' properties return filtered views of the same tables, using the detail and selection options
' saved by the last Elabora call.
Imports Lanterex.Data
Namespace Tools.Contabilità
Class Bilanci

  ''' <summary>
  ''' Holds the four section tables for the whole process. Each Elabora run clears and refills them,
  ''' but their relations and expression columns are set up only once.
  ''' </summary>
  Private Shared mDataSet As New DataSet
  Private Shared m_giornale As DataTable
  ''' <summary>
  ''' Sorted by ContoEsteso so that each parent account comes before its sub-accounts, which the
  ''' parent tracking in ElaboraSezione depends on.
  ''' </summary>
  Private Shared m_conti As DataView
  ''' <summary>
  ''' Saved by Elabora and read later by GetDataview and BilancioRows, so the section properties
  ''' reflect the options of the most recent run.
  ''' </summary>
  Private Shared m_dettaglio As Enums.Bilanci.Dettaglio
  Private Shared m_selezione As Enums.Bilanci.Selezione


  Shared Sub New()

    ' The shared constructor runs only once; Elabora takes m_giornale and m_conti again from the
    ' active company on every run.
    If GenericTools.DataProvider.ActiveCompanyId Then
      m_giornale = GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli
      m_conti = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Conti)
      m_conti.Sort = "ContoEsteso"
    End If

    ' All four tables share the BilancioInterno schema, and their names are the keys that
    ' ElaboraSezione, ElaboraUtilePerdita and the properties use to look them up.
    Dim CostiTable As New companyDataSet.BilancioInternoDataTable
    CostiTable.TableName = "Costi"
    mDataSet.Tables.Add(CostiTable)

    Dim RicaviTable As New companyDataSet.BilancioInternoDataTable
    RicaviTable.TableName = "Ricavi"
    mDataSet.Tables.Add(RicaviTable)

    Dim AttivitàTable As New companyDataSet.BilancioInternoDataTable
    AttivitàTable.TableName = "Attività"
    mDataSet.Tables.Add(AttivitàTable)

    Dim PassivitàTable As New companyDataSet.BilancioInternoDataTable
    PassivitàTable.TableName = "Passività"
    mDataSet.Tables.Add(PassivitàTable)

  End Sub

  Friend Shared Sub Elabora(ByVal tipo As Enums.Bilanci.Tipo, _
                            ByVal dettaglio As Enums.Bilanci.Dettaglio, _
                            ByVal selezione As Enums.Bilanci.Selezione, _
                            ByVal finoAl As Date, _
                            ByVal rigaBilancio As DataRowView)

    Cursor.Current = Cursors.WaitCursor

    GenericTools.ShowMessage("Elaborazione bilancio in corso...", GenericTools.MessageType.InfoMessage)

    If GenericTools.Preferenze.AutoRefetch Then
      GenericTools.DataProvider.Refetch()
    End If

    m_dettaglio = dettaglio
    m_selezione = selezione
    ' The journal and the chart of the active company, which may have changed since the last run.
    m_giornale = GenericTools.DataProvider.CompanyDataSet.RegistrazioniContabiliDettagli
    m_conti = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Conti)
    m_conti.Sort = "ContoEsteso"

    Dim TotaleRicavi As Decimal
    Dim TotaleCosti As Decimal

    ' For Stato, liabilities go into TotaleCosti and assets into TotaleRicavi, so the difference
    ' taken by ElaboraUtilePerdita becomes assets minus liabilities. Any other tipo leaves both
    ' totals at zero.
    Select Case tipo
      Case Enums.Bilanci.Tipo.Conti
        TotaleCosti = ElaboraSezione(Enums.PianoDeiConti.Sezione.Costi, finoAl)
        TotaleRicavi = ElaboraSezione(Enums.PianoDeiConti.Sezione.Ricavi, finoAl)
      Case Enums.Bilanci.Tipo.Stato
        TotaleCosti = ElaboraSezione(Enums.PianoDeiConti.Sezione.Passività, finoAl)
        TotaleRicavi = ElaboraSezione(Enums.PianoDeiConti.Sezione.Attività, finoAl)
    End Select

    ' Must run after both sections are filled, because it appends its level-0 rows after each
    ' section's total row. It must also run before Bilancio, which picks those rows up.
    ElaboraUtilePerdita(tipo, TotaleRicavi, TotaleCosti)

    ' Rows added through this child view are linked to rigaBilancio by the
    ' FK_Bilanci_DettagliBilancio relation.
    Dim view As DataView = rigaBilancio.CreateChildView("FK_Bilanci_DettagliBilancio")

    Dim newRow1 As DataRowView

    For Each dbr As companyDataSet.DettagliBilancioRow In Bilancio(tipo)

      newRow1 = view.AddNew
      newRow1.BeginEdit()

      ' A side left empty by BilancioRows, where one column runs longer than the other, is not
      ' copied, so those fields keep their defaults.
      If dbr.Conto1 <> String.Empty Then
        newRow1("Conto1") = dbr.Conto1
        newRow1("Importo1") = dbr.Importo1
      End If

      If dbr.Conto2 <> String.Empty Then
        newRow1("Conto2") = dbr.Conto2
        newRow1("Importo2") = dbr.Importo2
      End If

      newRow1.EndEdit()
    Next

    GenericTools.ShowMessage("Elaborazione del bilancio completata.")

    Cursor.Current = Cursors.Default

  End Sub

  ''' <summary>
  ''' Rebuilds one section table from the chart and the journal and returns the sum of its level-1
  ''' Totale values. For liabilities and revenues this sum already carries the inverted sign.
  ''' </summary>
  Private Shared Function ElaboraSezione(ByVal sezione As Enums.PianoDeiConti.Sezione, ByVal finoAl As Date) As Decimal

    Dim dt As DataTable
    Dim dataInizioEsercio As Date
    Dim Sezionestring As String = ""

    Select Case sezione
      Case Enums.PianoDeiConti.Sezione.Costi
        Sezionestring = "Costi"
        ' Every section starts from 1 January of finoAl's year, so a finoAl of 15 March gives the
        ' period 1 January to 15 March of that year.
        dataInizioEsercio = New Date(finoAl.Year, 1, 1)
      Case Enums.PianoDeiConti.Sezione.Ricavi
        Sezionestring = "Ricavi"
        dataInizioEsercio = New Date(finoAl.Year, 1, 1)
      Case Enums.PianoDeiConti.Sezione.Attività
        Sezionestring = "Attività"
        dataInizioEsercio = New Date(finoAl.Year, 1, 1)
      Case Enums.PianoDeiConti.Sezione.Passività
        Sezionestring = "Passività"
        dataInizioEsercio = New Date(finoAl.Year, 1, 1)
    End Select


    dt = mDataSet.Tables(Sezionestring)

    mDataSet.EnforceConstraints = False
    ' Removes the previous run's rows, including any total, profit and pareggio rows, before the
    ' section is refilled.
    dt.Rows.Clear()

    ' carica i conti della sezione attiva
    Dim conti As DataView = m_conti
    Dim giornale As DataTable = m_giornale
    Dim livello As Integer
    ' Indexed by level from 1 to 5, this holds the Id of the latest row seen at each level, which
    ' is the current ancestor for deeper rows.
    Dim ids(5) As Integer ' memorizza gli id dei conti(ricorsivamente) dei vari livelli
    Dim totale As Object
    Dim filtro As String

    ' legge i conti
    conti.RowFilter = "Sezione = " & CType(sezione, Integer)

    ' legge il giornale
    Dim sommaDoveAvere As String = "Sum(Dare)-Sum(Avere)"

    ' Runs in ContoEsteso order, restricted to this section's accounts by the RowFilter above.
    For Each drv As DataRowView In conti

      Dim newRow As DataRow = dt.NewRow
      Dim nome As String
      Dim TipoConto As Enums.PianoDeiConti.TipoConto

      newRow.BeginEdit()

      livello = CType(drv("Livello"), Integer)
      ' The Id is read before the row is added so that the sub-accounts that follow can store it
      ' as their parent.
      ids(livello) = CType(newRow("Id"), Integer)

      newRow("Livello") = livello

      TipoConto = CType(drv("TipoConto"), Enums.PianoDeiConti.TipoConto)

      ' Conto and Mastro entries match journal rows on the exact account code. Other account types
      ' instead take every journal row whose code starts with this one and whose TipoConto is the
      ' same.
      If TipoConto = Enums.PianoDeiConti.TipoConto.Conto OrElse _
         TipoConto = Enums.PianoDeiConti.TipoConto.Mastro Then

        ' DataColumn expression date literals between # signs are read as month/day/year. Journal
        ' rows whose TipoOperazione is 2 are left out.
        filtro = String.Format("DataRegistrazione >= #{0}# AND DataRegistrazione <= #{1}# AND Conto = '{2}' AND TipoOperazione <> {3}", _
                                Format(dataInizioEsercio, "MM/dd/yyyy"), _
                                Format(finoAl, "MM/dd/yyyy"), _
                                drv("Conto"), _
                                2)

        ' Compute returns DBNull when no journal row matches, which marks the account as unused
        ' with a zero value.
        totale = giornale.Compute(sommaDoveAvere, filtro)

        If totale Is System.DBNull.Value Then
          newRow("Utilizzato") = False
          newRow("Valore") = 0
        Else
          newRow("Utilizzato") = True
          ' Riporta il valore del conto così com'è: dare o avere
          newRow("Valore") = totale
        End If
      Else
        filtro = String.Format("DataRegistrazione >= #{0}# AND DataRegistrazione <= #{1}# AND Conto LIKE '{2}*' AND TipoConto = {4} AND TipoOperazione <> {3}", _
                                Format(dataInizioEsercio, "MM/dd/yyyy"), _
                                Format(finoAl, "MM/dd/yyyy"), _
                                drv("Conto"), _
                                2, _
                                CType(TipoConto, Integer))

        totale = giornale.Compute(sommaDoveAvere, filtro)

        If totale Is System.DBNull.Value Then
          newRow("Utilizzato") = False
          newRow("Valore") = 0
        Else
          newRow("Utilizzato") = True
          ' Riporta il valore del conto così com'è: dare o avere
          newRow("Valore") = totale
        End If

      End If

      ' nell'attributo Conto inserisce anche lo spazio di indentazione relativo al livello
      nome = drv("ContoEsteso") & " " & drv("Nome")

      ' Indentation is two spaces per level: a level-3 name gets six leading spaces, while level 1
      ' gets none and no parent.
      If livello = 2 Then

        ' IdPadre is the direct parent, and IdPadre2, IdPadre3 and IdPadre4 are ancestors two,
        ' three and four levels up. This lets one relation per distance reach every descendant
        ' without recursion.
        newRow("IdPadre") = ids(livello - 1)

        nome = nome.PadLeft(nome.Length + (livello * 2), " "c)

      ElseIf livello = 3 Then

        newRow("IdPadre") = ids(livello - 1)
        newRow("IdPadre2") = ids(livello - 2)

        nome = nome.PadLeft(nome.Length + (livello * 2), " "c)

      ElseIf livello = 4 Then

        newRow("IdPadre") = ids(livello - 1)
        newRow("IdPadre2") = ids(livello - 2)
        newRow("IdPadre3") = ids(livello - 3)

        nome = nome.PadLeft(nome.Length + (livello * 2), " "c)

      ElseIf livello = 5 Then

        newRow("IdPadre") = ids(livello - 1)
        newRow("IdPadre2") = ids(livello - 2)
        newRow("IdPadre3") = ids(livello - 3)
        newRow("IdPadre4") = ids(livello - 4)

        nome = nome.PadLeft(nome.Length + (livello * 2), " "c)

      End If

      newRow("Conto") = nome

      newRow.EndEdit()
      dt.Rows.Add(newRow)

    Next

    ' The relations exist only after the first run on this table. Later runs reuse them, along
    ' with the expressions set below.
    If dt.ChildRelations.Count = 0 Then

      dt.ChildRelations.Add("FK_" & dt.TableName & "_Bilancio_Bilancio", _
                            dt.Columns("Id"), _
                            dt.Columns("IdPadre"))

      dt.ChildRelations.Add("FK_" & dt.TableName & "_Bilancio_Bilancio2", _
                            dt.Columns("Id"), _
                            dt.Columns("IdPadre2"))

      dt.ChildRelations.Add("FK_" & dt.TableName & "_Bilancio_Bilancio3", _
                            dt.Columns("Id"), _
                            dt.Columns("IdPadre3"))

      dt.ChildRelations.Add("FK_" & dt.TableName & "_Bilancio_Bilancio4", _
                            dt.Columns("Id"), _
                            dt.Columns("IdPadre4"))

      ' An account is active if it or any direct child has journal movements in the period.
      dt.Columns("Attivo").Expression = "IIf(Max(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Utilizzato) = True, True, Utilizzato)"

      If sezione = Enums.PianoDeiConti.Sezione.Costi OrElse _
         sezione = Enums.PianoDeiConti.Sezione.Attività Then

        ' Adds the own Valore of every descendant, one relation per distance. A level-2 row sums
        ' its children, grandchildren and great-grandchildren. Using Valore rather than Totale
        ' keeps each amount from being counted twice, and rows of level 0 get 0.
        dt.Columns("TotaleFigli").Expression = "iif(livello = 5, 0, " & _
                                "iif(livello = 4, ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)," & _
                               "iif(livello = 3, " & _
                              "ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                              " + ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0), " & _
                             "iif(livello = 2, " & _
                            "ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                            "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0)" & _
                            "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio3).Valore),0)," & _
                           " iif(livello = 1, " &
                                    " ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio3).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio4).Valore),0),0)" & _
                                  ")" & _
                                ")" & _
                               ")" & _
                            ")"


        ' Costs and assets keep the Dare minus Avere sign: 80 of own movements plus 20 from
        ' sub-accounts gives a Totale of 100.
        dt.Columns("Totale").Expression = "Valore + TotaleFigli"
      Else
        ' le passività e i ricavi hanno segno opposto
        dt.Columns("TotaleFigli").Expression = "iif(livello = 5, 0, " & _
                                "iif(livello = 4, ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)," & _
                               "iif(livello = 3, " & _
                              "ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                              " + ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0), " & _
                             "iif(livello = 2, " & _
                            "ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                            "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0)" & _
                            "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio3).Valore),0)," & _
                           " iif(livello = 1, " &
                                    " ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio2).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio3).Valore),0)" & _
                                    "+ISNULL(Sum(Child(fk_" & dt.TableName & "_Bilancio_Bilancio4).Valore),0),0)" & _
                                  ")" & _
                                ")" & _
                               ")" & _
                            ")"

        ' Here a Valore of -100, meaning credits exceed debits, becomes a Totale of 100, so these
        ' sections show positive figures as well.
        dt.Columns("Totale").Expression = "(valore + totalefigli)*-1"
      End If

    End If

    ' calcola il totale della sezione
    Dim T As Decimal
    ' Only level-1 rows are summed, because their Totale already includes every descendant.
    For Each dr As DataRow In dt.Select("Livello = 1")
      T += dr("Totale")
    Next

    Dim totaleRow As DataRow = dt.NewRow

    totaleRow("Conto") = "Totale " & Sezionestring
    totaleRow("Livello") = 0
    totaleRow("Utilizzato") = True
    ' The stored value is chosen so that the level-0 Totale expression gives back T. For Ricavi
    ' with T of 500, Valore is -500 and Totale is (-500 + 0) * -1 = 500.
    If sezione = Enums.PianoDeiConti.Sezione.Costi OrElse _
       sezione = Enums.PianoDeiConti.Sezione.Attività Then
      totaleRow("Valore") = T
    Else
      totaleRow("Valore") = T * -1
    End If

    dt.Rows.Add(totaleRow)

    mDataSet.EnforceConstraints = False

    Return T

  End Function

  ''' <summary>
  ''' Adds the profit or loss row, plus a balancing total, to the side of the statement with the
  ''' smaller total. The Valore signs are set so that the target table's Totale expression shows the
  ''' intended amount.
  ''' </summary>
  Private Shared Sub ElaboraUtilePerdita(ByVal tipo As Enums.Bilanci.Tipo, _
                                         ByVal totaleRicaviAttività As Decimal, _
                                         ByVal totaleCostiPassività As Decimal)

    Dim newRow As DataRow
    ' With revenues of 1000 and costs of 800, valore is 200, so a profit row of 200 and a pareggio
    ' row of 1000 go to Costi.
    Dim valore As Decimal = totaleRicaviAttività - totaleCostiPassività

    If tipo = Enums.Bilanci.Tipo.Conti Then
      If valore >= 0 Then

        newRow = mDataSet.Tables("Costi").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Utile d'esercizio"
        newRow("Valore") = valore
        mDataSet.Tables("Costi").Rows.Add(newRow)

        newRow = mDataSet.Tables("Costi").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Totale a pareggio"
        newRow("Valore") = totaleRicaviAttività
        mDataSet.Tables("Costi").Rows.Add(newRow)
      Else

        newRow = mDataSet.Tables("Ricavi").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Perdita d'esercizio"
        newRow("Valore") = valore * -1
        mDataSet.Tables("Ricavi").Rows.Add(newRow)

        newRow = mDataSet.Tables("Ricavi").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Totale a pareggio"
        ' Ricavi negates Totale, so a Valore of -800 is shown as a Totale of 800, matching the
        ' cost side.
        newRow("Valore") = totaleCostiPassività * -1
        mDataSet.Tables("Ricavi").Rows.Add(newRow)
      End If
    ElseIf tipo = Enums.Bilanci.Tipo.Stato Then
      ' STATO PATRIMONIALE
      If valore >= 0 Then
        newRow = mDataSet.Tables("Passività").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Utile d'esercizio"
        ' Passività also negates Totale: an asset surplus of 200 is stored as -200 and shown as
        ' 200.
        newRow("Valore") = valore * -1
        mDataSet.Tables("Passività").Rows.Add(newRow)

        newRow = mDataSet.Tables("Passività").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Totale a pareggio"
        newRow("Valore") = totaleRicaviAttività * -1
        mDataSet.Tables("Passività").Rows.Add(newRow)

      Else

        newRow = mDataSet.Tables("Attività").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Perdita d'esercizio"
        newRow("Valore") = valore
        mDataSet.Tables("Attività").Rows.Add(newRow)

        newRow = mDataSet.Tables("Attività").NewRow

        newRow("Livello") = 0
        newRow("Utilizzato") = True
        newRow("Conto") = "Totale a pareggio"
        newRow("Valore") = totaleCostiPassività
        mDataSet.Tables("Attività").Rows.Add(newRow)

      End If
    End If

  End Sub

  Friend Shared ReadOnly Property Costi() As DataView
    Get
      Return GetDataview(mDataSet.Tables("Costi"))
    End Get
  End Property

  Friend Shared ReadOnly Property Ricavi() As DataView
    Get
      Return GetDataview(mDataSet.Tables("Ricavi"))
    End Get
  End Property

  Friend Shared ReadOnly Property Attività() As DataView
    Get
      Return GetDataview(mDataSet.Tables("Attività"))
    End Get
  End Property

  Friend Shared ReadOnly Property Passività() As DataView
    Get
      Return GetDataview(mDataSet.Tables("Passività"))
    End Get
  End Property

  ''' <summary>
  ''' Returns the table's DefaultView, so each call resets the RowFilter of the one view object
  ''' shared by every caller of that table.
  ''' </summary>
  Private Shared Function GetDataview(ByRef table As DataTable) As DataView

    Dim filter As String = ""


    If m_selezione = Enums.Bilanci.Selezione.Attivi Then
      filter = "Attivo = True"
    Else
      filter = ""
    End If

    If m_dettaglio = Enums.Bilanci.Dettaglio.Sintetico Then
      If filter <> "" Then
        filter &= " AND "
      End If
      ' AND binds tighter than OR, so level-0 rows pass even when only active rows are selected.
      filter &= "Livello = 1 OR Livello = 0"
    End If

    Dim DV As DataView = table.DefaultView
    DV.RowFilter = filter

    Return DV

  End Function

  ''' <summary>
  ''' Costs and assets fill the left column and revenues and liabilities the right. Any other tipo
  ''' returns Nothing.
  ''' </summary>
  Friend Shared Function Bilancio(ByVal tipo As Enums.Bilanci.Tipo) As companyDataSet.DettagliBilancioRow()

    Dim table1 As DataTable
    Dim table2 As DataTable

    If tipo = Enums.Bilanci.Tipo.Conti Then
      table1 = mDataSet.Tables("Costi")
      table2 = mDataSet.Tables("Ricavi")
      Return BilancioRows(table1, table2)
    ElseIf tipo = Enums.Bilanci.Tipo.Stato Then
      table2 = mDataSet.Tables("Attività")
      table1 = mDataSet.Tables("Passività")
      Return BilancioRows(table2, table1)
    End If

    Return Nothing

  End Function

  ''' <summary>
  ''' Lays two section tables out as paired rows. Account rows come first, with row i holding the
  ''' i-th left and right entries. The level-0 rows of both tables follow, lined up from the first
  ''' left level-0 row.
  ''' </summary>
  Private Shared Function BilancioRows(ByRef table1 As DataTable, ByRef table2 As DataTable) As companyDataSet.DettagliBilancioRow()

    Dim Bilancio As New companyDataSet.DettagliBilancioDataTable
    Dim filter As String


    If m_selezione = Enums.Bilanci.Selezione.Attivi Then
      filter = "Attivo = True"
    Else
      filter = ""
    End If

    If filter <> "" Then
      filter &= " AND "
    End If

    If m_dettaglio = Enums.Bilanci.Dettaglio.Sintetico Then
      filter &= "Livello = 1"
    Else
      ' Level-0 rows are excluded here so they can be placed after all account rows.
      filter &= "Livello > 0"
    End If

    Dim r As DataRow
    Dim dove As Integer
    Dim firstRow As Integer

    ' Rows are taken in Id order. With 3 left rows and 5 right rows, rows 0 to 2 get both sides
    ' and rows 3 and 4 only the right side.
    For Each br As companyDataSet.BilancioInternoRow In table1.Select(filter, "Id")
      r = Bilancio.NewRow
      r("Conto1") = br.Conto
      r("Importo1") = br.Totale
      Bilancio.Rows.Add(r)
    Next

    ' Marks the rows as unchanged, so that only rows created in the next loop are still Detached.
    Bilancio.AcceptChanges()

    dove = 0

    For Each br As companyDataSet.BilancioInternoRow In table2.Select(filter, "Id")

      ' Reuses an existing row while the left column reaches this far, otherwise starts a new one.
      If dove <= Bilancio.Rows.Count - 1 Then
        r = Bilancio.Rows(dove)
      Else
        r = Bilancio.NewRow
      End If

      r("Conto2") = br.Conto
      r("Importo2") = br.Totale

      ' A row taken from the table is already attached; only a newly created row needs adding.
      If r.RowState = DataRowState.Detached Then
        Bilancio.Rows.Add(r)
      End If

      dove += 1

    Next

    Bilancio.AcceptChanges()

    ' The left table always holds at least its total row from ElaboraSezione, so this is set by
    ' the loop below before the right level-0 rows use it.
    firstRow = -1

    For Each brw As companyDataSet.BilancioInternoRow In table1.Select("Livello = 0")
      r = Bilancio.NewRow
      r("Conto1") = brw.Conto
      r("Importo1") = brw.Totale
      Bilancio.Rows.Add(r)
      If firstRow = -1 Then
        firstRow = Bilancio.Rows.Count - 1
      End If
    Next

    Bilancio.AcceptChanges()

    ' Right-side totals start on the same row as the left-side totals, so the two section totals
    ' end up side by side.
    dove = firstRow

    For Each brw As companyDataSet.BilancioInternoRow In table2.Select("Livello = 0")

      If dove <= Bilancio.Rows.Count - 1 Then
        r = Bilancio.Rows(dove)
      Else
        r = Bilancio.NewRow
      End If

      r("Conto2") = brw.Conto
      r("Importo2") = brw.Totale

      If r.RowState = DataRowState.Detached Then
        Bilancio.Rows.Add(r)
      End If

      dove += 1

    Next

    Bilancio.AcceptChanges()

    ' Select with no arguments returns every row as an array, which is cast to the typed row array
    ' that Elabora iterates over.
    Return CType(Bilancio.Select(), companyDataSet.DettagliBilancioRow())

  End Function

End Class
End Namespace
