' Carries a SOAP request or response body that extends restricaoOldED with a chassi string and a
' versao integer, serialized by XmlSerializer. The versao element appears in the XML only when
' versaoSpecified is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisRestricaoSoapWS
    
    ''' <summary>
    ''' Elements of this type are read and written under the namespace given here, while the
    ''' elements for its own properties are emitted unqualified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class restricaoOldPesqED
        Inherits restricaoOldED
        
        Private chassiField As String
        
        Private versaoField As Integer
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so this flag records presence instead. When it is False,
        ''' versao is omitted from output even if it holds 0.
        ''' </summary>
        Private versaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versao() As Integer
            Get
                Return Me.versaoField
            End Get
            Set
                Me.versaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with versao by its name
        ''' and sets it to True on reading when a versao element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoSpecified() As Boolean
            Get
                Return Me.versaoFieldSpecified
            End Get
            Set
                Me.versaoFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
