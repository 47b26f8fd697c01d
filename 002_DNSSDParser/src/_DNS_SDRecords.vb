Partial Public Class _DNS_SDRecords
    Inherits Global.System.Data.DataSet

End Class
