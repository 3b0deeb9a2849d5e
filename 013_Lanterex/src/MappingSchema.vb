<Serializable()> _
Public MustInherit Class MappingSchemaCollection
  Inherits CollectionBase

#Region "Methods"
  Default Public Property Item(ByVal index As Integer) As MappingSchema
    Get
      ' List.Item returns Object. The implicit conversion throws InvalidCastException if another
      ' type was stored through the IList interface. An index outside 0 to Count - 1 throws
      ' ArgumentOutOfRangeException.
      Return List.Item(index)
    End Get

    Set(ByVal Value As MappingSchema)
      List.Item(index) = Value
    End Set
  End Property

  Public Function Add(ByVal item As MappingSchema) As Integer
    ' Returns the zero-based index of the new entry. Duplicate entries are accepted, but Nothing
    ' is rejected by the CollectionBase validation.
    Return List.Add(item)
  End Function
#End Region

  ''' <summary>
  ''' A single item in the mapping schema collection
  ''' </summary>
  <Serializable()> _
  Public Class MappingSchema
    ''' <summary>
    ''' The name to display in the GUI's mapping form.
    ''' </summary>
    Public Name As String

    ''' <summary>
    ''' The name of the column in the destination table.
    ''' </summary>
    Public DestinationColumn As String

    ''' <summary>
    ''' The source column index into the current
    ''' <see cref="ImportDataSchema"/>.
    ''' </summary>
    ''' <remarks>
    ''' This value is set to the chosen field based on the currently
    ''' selected mapping schema.
    ''' </remarks>
    Public SourceColumnIndex As Integer

    ''' <summary>
    ''' Specifies what to do if a value is not present when importing.
    ''' </summary>
    ''' <remarks>
    ''' In the simplest mode, a field is required for a successful
    ''' import and the row is skipped if the value is missing.
    ''' Additionally, an identity field can be specified as well.
    ''' If an identity field is used, then a record exists uniquely
    ''' when both the identity field as well as the destination column
    ''' value match between existing records.  An identity field also
    ''' can be mandatory, meaning no import occurs if the incoming
    ''' identity field is not specified (empty string).
    ''' </remarks>
    Public Necessity As FieldNecessity

    Public Sub New()
      Name = String.Empty
      DestinationColumn = String.Empty
      ' Set to -1 rather than 0, because 0 would point at the first source column.
      SourceColumnIndex = -1
    End Sub

    ''' <summary>
    ''' SourceColumnIndex is stored without checking it against the source data. Necessity falls
    ''' back to Optional when no value is passed.
    ''' </summary>
    Public Sub New( _
    ByVal Name As String, _
    ByVal DestinationColumn As String, _
    ByVal SourceColumnIndex As Integer, _
    Optional ByVal Mandatory As FieldNecessity = FieldNecessity.Optional)
      Me.Name = Name
      Me.DestinationColumn = DestinationColumn
      Me.SourceColumnIndex = SourceColumnIndex
      Necessity = Mandatory
    End Sub

    ''' <summary>
    ''' The interpretation of the mapping compared to the source data.
    ''' </summary>
    Public Enum FieldNecessity
      ''' <summary>
      ''' A value which does not exist can be imported.
      ''' </summary>
      [Optional] = 1
      ''' <summary>
      ''' A value which does not exist produces an error.
      ''' </summary>
      Mandatory

      ''' <summary>
      ''' Identifies an existing record, but is not required to exist
      ''' </summary>
      Identity

      ''' <summary>
      ''' A value that does not exist produces an error.
      ''' </summary>
      MandatoryIdentity
    End Enum
  End Class

End Class
