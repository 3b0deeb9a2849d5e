' Defines the fixed list of pension funds, each a code and a name, used by the electronic invoice
' tools. CassaPrevidenziale is a plain pair of values. CassePrevidenziali fills itself in its
' constructor with codes TC01 to TC22 in order, then offers typed access by position and lookup by
' name or by instance. Only Option Explicit is on, so the name lookup relies on late binding.
Option Explicit On

Namespace Tools.FatturaElettronica

    Public Class CassaPrevidenziale

#Region " Costruttori "

        ''' <summary>
        ''' Arguments come code first, name second, while the properties are assigned in the
        ''' opposite order. Swapping the arguments at a call site stores the name as the code
        ''' without any error.
        ''' </summary>
        Public Sub New(ByVal codice As String, ByVal nome As String)
            Me.Nome = nome
            Me.Codice = codice
        End Sub

#End Region

#Region " Properties "

        Private _nome As String
        Public Property Nome() As String
            Get
                Return _nome
            End Get
            Set(ByVal value As String)
                _nome = value
            End Set
        End Property

        Public _codice As String
        Public Property Codice() As String
            Get
                Return _codice
            End Get
            Set(ByVal value As String)
                _codice = value
            End Set
        End Property

#End Region

    End Class

    Public Class CassePrevidenziali
        Inherits System.Collections.CollectionBase

#Region " Costruttore "
        ''' <summary>
        ''' Entries are stored in code order, so position k holds code TC(k+1): Item(0) is TC01 and
        ''' Item(21) is TC22, the last of 22 entries.
        ''' </summary>
        Public Sub New()
            Me.InnerList.Add(New CassaPrevidenziale("TC01", "Cassa avvocati e procuratori legali"))
            Me.InnerList.Add(New CassaPrevidenziale("TC02", "Cassa dottori commercialisti"))
            Me.InnerList.Add(New CassaPrevidenziale("TC03", "Cassa geometri"))
            Me.InnerList.Add(New CassaPrevidenziale("TC04", "Cassa ingegneri e architetti"))
            Me.InnerList.Add(New CassaPrevidenziale("TC05", "Cassa notariato"))
            Me.InnerList.Add(New CassaPrevidenziale("TC06", "Cassa ragionieri e periti commerciali"))
            Me.InnerList.Add(New CassaPrevidenziale("TC07", "ENASARCO"))
            Me.InnerList.Add(New CassaPrevidenziale("TC08", "ENPACL"))
            Me.InnerList.Add(New CassaPrevidenziale("TC09", "ENPAM"))
            Me.InnerList.Add(New CassaPrevidenziale("TC10", "ENPAF"))
            Me.InnerList.Add(New CassaPrevidenziale("TC11", "ENPAV"))
            Me.InnerList.Add(New CassaPrevidenziale("TC12", "ENPAIA"))
            Me.InnerList.Add(New CassaPrevidenziale("TC13", "Cassa imprese di spedizione e agenzie marittime"))
            Me.InnerList.Add(New CassaPrevidenziale("TC14", "INPGI"))
            Me.InnerList.Add(New CassaPrevidenziale("TC15", "ONAOSI"))
            Me.InnerList.Add(New CassaPrevidenziale("TC16", "CASAGIT"))
            Me.InnerList.Add(New CassaPrevidenziale("TC17", "EPPI"))
            Me.InnerList.Add(New CassaPrevidenziale("TC18", "EPAP"))
            Me.InnerList.Add(New CassaPrevidenziale("TC19", "ENPAB"))
            Me.InnerList.Add(New CassaPrevidenziale("TC20", "ENPAPI"))
            Me.InnerList.Add(New CassaPrevidenziale("TC21", "ENPAP"))
            Me.InnerList.Add(New CassaPrevidenziale("TC22", "INPS"))
        End Sub
#End Region

#Region " Metodi Collection "
        Default Public Overloads ReadOnly Property Item(ByVal index As Integer) As CassaPrevidenziale
            Get
                Return CType(Me.InnerList.Item(index), CassaPrevidenziale)
            End Get
        End Property

        ''' <summary>
        ''' Returns the first entry whose Nome matches exactly, case included under the default
        ''' binary comparison, or Nothing when none matches. For example, "ENPAM" yields the TC09
        ''' entry.
        ''' </summary>
        Public Overloads Function IndexOf(ByVal nome As String) As CassaPrevidenziale
            For k As Integer = 0 To Me.InnerList.Count - 1
                ' InnerList items are typed Object, so .Nome is resolved at run time; this
                ' compiles only because Option Strict is not on in this file.
                With Me.InnerList.Item(k)
                    If .Nome = nome Then
                        Return CType(Me.InnerList(k), CassaPrevidenziale)
                    End If
                End With
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' CassaPrevidenziale does not override Equals, so this method and Contains compare
        ''' references. A new instance with the same code and name is not found, and IndexOf returns
        ''' -1.
        ''' </summary>
        Public Overloads Function IndexOf(ByVal Value As CassaPrevidenziale) As Integer
            Return MyBase.InnerList.IndexOf(Value)
        End Function

        Public Overloads Function Contains(ByVal Value As CassaPrevidenziale) As Boolean
            Return MyBase.InnerList.Contains(Value)
        End Function
#End Region

    End Class

End Namespace
