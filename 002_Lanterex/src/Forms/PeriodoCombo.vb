' Combo box for choosing a period: months are numbered 1–12, free choice is 13, the year is 14 and
' the quarters are 15–18.
Namespace Forms
Public Class PeriodoCombo

	Enum Periodi
		Trimestre1 = 15
		Trimestre2 = 16
		Trimestre3 = 17
		Trimestre4 = 18
		Gennaio = 1
		Febbraio = 2
		Marzo = 3
		Aprile = 4
		Maggio = 5
		Giugno = 6
		Luglio = 7
		Agosto = 8
		Settembre = 9
		Ottobre = 10
		Novembre = 11
		Dicembre = 12
		SceltaLibera = 13
		Anno = 14
	End Enum

	Public Sub New()
		MyBase.New()
		Me.InitializeComponent()
	End Sub
End Class
End Namespace
