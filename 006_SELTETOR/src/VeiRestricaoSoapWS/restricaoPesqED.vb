' Extends the inherited restriction type with a chassi string, written to XML as an unqualified
' element in this type's namespace. Changes to chassi are reported through the base class's
' property-changed notification.
Namespace VeiRestricaoSoapWS

    <System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class restricaoPesqED
        Inherits Global.SELTETOR.VeiRestricaoSoapWS.restricaoED

        Private chassiField As String

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set(ByVal value As String)
                Me.chassiField = value
                ' Raised after the store, so listeners see the new value; the string must equal
                ' the property name.
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
    End Class

End Namespace
