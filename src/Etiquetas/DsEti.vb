Option Strict Off
Option Explicit On

Partial Class DsEti
    Inherits System.Data.DataSet

    Partial Public Class JalsaVelndaDataTable

    End Class

End Class
