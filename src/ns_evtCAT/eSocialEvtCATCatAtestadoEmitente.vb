' Describes the issuer block as an anonymous schema type serialized under
' eSocialEvtCATCatAtestado.emitente. Its only optional value-type member, ufOC, is paired with
' ufOCSpecified so the element can be left out.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatAtestadoEmitente
    
    Private nmEmitField As String
    
    ''' <summary>
    ''' A Short, so it is always written, as 0 if never set.
    ''' </summary>
    Private ideOCField As Short
    
    Private nrOCField As String
    
    ''' <summary>
    ''' Serialized by enum member name but skipped on write unless ufOCSpecified is True, and after
    ''' a read its value means nothing when that flag is False.
    ''' </summary>
    Private ufOCField As eSocialEvtCATCatAtestadoEmitenteUfOC
    
    ''' <summary>
    ''' The caller must set this True for ufOC to appear, and deserialization sets it when the
    ''' element is present.
    ''' </summary>
    Private ufOCFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property nmEmit() As String
        Get
            Return Me.nmEmitField
        End Get
        Set
            Me.nmEmitField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ideOC() As Short
        Get
            Return Me.ideOCField
        End Get
        Set
            Me.ideOCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrOC() As String
        Get
            Return Me.nrOCField
        End Get
        Set
            Me.nrOCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ufOC() As eSocialEvtCATCatAtestadoEmitenteUfOC
        Get
            Return Me.ufOCField
        End Get
        Set
            Me.ufOCField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ufOCSpecified() As Boolean
        Get
            Return Me.ufOCFieldSpecified
        End Get
        Set
            Me.ufOCFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
