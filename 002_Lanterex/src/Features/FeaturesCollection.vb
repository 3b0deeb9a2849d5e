' Builds and holds the program's registry of Feature objects, keyed by each feature's Tag value.
' The constructor first checks that the data provider exists, then creates one instance of every
' feature, grouped by area. Add links each feature back to this collection before storing it.
' Callers then look features up by ExtendedList value through the default property, as
' GiornaleMagazzino does to reach MovimentiMerce.
Option Explicit On
Option Strict On

Imports System.Windows.Forms
Imports Lanterex.Forms


Namespace Features
Public Class FeaturesCollection
    Inherits DictionaryBase

#Region " Costruttore "

    Public Sub New()
        MyBase.New()
        ' Precondition: Tools.GenericTools.DataProvider must be set before this collection is
        ' constructed. Otherwise construction fails with an ApplicationException before any
        ' feature is created.
        If Tools.GenericTools.DataProvider Is Nothing Then
            Throw New ApplicationException("FeaturesCollection|New: DataProvider not set")
        End If

        ' Anagrafiche
        Me.Add(New Fornitori)
        Me.Add(New Clienti)
        Me.Add(New Agenti)
        Me.Add(New CapiArea)
        Me.Add(New Vettori)
        Me.Add(New Marche)
        Me.Add(New Produttori)
        Me.Add(New Colori)
        Me.Add(New Indirizzi)
        Me.Add(New Giacenze)
        Me.Add(New Anagrafiche)
        Me.Add(New AreeGeografiche)

        Me.Add(New CausaliDocumento)
        Me.Add(New CausaliIVA)
        Me.Add(New CategorieAnagrafiche)
        Me.Add(New Nazioni)
        Me.Add(New Pagamenti)
        Me.Add(New ModalitàPagamento)
        Me.Add(New Valute)

        ' Merci e servizi
        Me.Add(New Reparti)
        Me.Add(New CategorieMerceologiche)
        Me.Add(New GruppiMerceologici)
        Me.Add(New Magazzini)
        Me.Add(New Taglie)
        Me.Add(New Articoli)
        Me.Add(New Spese)
        Me.Add(New Modelli)
        Me.Add(New Prestazioni)

        ' Giornale Magazzino
        Me.Add(New CausaliMagazzino)
        Me.Add(New CausaliPrimaNota)
        Me.Add(New DDTFornitori)
        Me.Add(New FattAccFornitori)
        Me.Add(New FattDiffFornitori)
        Me.Add(New FattProfFornitori)
        Me.Add(New NoteCreditoFornitori)
        Me.Add(New NoteDebitoFornitori)
        Me.Add(New PreventiviFornitori)
        Me.Add(New OrdiniFornitori)
        Me.Add(New ListiniFornitori)
        Me.Add(New PrezziAcquisto)
        Me.Add(New FattAccontoFornitori)

        Me.Add(New DDTClienti)
        Me.Add(New ResoClienti)
        Me.Add(New OrdiniClienti)
        Me.Add(New PreventiviClienti)
        Me.Add(New NoteCreditoClienti)
        Me.Add(New NoteDebitoClienti)
        Me.Add(New FattAccClienti)
        Me.Add(New FattAccontoClienti)
        Me.Add(New FattDifClienti)
        Me.Add(New FattProfClienti)
        Me.Add(New FattRicFisClienti)
        Me.Add(New ListiniClienti)
        Me.Add(New PrezziVendita)
        Me.Add(New FattProForma)
        Me.Add(New FatturazioneDDT)

        ' Merce
        Me.Add(New GiornaleMagazzino)
        Me.Add(New MovimentiMerce)
        Me.Add(New Inventari)

        ' Contabilità
        Me.Add(New CausaliContabili)
        Me.Add(New RegistriIva)
        Me.Add(New Conti)
        Me.Add(New BilancioCEE)
        Me.Add(New ModelliContabili)


        ' Archivio
        Me.Add(New RegistrazioniContabili)
        Me.Add(New LibroGiornale)
        Me.Add(New Scadenze)
        Me.Add(New Assegni)
        Me.Add(New ModelliF24)
        Me.Add(New DistinteRiBa)
        Me.Add(New Banche)
        Me.Add(New Partite)
        Me.Add(New Mastrini)

        ' Elaboraziom
        Me.Add(New RegistriIVA_Elaborazione)
        Me.Add(New ChiusuraIVA)
        Me.Add(New Bilanci)
        Me.Add(New ElencoClientiFornitori)
        Me.Add(New Spesometro)

        ' Finanziaria
        Me.Add(New PrimaNota)

        ' ChiusureAnnuali and ImportaDati report the same DataKey as RegistrazioniContabili.
        ' Entries are keyed by Tag, not DataKey, so the three do not collide here.
        Me.Add(New ChiusureAnnuali)

        Me.Add(New Preferenze)
        Me.Add(New Stampe)
        Me.Add(New Utenti)
        Me.Add(New ImportaDati)
        Me.Add(New Statistiche)

    End Sub

#End Region

#Region " Shared "

    ''' <summary>
    ''' Looks a feature up by ExtendedList value, and a missing key yields Nothing rather than an
    ''' exception. The setter inserts or replaces an entry but does not set the FeaturesCollection
    ''' back-reference that Add sets.
    ''' </summary>
    Default Public Property Feature(ByVal Key As ExtendedList) As Feature
        Get
            Return CType(Dictionary.Item(Key), Feature)
        End Get
        Set(ByVal Value As Feature)
            Dictionary.Item(Key) = Value
        End Set
    End Property

    Public Sub Add(ByVal Value As Feature)
        ' The key is Value.Tag, so two features returning the same Tag cannot coexist: the
        ' underlying Dictionary.Add throws ArgumentException on the second one and stops the
        ' constructor.
        Value.FeaturesCollection = Me
        Dictionary.Add(Value.Tag, Value)
    End Sub

    Public ReadOnly Property Keys() As System.Collections.ICollection
        Get
            Return Dictionary.Keys
        End Get
    End Property

    Public ReadOnly Property Values() As System.Collections.ICollection
        Get
            Return Dictionary.Values
        End Get
    End Property

    Public Function Contains(ByVal Key As ExtendedList) As Boolean
        Return Dictionary.Contains(Key)
    End Function

    ''' <summary>
    ''' Keys are matched by their string form, so for enum keys the caller passes the member name;
    ''' for example, "Clienti" removes the entry stored under ExtendedList.Clienti. A name that
    ''' matches nothing leaves the collection unchanged.
    ''' </summary>
    Public Sub Remove(ByVal Key As String)
        For Each k As Object In Dictionary.Keys
            If k.ToString() = Key Then
                ' Leaving the loop right after the removal is required, because continuing to
                ' enumerate Dictionary.Keys after the collection has changed throws
                ' InvalidOperationException.
                Dictionary.Remove(k)
                Exit For
            End If
        Next
    End Sub

#End Region

End Class
End Namespace
