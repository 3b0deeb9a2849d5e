''' <summary>
''' OK or Enter returns OK, and Annulla or Esc returns Cancel. Data and Numero are Friend.
''' </summary>
Public Class CollegaFattura

End Class
