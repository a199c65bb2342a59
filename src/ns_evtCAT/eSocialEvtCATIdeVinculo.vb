' Holds the same worker link identifiers as ns_evtAfastTemp.eSocialEvtAfastTempIdeVinculo but is
' bound to this namespace's schema, and neither class offers a conversion to the other.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATIdeVinculo
    
    ''' <summary>
    ''' Strings left Nothing are omitted from the written XML, so each identifier is optional as far
    ''' as this class goes.
    ''' </summary>
    Private cpfTrabField As String
    
    Private nisTrabField As String
    
    Private matriculaField As String
    
    ''' <summary>
    ''' An xs:integer in the schema, kept as text so the value passes through without numeric
    ''' conversion.
    ''' </summary>
    Private codCategField As String
    
    '''<remarks/>
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set
            Me.cpfTrabField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nisTrab() As String
        Get
            Return Me.nisTrabField
        End Get
        Set
            Me.nisTrabField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property
End Class
End Namespace
