Partial Class dsStockEdit


    Partial Class ITEMSDataTable

    End Class

End Class
