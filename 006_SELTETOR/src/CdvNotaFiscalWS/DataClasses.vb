Option Strict Off
Option Explicit On

Namespace CdvNotaFiscalWS
    ''' <summary>
    ''' Declares no members of its own, so it serializes exactly the fields of baseOrgCdvED, under
    ''' its own XML type name and the namespace set by XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class notaFiscalItemReduzED
        Inherits baseOrgCdvED
    End Class
End Namespace
