''' <summary>
''' The dataset of the database's Status table, created by the designer as DsStatus1. No job
''' fills it.
''' </summary>
Public Class dsStatus
    Inherits Global.System.Data.DataSet
End Class
