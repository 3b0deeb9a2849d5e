' Keeps one RiBa slip in shared state. Detail rows are copied from selected due items into a
' company-dataset table, and AccorpaRiBa can rebuild a second table in which rows with the same
' Accorpamento key are merged. The count and total fields are kept by hand as rows are added,
' merged, deleted or rejected, so every path that changes a table must also update them. Distinte
' returns whichever table IsAccorpamento selects. SaveScadenze writes the slip id back to the
' matching Scadenze rows and clears it for rows deleted from the slip.
Namespace Tools.Contabilità
Friend Class DistinteRiBa
    Private Shared mDistinte, mAcc As DataTable
    Private Shared mIsAccorpamento As Boolean = False
    Private Shared mNumeroDisposizioni As Integer
    Private Shared mTotaleDistinta As Decimal
    ''' <summary>
    ''' Set by Delete and cleared by ClearRiBa, Reject and by turning merging off; while it is set,
    ''' turning merging off keeps the current count instead of recounting.
    ''' </summary>
    Private Shared mIsDeleted As Boolean
    Private Shared mId As Integer

    Shared Sub New()
        ' Both fields point at the company dataset's own tables, so clearing or editing them here
        ' changes those tables.
        If mDistinte Is Nothing Then mDistinte = GenericTools.DataProvider.CompanyDataSet.DettagliDistintaRiBa
        If mAcc Is Nothing Then mAcc = GenericTools.DataProvider.CompanyDataSet.DettagliAccorpatiDistintaRiBa
    End Sub

    Public Shared Property IdRiBa() As Integer
        Get
            Return mId
        End Get
        Set(ByVal Value As Integer)
            mId = Value
        End Set
    End Property

    Public Shared Property IsAccorpamento() As Boolean
        Get
            Return mIsAccorpamento
        End Get
        Set(ByVal Value As Boolean)
            ' Turning merging off recounts the detail rows not marked Deleted, which replaces the
            ' group count that AccorpaRiBa left; mTotaleDistinta is left unchanged.
            If Value Then
                mIsAccorpamento = Value
            Else
                mIsAccorpamento = Value
                If Not mIsDeleted Then
                    mNumeroDisposizioni = mDistinte.Rows.Count
                    Dim Riga As DataRow
                    For Each Riga In mDistinte.Rows
                        If Riga.RowState = DataRowState.Deleted Then
                            mNumeroDisposizioni -= 1
                        End If
                    Next
                End If
                mIsDeleted = False
            End If
        End Set
    End Property

    Public Shared Property NumeroDisposizioni() As Integer
        Get
            Return mNumeroDisposizioni
        End Get
        Set(ByVal Value As Integer)
            mNumeroDisposizioni = Value
        End Set
    End Property

    Public Shared Property TotaleDistinta() As Decimal
        Get
            Return mTotaleDistinta
        End Get
        Set(ByVal Value As Decimal)
            mTotaleDistinta = Value
        End Set
    End Property

    ''' <summary>
    ''' Empties both tables; the count and total fields are not reset here.
    ''' </summary>
    Public Shared Sub ClearRiBa()
        mDistinte.Clear()
        mAcc.Clear()
        mIsDeleted = False
    End Sub
    Public Shared ReadOnly Property Distinte() As DataView
        Get
            ' The sort, by due date and then the customer name column, is set again on every read
            ' because Delete and AccorpaRiBa change the same default views to sort by Id or by
            ' Accorpamento.
            If IsAccorpamento Then
                mAcc.DefaultView.Sort = "DataScadenza, Anagrafica.RagioneSociale1"
                Return mAcc.DefaultView
            Else
                mDistinte.DefaultView.Sort = "DataScadenza, Anagrafica.RagioneSociale1"
                Return mDistinte.DefaultView
            End If
        End Get
    End Property
    ''' <summary>
    ''' A Nothing row empties the detail table; any other row is copied through FillRow, which also
    ''' adds its signed amount to the total.
    ''' </summary>
    Public Shared Sub FillRiBa(ByVal row As DataRowView)
        If row Is Nothing Then
            mDistinte.Clear()
        Else
            Dim newrow As DataRow
            newrow = mDistinte.NewRow
            newrow.BeginEdit()
            FillRow(newrow, row, False)
            newrow.EndEdit()
            mDistinte.Rows.Add(newrow)
            mNumeroDisposizioni += 1
        End If
    End Sub
    Public Shared Sub Reject()
        ' RejectChanges brings back rows deleted since the last Accept and drops rows added since
        ' then, so the count and total are rebuilt from what remains; e.g. rows of 100 and -30
        ' give a count of 2 and a total of 70.
        mDistinte.RejectChanges()
        mNumeroDisposizioni = mDistinte.Rows.Count
        mTotaleDistinta = 0D
        For Each Riga As DataRow In mDistinte.Rows
            mTotaleDistinta += Riga("Importo")
        Next
        mIsDeleted = False
    End Sub
    Public Shared Sub Accept()
        ' Deleted rows disappear for good here, so SaveScadenze has to run first if they are to be
        ' released.
        mDistinte.AcceptChanges()
    End Sub
    ''' <summary>
    ''' Rows marked Deleted are read through their original values and release their Scadenze row by
    ''' setting IdDistinta to null; the current rows then receive the given id. Sorting the Scadenze
    ''' view by Id lets Find look rows up by key.
    ''' </summary>
    Public Shared Sub SaveScadenze(ByVal id As Integer)
        Dim dw As DataView = mDistinte.DefaultView
        dw.RowStateFilter = DataViewRowState.Deleted
        Dim scaamica As DataView = GenericTools.DataProvider.GetData(Lanterex.Data.DataProvider.DataKeys.Scadenze)
        scaamica.Sort = "Id"

        SetIdDistinta(dw, scaamica, True)
        dw.RowStateFilter = DataViewRowState.CurrentRows

        SetIdDistinta(dw, scaamica, False, id)
    End Sub

    Private Shared Sub SetIdDistinta(ByVal dw As DataView, ByVal scaamica As DataView, ByVal Null As Boolean, Optional ByVal id As Integer = 0)
        Dim pos As Integer
        ' Null chooses between clearing and assigning id; items with no matching Scadenze row are
        ' skipped.
        For Each r As DataRowView In dw
            pos = scaamica.Find(r("Id"))
            If pos <> -1 Then
                scaamica(pos).BeginEdit()
                If Null Then
                    scaamica(pos)("IdDistinta") = DBNull.Value
                Else
                    scaamica(pos)("IdDistinta") = id
                End If
                scaamica(pos).EndEdit()
            End If
        Next
    End Sub

    Public Shared Sub AccorpaRiBa()
        ' Walks the detail rows sorted by Accorpamento so that equal keys sit next to each other;
        ' each new key adds a merged row, and each repeat adds its amount and document reference
        ' to the last row added. Count and total start at zero and end as the number of groups and
        ' the sum of all amounts.
        Dim dwDistint As DataView = mDistinte.DefaultView
        Dim newrow As DataRow
        Dim i As Integer
        Dim str As String = ""
        mNumeroDisposizioni = 0
        mTotaleDistinta = 0D
        mAcc.Clear()
        dwDistint.Sort = "Accorpamento"
        For Each r As DataRowView In dwDistint
            ' i equals the number of merged rows, so i - 1 is the row just added; e.g. keys A, A,
            ' B: the first A adds row 0 (i=1), the second updates row 0 and leaves i at 1, and B
            ' adds row 1 (i=2).
            If i > 0 AndAlso r("Accorpamento") = str Then
                i -= 1
                mAcc.Rows(i).BeginEdit()
                mAcc.Rows(i)("Importo") += r("Importo")
                mTotaleDistinta += r("Importo")
                mAcc.Rows(i)("Descrizione") &= " Doc N " & r("DocumentoNumero") & " del " & String.Format("{0:dd/MM/yyyy}", r("documentodata"))
                mAcc.Rows(i).EndEdit()
            Else
                newrow = mAcc.NewRow
                newrow.BeginEdit()
                FillRow(newrow, r, True)
                newrow.EndEdit()
                mAcc.Rows.Add(newrow)
                mNumeroDisposizioni += 1
            End If
            str = r("Accorpamento")
            i += 1
        Next
    End Sub
    ''' <summary>
    ''' Copies the fields of one item into a new row and adds the stored amount to mTotaleDistinta.
    ''' </summary>
    Private Shared Sub FillRow(ByVal newrow As DataRow, ByVal r As DataRowView, ByVal IsAccorpata As Boolean)
        newrow("Id") = r("Id")
        newrow("IdDistinta") = DistinteRiBa.IdRiBa
        newrow("Intestazione") = r("Intestazione")
        newrow("DataScadenza") = r("DataScadenza")
        Dim sng As Double
        ' Merged rows copy detail amounts that are already signed; for detail rows TipoScadenza 1
        ' keeps the amount, 2 negates it (150 is stored as -150 and lowers the total by 150), and
        ' any other type stores 0.
        If IsAccorpata Then
            sng = r("Importo")
        ElseIf r("TipoScadenza") = 1S Then
            sng = r("Importo")
        ElseIf r("TipoScadenza") = 2S Then
            sng = r("Importo") * -1
        End If
        newrow("Importo") = sng
        newrow("IdDocumento") = r("IdDocumento")
        newrow("Accorpamento") = r("Accorpamento")
        newrow("DocumentoNumeroParteNumerica") = r("DocumentoNumeroParteNumerica")
        newrow("DocumentoNumeroParteTesto") = r("DocumentoNumeroParteTesto")
        newrow("documentodata") = r("documentodata")
        newrow("IdAnagrafica") = r("IdAnagrafica")
        newrow("DataPagamento") = r("DataPagamento")
        newrow("DocumentoNumero") = r("DocumentoNumero")
        newrow("Descrizione") = "Doc N " & r("DocumentoNumero") & " del " & String.Format("{0:dd/MM/yyyy}", r("documentodata"))
        newrow("Note") = r("Note")
        newrow("PartitaNumero") = r("PartitaNumero")
        newrow("PartitaAnno") = r("PartitaAnno")
        mTotaleDistinta += sng
    End Sub

    Public Shared Sub Delete(ByVal id As Integer)
        ' Always searches the detail table, whatever IsAccorpamento says. The row is only marked
        ' Deleted until Accept or Reject, and the flag makes turning merging off keep this count.
        ' An unknown id changes nothing.
        Dim dw As DataView = mDistinte.DefaultView
        dw.Sort = "Id"
        Dim r As Integer
        r = dw.Find(id)
        If r <> -1 Then
            mTotaleDistinta -= dw(r)("Importo")
            mNumeroDisposizioni -= 1
            dw(r).Delete()
            mIsDeleted = True
        End If
    End Sub
End Class
End Namespace
