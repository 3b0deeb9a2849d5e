' Manages accounting entries: it guards deletion of entries from closed years, fills in defaults
' for new entries, and hands out the next entry number and the next VAT protocol number. Delete
' asks MatchAnno whether the entry's date falls in an open year, and asks the user before deleting
' an entry from a closed year. NewRow calls GetNextNumeroRegistrazione to number the entry within
' its year. Both numbering functions compute Max+1 over the whole table behind the data view, and
' both throw when no data source is set.
Imports Lanterex.Extensions
Imports Lanterex.Data
Imports Lanterex.Tools
Imports Lanterex.vb.Tools
Imports Lanterex.vb.Core
Imports Lanterex.Forms.DataForms
Imports Lanterex.Forms.DataControls

Namespace Features
Friend Class RegistrazioniContabili
    Inherits Feature
    Public Overrides Function Delete(row As DataRowView) As DeleteResult
        ' A closed year is any year before Tools.GenericTools.Preferenze.AnnoContabile. No is the default button, so
        ' pressing Enter cancels the deletion.
        If MatchAnno(row) = False Then
            ' Only an explicit Yes continues; No shows a notice and returns NotDeleted without
            ' touching the row.
            If MessageBox.Show($"Si sta cercando di eliminare una Registrazione relativa a un anno già chiuso contabilmente ({CDate(row("Data")).Year.ToString}). Cancellare comunque la registrazione contabile (sconsigliato)?", "Attenzione!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                MessageBox.Show("Cancellazione annullata.", "Cancellazione annullata", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return DeleteResult.NotDeleted
            End If
        End If
        ' Entries in an open year, and closed-year entries the user has confirmed, go to the base
        ' deletion.
        Return MyBase.Delete(row)
    End Function

    Public Overrides ReadOnly Property Image As Drawing.Image
        Get
            Return My.Resources.RegistrazioniContabili
        End Get
    End Property

    Public Overrides ReadOnly Property DataKey As DataProvider.DataKeys
        Get
            Return DataProvider.DataKeys.RegistrazioniContabili
        End Get
    End Property

    Public Overrides ReadOnly Property Name As String
        Get
            Return "Registrazioni contabili"
        End Get
    End Property

    Public Overrides ReadOnly Property Tag As ExtendedList
        Get
            Return ExtendedList.TAG_RegistrazioniContabili
        End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder As ApplicationFolders
        Get
            Return ApplicationFolders.Contabilità
        End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
        Get
            If MyBase.EditControl Is Nothing Then
                ' The control is built on first read and reused afterwards.
                DataControl = New RegistrazioneContabileDataControl
            End If
            Return (MyBase.EditControl)
        End Get
    End Property

    Public Overrides Sub Edit(row As DataRowView, Optional templateMode As TemplateEditMode = TemplateEditMode.None, Optional AllowAddNew As Boolean = True, Optional AllowDelete As Boolean = True)
        ' The entry form is created once and reused for every later edit.
        If DataForm Is Nothing Then DataForm = New RegistrazioneContabileDataForm
        MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
    End Sub


    Public Function GetNextNumeroRegistrazione(dataRegistrazione As Date) As Integer
        If DataSource IsNot Nothing Then
            Dim filter As String
            Dim obj As Object

            ' The year of the given date is turned into month/day literal strings, so a date in
            ' year Y gives the filter "Data >=#01/01/Y# AND Data <= #12/31/Y#".
            Dim DataIniziale As String = "01/01/" & Format(dataRegistrazione, "yyyy")
            Dim DataFinale As String = "12/31/" & Format(dataRegistrazione, "yyyy")

            filter = String.Format("Data >=#{0}# AND Data <= #{1}#", DataIniziale, DataFinale)

            ' Compute runs on the DataTable rather than the view, so the view's own RowFilter does
            ' not narrow it. If the highest number in that year is 17, the result is 18.
            obj = DirectCast(DataSource, DataView).Table.Compute("Max(NumeroRegistrazione)+1", filter)

            ' With no entry in that year, Max yields DBNull and 1 is returned.
            If obj IsNot DBNull.Value Then
                Return CType(obj, Integer)
            Else
                Return 1
            End If
        Else
            ' Without a data source the number cannot be computed, so an ApplicationException is
            ' raised.
            Throw New ApplicationException("Features|RegistrazioniContabili|GetNextNumeroRegistrazione: DataSource property not set or not available")
        End If
    End Function

    Public Function GetNextProtocollo(DataInizio As String, DataFine As String, IdRegistroIVA As Integer) As Integer
        If DataSource IsNot Nothing Then
            Dim filter As String
            Dim obj As Object

            ' DataInizio and DataFine are placed between # marks unchanged, so they must already
            ' be in a form the DataTable expression parser reads as dates. Numbering is per VAT
            ' register: if register 3 has 5 as its highest protocol in the range, it gets 6.
            filter = String.Format("Data >=#{0}# AND Data <= #{1}# AND IdRegistroIVA = {2}", DataInizio, DataFine, IdRegistroIVA)

            obj = DirectCast(DataSource, DataView).Table.Compute("Max(Protocollo)+1", filter)

            ' When a register has no protocol yet in that range, Max yields DBNull and numbering
            ' starts at 1.
            If obj IsNot DBNull.Value Then
                Return CType(obj, Integer)
            Else
                Return 1
            End If
        Else
            Throw New ApplicationException("Features|RegistrazioniContabili|GetNextProtocollo: DataSource property not set or not available")
        End If
    End Function

    Public Overrides Function NewRow() As System.Data.DataRowView
        Dim objRow As DataRowView
        objRow = MyBase.NewRowCreate
        ' The registration date and the competence date both start as today, and the entry number
        ' is the next free one in the current year.
        objRow("Data") = Now.Date
        objRow("DataCompetenza") = objRow("Data")
        objRow("NumeroRegistrazione") = GetNextNumeroRegistrazione(Now.Date)
        objRow("TipoRegistrazione") = Enums.RegistrazioniContabili.Tipo.FatturaVendita
        ' A new entry starts with no VAT register.
        objRow("IdRegistroIVA") = DBNull.Value
        objRow("TipoOperazione") = Enums.RegistrazioniContabili.Operazione.OrdinariaAltresi
        objRow("SegnoIVA") = Enums.RegistrazioniContabili.SegnoIVA.IVAInDetrazione
        Return MyBase.NewRowEndEdit(objRow)
    End Function

    Public Overrides ReadOnly Property Shortcut As Shortcut
        Get
            Return Shortcut.CtrlR
        End Get
    End Property

    ''' <summary>
    ''' Returns False only when a closed-year preference is set and the row's Data falls in an
    ''' earlier year; a missing preference or a null Data counts as a match. For a preference year
    ''' of Y, a row dated in Y-1 returns False and a row dated in Y returns True.
    ''' </summary>
    Friend Function MatchAnno(ByRef row As DataRowView) As Boolean
        Dim versioneRiga As DataRowVersion
        ' Versione da valutare: la proposta (current)
        With row.Row
            If .RowState = DataRowState.Added Then
                versioneRiga = DataRowVersion.Default
            Else
                versioneRiga = DataRowVersion.Current
            End If

            If Not Tools.GenericTools.Preferenze.IsAnnoContabileNull Then
                Dim valoreData As Object
                ' Leggi il valore della colonna Data
                valoreData = .Item("Data", versioneRiga)
                ' Se non è nullo, controlla la data
                If valoreData IsNot DBNull.Value Then
                    If CDate(valoreData).Year < Tools.GenericTools.Preferenze.AnnoContabile Then
                        Return False
                    End If

                End If

                Return True
                End If
        End With

        Return True
    End Function


    Friend Overrides ReadOnly Property QuickProperties As Hashtable
        Get
            ' The collection is built once on first read and cached in mQuickProperties. Its keys
            ' match the first name passed to each QuickProperty.
            If mQuickProperties Is Nothing Then
                mQuickProperties = New Hashtable

                mQuickProperties.Add("Data", New QuickProperty("Data"))
                mQuickProperties.Add("TipoRegistrazione", New QuickProperty("TipoRegistrazione"))
                mQuickProperties.Add("IdAnagrafica", New QuickProperty("IdAnagrafica", Nothing, "RagioneSociale1", "RagioneSociale"))
            End If

            Return mQuickProperties
        End Get
    End Property


End Class
End Namespace
