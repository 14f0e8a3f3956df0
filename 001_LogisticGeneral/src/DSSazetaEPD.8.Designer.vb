Partial Public Class DSSazetaEPD
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SazetaDeklaracijaRowChangeEventHandler(ByVal sender As Object, ByVal e As SazetaDeklaracijaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub SpecifikacijaVozilaSDRowChangeEventHandler(ByVal sender As Object, ByVal e As SpecifikacijaVozilaSDRowChangeEvent)
End Class
