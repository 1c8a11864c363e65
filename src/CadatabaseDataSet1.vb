Partial Class CadatabaseDataSet1
    Partial Class FOODCADataTable

    End Class

End Class
