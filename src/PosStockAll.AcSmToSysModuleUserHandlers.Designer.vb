Option Strict Off
Option Explicit On

Partial Public Class PosStockAll
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the method that handles the <see cref="AcSmRowChanged"/> events.
    '''</summary>
    Public Delegate Sub AcSmRowChangeEventHandler(ByVal sender As Object, ByVal e As AcSmRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="AcStkAllRowChanged"/> events.
    '''</summary>
    Public Delegate Sub AcStkAllRowChangeEventHandler(ByVal sender As Object, ByVal e As AcStkAllRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="AcPosItemMenuRowChanged"/> events.
    '''</summary>
    Public Delegate Sub AcPosItemMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPosItemMenuRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="AcPosMenuRowChanged"/> events.
    '''</summary>
    Public Delegate Sub AcPosMenuRowChangeEventHandler(ByVal sender As Object, ByVal e As AcPosMenuRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="PosStockAllRowChanged"/> events.
    '''</summary>
    Public Delegate Sub PosStockAllRowChangeEventHandler(ByVal sender As Object, ByVal e As PosStockAllRowChangeEvent)
    
    '''<summary>
    '''Represents the method that handles the <see cref="SysModuleUserRowChanged"/> events.
    '''</summary>
    Public Delegate Sub SysModuleUserRowChangeEventHandler(ByVal sender As Object, ByVal e As SysModuleUserRowChangeEvent)
    
End Class
