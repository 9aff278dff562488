Partial Class EncodingDataSet

    Partial Class EncodingDataTable

    End Class

End Class
