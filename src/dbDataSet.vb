Partial Class dbDataSet
    Partial Class TimeDataTable

    End Class

    Partial Class workersDataTable

    End Class

End Class
