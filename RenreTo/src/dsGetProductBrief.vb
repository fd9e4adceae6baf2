Option Strict Off
Option Explicit On
Partial Class dsGetProductBrief
    Inherits System.Data.DataSet

End Class
