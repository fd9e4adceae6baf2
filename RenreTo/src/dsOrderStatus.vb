Partial Class dsOrderStatus

End Class
