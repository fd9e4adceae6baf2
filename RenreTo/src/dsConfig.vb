Partial Class dsConfig
End Class
