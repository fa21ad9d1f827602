Partial Public Class KING_MAGAZIJNONTVANGSTEN
    Inherits Global.System.Data.DataSet

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTENRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTENRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTKOPRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTKOPRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTREGELDETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTREGELDETAILRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTREGELDETAILSRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTREGELDETAILSRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTREGELRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTREGELRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTREGELSRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTREGELSRowChangeEvent)

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Delegate Sub MAGAZIJNONTVANGSTRowChangeEventHandler(ByVal sender As Object, ByVal e As MAGAZIJNONTVANGSTRowChangeEvent)
End Class
