' My.Resources of part 002 (written for it from its callers): the messages its features show and the images of
' the features (blank 16x16 placeholders).
Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Lanterex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property FeatureDeleteFailedDescription() As String
            Get
                Return ResourceManager.GetString("FeatureDeleteFailedDescription", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FeatureDeleteFailedTitle() As String
            Get
                Return ResourceManager.GetString("FeatureDeleteFailedTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property IndirizzoPredefinitoVuoto() As String
            Get
                Return ResourceManager.GetString("IndirizzoPredefinitoVuoto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Anagrafiche() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Anagrafiche", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Articoli() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Articoli", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Assegni() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Assegni", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Banche() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Banche", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bilanci() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bilanci", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ChiusureAnnuali() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ChiusureAnnuali", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DDT() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DDT", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DDTFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DDTFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ElencoClientiFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ElencoClientiFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaAccompagnatoria() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaAccompagnatoria", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaAccompagnatoriaFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaAccompagnatoriaFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaAcconto() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaAcconto", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaAccontoFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaAccontoFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaDifferita() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaDifferita", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaDifferitaFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaDifferitaFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaProfessionisti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaProfessionisti", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturaProfessionistiFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturaProfessionistiFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property FatturazioneDDT() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("FatturazioneDDT", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Giacenze() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Giacenze", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property GiornaleMagazzino() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GiornaleMagazzino", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Importa() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Importa", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inventari() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Inventari", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LibroGiornale() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LibroGiornale", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListiniClienti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ListiniClienti", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListiniFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ListiniFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Magazzini() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Magazzini", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Mastrini() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Mastrini", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MovimentiMerce() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("MovimentiMerce", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotaCredito() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NotaCredito", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotaCreditoFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NotaCreditoFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotaDebito() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NotaDebito", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NotaDebitoFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NotaDebitoFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ordine() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Ordine", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OrdineFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("OrdineFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pagamenti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Pagamenti", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preferenze() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Preferenze", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Preventivo() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Preventivo", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PreventivoFornitori() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PreventivoFornitori", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrezziAcquisto() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrezziAcquisto", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrezziVendita() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrezziVendita", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrimaNota() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrimaNota", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RegistrazioniContabili() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RegistrazioniContabili", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RicevutaFiscale() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RicevutaFiscale", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Scadenze() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Scadenze", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Stampe() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Stampe", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Statistiche() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Statistiche", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Utenti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Utenti", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Valute() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Valute", resourceCulture), Global.System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
