' Keeps the last user id as a Short in a writable registry subkey under the local machine hive,
' and falls back to 0 when the key is missing or access is denied.
Imports Microsoft.Win32

Namespace Forms

	Friend Class LastUser

		Private mLanterexSubKey As RegistryKey
		Private mUserId As Short

		Public Sub New()
			Try
				mLanterexSubKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\\Ixsalia Software\\Lanterex 2006\\", True)
			Catch ex As System.Security.SecurityException
				mLanterexSubKey = Nothing
			Catch ex As UnauthorizedAccessException
				mLanterexSubKey = Nothing
			End Try
			If mLanterexSubKey Is Nothing Then
				mUserId = 0
				Exit Sub
			End If
			mUserId = CShort(mLanterexSubKey.GetValue("LastUserId", 0))
		End Sub

		Public Property LastUserId() As Short
			Get
				Return mUserId
			End Get
			Set(ByVal Value As Short)
				mUserId = Value
				' Without the key, the new value lives only in this instance.
				If mLanterexSubKey IsNot Nothing Then mLanterexSubKey.SetValue("LastUserId", mUserId)
			End Set
		End Property

	End Class

End Namespace
