Partial Public Class project_DataDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub studentRowChangeEventHandler(ByVal sender As Object, ByVal e As studentRowChangeEvent)
    
    Public Delegate Sub financial_statusRowChangeEventHandler(ByVal sender As Object, ByVal e As financial_statusRowChangeEvent)
    
    Public Delegate Sub warningRowChangeEventHandler(ByVal sender As Object, ByVal e As warningRowChangeEvent)
    
    Public Delegate Sub majorRowChangeEventHandler(ByVal sender As Object, ByVal e As majorRowChangeEvent)
    
    Public Delegate Sub regcuorsesRowChangeEventHandler(ByVal sender As Object, ByVal e As regcuorsesRowChangeEvent)
    
End Class
