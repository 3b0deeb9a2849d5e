Partial Class SpesometroDataSet
    Partial Class NonResidentiAttiveDataTable

    End Class

    Partial Class SenzaFatturaDataTable

    End Class

End Class
