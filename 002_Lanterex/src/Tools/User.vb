' Wraps the current user's row from the users table and exposes its columns as typed properties.
' While no row has been assigned through DataRow, every getter returns its type's default: 0,
' Nothing or False.
Namespace Tools
Public Class User

    Public ReadOnly Property Id As Integer
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow("Id")
            End If
        End Get
    End Property

    Public ReadOnly Property Name As String
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow("Nome")
            End If
        End Get
    End Property

    Public ReadOnly Property Level As Lanterex.Enums.Utenti.Livello
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow("Livello")
            End If
        End Get
    End Property

    Public ReadOnly Property RicordaAzienda As Boolean
        Get
            If mUserDataRow IsNot Nothing Then
                ' A stored null is read as the company not being remembered.
                If mUserDataRow("IsRicordaAzienda") Is DBNull.Value Then
                    Return False
                Else
                    Return mUserDataRow("IsRicordaAzienda")
                End If
            End If
        End Get
    End Property

    Public Property DataRow As DataRow
        Get
            Return mUserDataRow
        End Get
        Set(value As DataRow)
            mUserDataRow = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the same row as DataRow, converted to the typed users row; a row of any other table
    ''' fails that conversion.
    ''' </summary>
    Public ReadOnly Property UserDataRow As Lanterex.Data.configDataSet.UtentiRow
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow
            End If
        End Get
    End Property

    Public ReadOnly Property UltimaFeature As String
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow("Feature").ToString
            End If
        End Get
    End Property

    ''' <summary>
    ''' Follows the FK_Aziende_Utenti relation to the parent company row, which is Nothing when the
    ''' user row has none.
    ''' </summary>
    Public ReadOnly Property UltimaAzienda As DataRow
        Get
            If mUserDataRow IsNot Nothing Then
                Return mUserDataRow.GetParentRow("FK_Aziende_Utenti")
            End If
        End Get
    End Property

    Private mUltimaAzienda As DataRow
    Private mUserDataRow As DataRow
End Class
End Namespace
