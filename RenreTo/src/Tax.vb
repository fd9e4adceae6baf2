Partial Class Tax
End Class
