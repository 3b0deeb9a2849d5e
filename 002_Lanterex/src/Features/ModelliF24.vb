' Defines the F24 model feature in the accounting folder, with preview and printing turned off.
' Its own edit control and data form are created lazily. NewRow pre-fills each new model from the
' first row of the preferences data, copying the company name and registered office. It then fills
' either the birth details and tax code, or only the VAT number, depending on IsPersonaGiuridica.
Imports Lanterex.Data.DataProvider
Imports Lanterex.Enums.DistinteRiBa
Imports Lanterex.Classes

Namespace Features
  Friend Class ModelliF24 : Inherits Feature
    Public Sub New()
      MyBase.New()
      Me(SupportedCommands.Preview) = False
      Me(SupportedCommands.Printing) = False
    End Sub
    Public Overrides ReadOnly Property DataKey() As Lanterex.Data.DataProvider.DataKeys
      Get
        Return DataKeys.ModelliF24
      End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
      Get
        Return "Modelli F24"
      End Get
    End Property

    Public Overrides ReadOnly Property Tag() As Lanterex.Features.ExtendedList
      Get
        Return ExtendedList.ModelliF24
      End Get
    End Property

    Public Overrides ReadOnly Property ApplicationFolder() As ApplicationFolders
      Get
        Return ApplicationFolders.Contabilità
      End Get
    End Property

    Public Overrides ReadOnly Property EditControl() As Forms.DataControls.DataControl
      Get
        ' The control is assigned only while the base property yields Nothing, and the returned
        ' value always comes from the base.
        If MyBase.EditControl Is Nothing Then
          DataControl = New Forms.DataControls.ModelloF24DataControl
        End If
        Return MyBase.EditControl
      End Get
    End Property

		Public Overloads Overrides Sub Edit(ByVal row As System.Data.DataRowView, Optional ByVal templateMode As TemplateEditMode = TemplateEditMode.None, Optional ByVal AllowAddNew As Boolean = True, Optional ByVal AllowDelete As Boolean = True)
			' Assigns the F24 form once, so the base Edit called right after finds DataForm set.
			If DataForm Is Nothing Then
				DataForm = New Forms.DataForms.ModelloF24DataForm
			End If
			MyBase.Edit(row, templateMode, AllowAddNew, AllowDelete)
		End Sub


		Public Overrides Function NewRow() As System.Data.DataRowView
			Dim row As DataRowView = MyBase.NewRowCreate

			'pre popola il modello con i dati dell'azienda
			Dim az As DataRowView = Tools.GenericTools.DataProvider.GetData(DataKeys.Preferenze)(0)
			' az is row 0 of the preferences data. The SedeLegale fields fill the model's domicile
			' fields, and RagioneSociale1 becomes RagioneSociale.
			row("RagioneSociale") = az("RagioneSociale1")
			row("ComuneDomicilio") = az("SedeLegaleLocalità")
			row("ProvinciaDomicilio") = az("SedeLegaleProvincia")
			row("IndirizzoDomicilio") = az("SedeLegaleIndirizzo")
			' In one branch the birth fields come from the profile; in the other they are set to
			' DBNull, so no earlier value stays. CodiceFiscale takes the profile's CodiceFiscale in the first
			' branch and PartitaIVA in the second.
			If Not az("IsPersonaGiuridica") Then
				row("DataNascita") = az("DataNascita")
				row("ComuneNascita") = az("LocalitàNascita")
				row("ProvinciaNascita") = az("ProvinciaNascita")
        row("Sesso") = az("Sesso")
        row("CodiceFiscale") = az("CodiceFiscale")
      Else
        row("DataNascita") = DBNull.Value
				row("ComuneNascita") = DBNull.Value
				row("ProvinciaNascita") = DBNull.Value
				row("Sesso") = DBNull.Value
				row("CodiceFiscale") = az("PartitaIVA")
			End If
			' All copying happens before NewRowEndEdit, so the pre-filled values are in the row it
			' returns.
			Return MyBase.NewRowEndEdit(row)
		End Function

	End Class

End Namespace
