' Describes a group entity that extends appED, adding its own elements to the inherited control
' fields, delete flag and propLista. It carries a code string, grupoComponenteED and subgrupoED
' arrays, two Long numbers with Specified flags, and two more strings. Every setter notifies
' through the base class's PropertyChanged event.
Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


''' <summary>
''' The type namespace differs from appED's. It matters for the xsi:type written when a grupoED
''' travels in an appED-typed slot; the child element names stay unqualified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
Public Class grupoED
    Inherits appED
    
    Private codCredenciadoField As String
    
    Private listaComponentesField() As grupoComponenteED
    
    Private listaSubgrupoField() As subgrupoED
    
    Private nroIntGrupoField As Long
    
    Private nroIntGrupoFieldSpecified As Boolean
    
    Private nroSequencialGrupoField As Long
    
    Private nroSequencialGrupoFieldSpecified As Boolean
    
    Private tpSituacaoField As String
    
    Private txtNomeGrupoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property codCredenciado() As String
        Get
            Return Me.codCredenciadoField
        End Get
        Set
            Me.codCredenciadoField = value
            ' RaisePropertyChanged is appED's protected method, so the base class's event fires
            ' carrying this derived property's name.
            Me.RaisePropertyChanged("codCredenciado")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes its own repeated element with no wrapper, and a Nothing array writes
    ''' none. Because IsNullable is set, a Nothing item is written as xsi:nil and keeps its position
    ''' in the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaComponentes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
    Public Property listaComponentes() As grupoComponenteED()
        Get
            Return Me.listaComponentesField
        End Get
        Set
            Me.listaComponentesField = value
            Me.RaisePropertyChanged("listaComponentes")
        End Set
    End Property
    
    ''' <summary>
    ''' Replacing the array raises PropertyChanged, but changing an item inside it does not.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaSubgrupo", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
    Public Property listaSubgrupo() As subgrupoED()
        Get
            Return Me.listaSubgrupoField
        End Get
        Set
            Me.listaSubgrupoField = value
            Me.RaisePropertyChanged("listaSubgrupo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property nroIntGrupo() As Long
        Get
            Return Me.nroIntGrupoField
        End Get
        Set
            Me.nroIntGrupoField = value
            Me.RaisePropertyChanged("nroIntGrupo")
        End Set
    End Property
    
    ''' <summary>
    ''' Example: nroIntGrupo = 42 with this flag left False writes no nroIntGrupo element, so the
    ''' receiver sees the number as absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntGrupoSpecified() As Boolean
        Get
            Return Me.nroIntGrupoFieldSpecified
        End Get
        Set
            Me.nroIntGrupoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntGrupoSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property nroSequencialGrupo() As Long
        Get
            Return Me.nroSequencialGrupoField
        End Get
        Set
            Me.nroSequencialGrupoField = value
            Me.RaisePropertyChanged("nroSequencialGrupo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroSequencialGrupoSpecified() As Boolean
        Get
            Return Me.nroSequencialGrupoFieldSpecified
        End Get
        Set
            Me.nroSequencialGrupoFieldSpecified = value
            Me.RaisePropertyChanged("nroSequencialGrupoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing string leaves the element out, while a zero-length string still writes the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property tpSituacao() As String
        Get
            Return Me.tpSituacaoField
        End Get
        Set
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property txtNomeGrupo() As String
        Get
            Return Me.txtNomeGrupoField
        End Get
        Set
            Me.txtNomeGrupoField = value
            Me.RaisePropertyChanged("txtNomeGrupo")
        End Set
    End Property
End Class
End Namespace
