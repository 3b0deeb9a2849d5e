' Abstract base holding a string key and a collection of identity field names for tables.
Namespace DataImport
	Friend MustInherit Class BaseTable

		Dim mKey As String
		Friend IdentityFields As New Collection
		Friend Property Key() As String
			Get
				Return Me.mKey
			End Get
			Set(ByVal Value As String)
				Me.mKey = Value
			End Set
		End Property
	End Class
End Namespace
