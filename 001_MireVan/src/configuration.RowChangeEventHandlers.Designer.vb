Option Strict Off
Option Explicit On

Partial Public Class configuration
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub sourceRowChangeEventHandler(ByVal sender As Object, ByVal e As sourceRowChangeEvent)
    
    Public Delegate Sub settingRowChangeEventHandler(ByVal sender As Object, ByVal e As settingRowChangeEvent)
    
    Public Delegate Sub sharedListenersRowChangeEventHandler(ByVal sender As Object, ByVal e As sharedListenersRowChangeEvent)
    
    Public Delegate Sub userSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As userSettingsRowChangeEvent)
    
    Public Delegate Sub switchesRowChangeEventHandler(ByVal sender As Object, ByVal e As switchesRowChangeEvent)
    
    Public Delegate Sub sourcesRowChangeEventHandler(ByVal sender As Object, ByVal e As sourcesRowChangeEvent)
End Class
