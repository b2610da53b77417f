Partial Public Class ShzVR060KazeiShiireData
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub T_ShzVR060KazeiShiireRowChangeEventHandler(ByVal sender As Object, ByVal e As T_ShzVR060KazeiShiireRowChangeEvent)
    
End Class
