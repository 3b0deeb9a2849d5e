' Written for part 001 from its callers (MainFormEx.Initialize, AziendeForm): the login of the
' program's user and the companies of the data path, opened, created, renamed, cloned and deleted
' through the data provider of part 010.
Imports Lanterex.Data
Imports Lanterex.Tools

''' <summary>
''' The user and company steps of the main window: ActivateUser logs a user in (GenericTools.ActiveUser
''' stays Nothing when the login is cancelled), the company the user chose (its Id in the user's
''' IdAzienda) is checked against its password and opened, and the company list's commands create,
''' rename, clone and delete companies.
''' </summary>
Friend Module GestioneAziende

    ''' <summary>The Id of the open company; 0 while none is open.</summary>
    Friend ReadOnly Property ActiveCompany As Integer
        Get
            If GenericTools.DataProvider Is Nothing Then Return 0
            Return GenericTools.DataProvider.ActiveCompanyId
        End Get
    End Property

    ''' <summary>
    ''' Logs a user in. A single user without a password enters at once; otherwise the user's name
    ''' and password are asked until they match or the user gives up.
    ''' </summary>
    Friend Sub ActivateUser()
        Dim users As DataView = GenericTools.DataProvider.GetData(DataProvider.DataKeys.Utenti)
        If users.Count = 0 Then Return

        If users.Count = 1 AndAlso String.IsNullOrEmpty(users(0)("Password").ToString()) Then
            SetActiveUser(users(0).Row)
            Return
        End If

        Do
            Dim name As String = InputBox("Nome utente:", My.Application.Info.ProductName & " - Accesso", CStr(users(0)("Nome")))
            If String.IsNullOrEmpty(name) Then Return
            Dim found As DataRow = Nothing
            For Each user As DataRowView In users
                If String.Compare(CStr(user("Nome")), name, True) = 0 Then found = user.Row
            Next
            If found IsNot Nothing Then
                Dim password As String = found("Password").ToString()
                If String.IsNullOrEmpty(password) OrElse InputBox("Password dell'utente " & CStr(found("Nome")) & ":", My.Application.Info.ProductName & " - Accesso") = password Then
                    SetActiveUser(found)
                    Return
                End If
            End If
            MessageBox.Show("Nome utente o password non corretti.", "Accesso", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Loop
    End Sub

    Private Sub SetActiveUser(ByVal row As DataRow)
        Dim user As New User
        user.DataRow = row
        GenericTools.ActiveUser = user
    End Sub

    ''' <summary>
    ''' True when the company the user chose has no password or the password given matches it.
    ''' </summary>
    Friend Function ValidateCompanyPassword() As Boolean
        Dim companyId As Integer = SelectedCompanyId()
        If companyId = 0 Then Return False

        Dim password As String = GenericTools.DataProvider.GetCompanyPassword(companyId)
        If String.IsNullOrEmpty(password) Then Return True

        Dim answer As String = InputBox("Password dell'azienda:", My.Application.Info.ProductName & " - Apertura azienda")
        If answer = password Then Return True
        If Not String.IsNullOrEmpty(answer) Then
            MessageBox.Show("La password non è corretta. L'azienda non verrà aperta.", "Apertura azienda", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Opens the company the user chose, loads its data, keeps the choice in the user's row for
    ''' the next start and shows user and company in the main window's status bar.
    ''' </summary>
    Friend Sub OpenCompany()
        Dim companyId As Integer = SelectedCompanyId()
        If companyId = 0 Then Return

        Cursor.Current = Cursors.WaitCursor
        GenericTools.DataProvider.ActiveCompanyId = companyId
        GenericTools.DataProvider.LoadCompanyData()
        GenericTools.DataProvider.UpdateConfig(DataProvider.DataKeys.Utenti)
        MainFormEx.ShowUserData()
        Cursor.Current = Cursors.Default
    End Sub

    Private Function SelectedCompanyId() As Integer
        If GenericTools.ActiveUser Is Nothing OrElse GenericTools.ActiveUser.DataRow Is Nothing Then Return 0
        Dim id As Object = GenericTools.ActiveUser.DataRow("IdAzienda")
        If id Is DBNull.Value Then Return 0
        Return CInt(id)
    End Function

    ''' <summary>Creates a company from the program's template under the name the user gives.</summary>
    Friend Sub NewCompany()
        Dim name As String = InputBox("Nome della nuova azienda:", "Nuova azienda", "Nuova Azienda")
        If String.IsNullOrEmpty(name) Then Return
        Try
            GenericTools.DataProvider.NewCompany(name)
        Catch ex As Exception
            GenericTools.ShowMessage(ex)
        End Try
    End Sub

    ''' <summary>Renames a company.</summary>
    Friend Sub ModifyCompany(ByVal company As DataRowView)
        Dim name As String = InputBox("Nome dell'azienda:", "Proprietà azienda", CStr(company("Nome")))
        If String.IsNullOrEmpty(name) OrElse name = CStr(company("Nome")) Then Return
        company.BeginEdit()
        company("Nome") = name
        company.EndEdit()
        GenericTools.DataProvider.UpdateConfig(DataProvider.DataKeys.Aziende)
    End Sub

    ''' <summary>Makes a copy of a company with all its data ("Copia di" and its name).</summary>
    Friend Sub CloneCompany(ByVal company As DataRowView)
        Try
            GenericTools.DataProvider.CloneCompany(company)
        Catch ex As Exception
            GenericTools.ShowMessage(ex)
        End Try
    End Sub

    ''' <summary>Deletes a company with its folder.</summary>
    Friend Sub DeleteCompany(ByVal company As DataRowView)
        Try
            GenericTools.DataProvider.DeleteCompany(CInt(company("Id")))
        Catch ex As Exception
            GenericTools.ShowMessage(ex)
        End Try
    End Sub

End Module
