' Carries the worker link identifiers for XmlSerializer as an anonymous schema type, and each
' property round-trips one child element, written in declaration order.
Imports System.Xml.Serialization

Namespace ns_evtAfastTemp
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
Public Class eSocialEvtAfastTempIdeVinculo

    ''' <summary>
    ''' All four values are strings, so any one left Nothing is left out of the written XML rather
    ''' than emitted empty.
    ''' </summary>
    Private cpfTrabField As String

    Private nisTrabField As String

    Private matriculaField As String

    ''' <summary>
    ''' Kept as a string although it maps to xs:integer, so digits of any length pass through
    ''' without conversion to a .NET numeric type.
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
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
