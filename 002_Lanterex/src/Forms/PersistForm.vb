Option Explicit On
Option Strict On
Imports System.Windows.Forms
Imports System.Drawing
Imports Lanterex.Data
Imports Lanterex.Tools
Imports System.Data
Imports Microsoft.Win32
Imports Janus.Windows.EditControls

Namespace Forms
	''' <summary>
	''' Classe dedicata a salvare i settaggi principali di una maschera, ovvero dimensioni e posizione
	''' </summary>
	''' <remarks>
	''' Per farla funzionare basta istanziarla e impostare <c>TargetForm</c>, sia che ti serva salvare o caricare i settaggi
	''' </remarks>
	Public Class PersistForm
		Private mForm As Form
		Private mPanelsLayout As String
		Private mCommandsLayout As String
		Private mGridLayout As String
		Private mDV As DataProvider.ADataView
		Private mFormAppearance As New FormAppearance

		Public Sub New()
			MyBase.New()
		End Sub

		''' <summary>
		''' Crea una nuova istanza.
		''' </summary>
		''' <param name="targetForm">Form da gestire.</param>
		Public Sub New(ByVal targetForm As Form)
			MyBase.New()
			Me.TargetForm = targetForm
		End Sub


		''' <summary>Form da gestire.</summary>
		Public Property TargetForm() As Form
			Get
				Return mForm
			End Get
			Set(ByVal Value As Form)
				If Value IsNot mForm Then
					mForm = Value
					InitData()
				End If
			End Set
		End Property

		''' <summary>Layout dei comandi.</summary>
		''' <remarks>
		''' NON salvato automaticamente, serve solo contenitore. Se serve, bisogna gestirlo manualmente
		''' </remarks>
		Public Property CommandsLayout() As String
			Get
				Return mCommandsLayout
			End Get
			Set(ByVal Value As String)
				mCommandsLayout = Value
			End Set
		End Property

		''' <summary>Stringa contenente il layout dei pannelli.</summary>
		Public Property PanelsLayout() As String
			Get
				Return mPanelsLayout
			End Get
			Set(ByVal Value As String)
				If Value <> mPanelsLayout Then mPanelsLayout = Value
			End Set
		End Property

		''' <summary>Layout della griglia della maschera.</summary>
		Public Property GridLayout() As String
			Get
				Return mGridLayout
			End Get
			Set(ByVal Value As String)
				If Value IsNot mGridLayout Then mGridLayout = Value
			End Set
		End Property


		''' <summary>
		''' Carica le impostazioni della maschera.
		''' </summary>
		Public Sub LoadFormSettings()
			If mForm Is Nothing Then Throw New ApplicationException("TargetForm property not set.")

			If mDV.Count = 1 Then
				'Carica le impostazioni della maschera
				mForm.SuspendLayout()
				mForm.Width = CInt(mDV(0)("FormWidth"))
				mForm.Height = CInt(mDV(0)("FormHeight"))
				mForm.Top = CInt(mDV(0)("FormLocationY"))
				mForm.Left = CInt(mDV(0)("FormLocationX"))
				mForm.WindowState = CType(mDV(0)("FormWindowState"), FormWindowState)
				mForm.StartPosition = FormStartPosition.Manual
				mForm.AutoScale = False ' the saved size is already scaled: scaling it again at Load grew it each time

				mPanelsLayout = mDV(0)("Layout").ToString
				mCommandsLayout = mDV(0)("CommandsLayout").ToString
				mGridLayout = mDV(0)("GridLayout").ToString
				mForm.ResumeLayout()
			End If

			'Salva lo stato originale
			With mFormAppearance
				.Location = mForm.Location
				.Size = mForm.Size
				.WindowState = mForm.WindowState
				.PanelsLayout = mPanelsLayout
				.CommandsLayout = mCommandsLayout
				.GridLayout = mGridLayout
			End With
		End Sub


		''' <summary>
		''' Salva le posizioni e le dimensioni della maschera.
		''' </summary>
		Public Sub SaveFormSettings()
			If mDV Is Nothing Then Throw New ApplicationException("DataProvider and/or TargetForm properties not set.")

			Dim bSaveToDatabase As Boolean = False
			'salvo solo se ha lo stato diverso da minimizzato
			If mForm.WindowState = FormWindowState.Minimized Then Exit Sub

			InitData()
			If mDV.Count = 1 Then

				If mForm.Location <> mFormAppearance.Location OrElse mForm.Size <> mFormAppearance.Size OrElse _
				mForm.WindowState <> mFormAppearance.WindowState OrElse _
				String.IsNullOrEmpty(mPanelsLayout) = False OrElse String.IsNullOrEmpty(mCommandsLayout) = False OrElse _
				String.IsNullOrEmpty(mGridLayout) = False Then
					bSaveToDatabase = True
					Dim row As DataRowView = mDV(0)
					'Salva le impostazioni della maschera
					row("FormWidth") = mForm.Width
					row("FormHeight") = mForm.Height
					row("FormLocationY") = mForm.Top
					row("FormLocationX") = mForm.Left
					row("FormWindowState") = mForm.WindowState
					row("Layout") = mPanelsLayout
					row("CommandsLayout") = mCommandsLayout
					row("GridLayout") = mGridLayout
				End If

			ElseIf mDV.Count = 0 Then
				'Salva le impostazioni della maschera
				bSaveToDatabase = True
				Dim row As DataRowView = mDV.AddNew
				row.BeginEdit()
				row("IdUtente") = GenericTools.ActiveUser.Id
				row("FormName") = mForm.Name
				row("FormWidth") = mForm.Width
				row("FormHeight") = mForm.Height
				row("FormLocationY") = mForm.Top
				row("FormLocationX") = mForm.Left
				row("FormWindowState") = mForm.WindowState
				row("Layout") = mPanelsLayout
				row("CommandsLayout") = mCommandsLayout
				row("GridLayout") = mGridLayout
				row.EndEdit()
			End If

			If bSaveToDatabase Then GenericTools.DataProvider.UpdateConfig(DataProvider.DataKeys.Forms)
		End Sub


		''' <summary>
		''' Inizializza l'accesso ai dati
		''' </summary>
		Private Sub InitData()
			If mDV Is Nothing Then mDV = CType(GenericTools.DataProvider.GetData(0, DataProvider.DataKeys.Forms), DataProvider.ADataView)
			If GenericTools.ActiveUser IsNot Nothing Then
				mDV.RowFilter = "FormName = '" & mForm.Name.Replace("'", "''") & "' AND IdUtente = " & GenericTools.ActiveUser.Id
			Else
				mDV.RowFilter = "FormName = '" & mForm.Name.Replace("'", "''") & "'"
			End If
		End Sub


		Public Structure FormAppearance
			Public Size As Drawing.Size
			Public Location As Point
			Public WindowState As FormWindowState
			Public PanelsLayout As String
			Public CommandsLayout As String
			Public GridLayout As String
		End Structure

	End Class

	''' <summary>
	''' Classe di accesso alle impostazioni utente salvate nel registro di sistema
	''' </summary>
	Friend Class Settings
		Private Shared Provider As DataProvider
		Private Shared RegSettings As RegistryKey

		Friend Sub New(ByVal dataProvider As DataProvider, Optional ByVal companyId As Object = Nothing)

			Provider = dataProvider
			If companyId Is Nothing Then companyId = Provider.ActiveCompanyId
			RegSettings = Registry.LocalMachine.CreateSubKey("SOFTWARE\\Ixsalia Software\\Lanterex 07\\Settings\\" & companyId.ToString)
		End Sub


		Friend Sub SaveDefaults(ByVal ParamArray controls() As Control)

			Dim keyName As String
			Dim value As Object
			For Each c As Control In controls
				keyName = GetSubKeyName(c)
				If keyName IsNot Nothing Then
					If TypeOf c Is UICheckBox Then
						value = CType(c, UICheckBox).Checked
					ElseIf TypeOf c Is UIRadioButton Then
						value = CType(c, UIRadioButton).Checked
					End If

					RegSettings.SetValue(keyName, value)
				End If
			Next

		End Sub


		Friend Sub SetDefaults(ByVal ParamArray controls() As Control)

			Dim keyName As String
			Dim value As Object
			For Each c As Control In controls
				keyName = Me.GetSubKeyName(c)
				If keyName IsNot Nothing Then
					value = RegSettings.GetValue(keyName)
					If value IsNot Nothing Then
						If TypeOf c Is UICheckBox Then
							CType(c, UICheckBox).Checked = CBool(value)
						ElseIf TypeOf c Is UIRadioButton Then
							CType(c, UIRadioButton).Checked = CBool(value)
						End If
					End If
				End If
			Next

		End Sub


		Private Function GetSubKeyName(ByVal c As Control) As String
			If c IsNot Nothing Then
				Return c.FindForm.Name & "_" & c.Name
			Else
				Return Nothing
			End If
		End Function

	End Class

End Namespace
