' Holds one epi entry of the equipment list, serialized as an anonymous schema type with nine
' independent string members. Every member is a string with no Specified companion, so each
' appears in the XML, in declaration order, only when it is not Nothing.
Imports System.Xml.Serialization

Namespace ns_evtExpRisco
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpiEpi

    ''' <summary>
    ''' caEPI is plain text, not integer-typed, so any characters set are written unchanged.
    ''' </summary>
    Private caEPIField As String

    Private dscEPIField As String

    ''' <summary>
    ''' eficEpi and the values after it are free strings with no enum type, so this class accepts
    ''' any text, and keeping them within the schema's allowed values is up to whoever sets them.
    ''' </summary>
    Private eficEpiField As String

    Private medProtecaoField As String

    Private condFunctoField As String

    ''' <summary>
    ''' The property name is used as the XML element name, so renaming usoInint would change the
    ''' element the serializer reads and writes unless an XmlElement name is added.
    ''' </summary>
    Private usoInintField As String

    Private przValidField As String

    ''' <summary>
    ''' An empty string differs from Nothing: an empty value is written as an empty element, while
    ''' Nothing omits it.
    ''' </summary>
    Private periodicTrocaField As String

    Private higienizacaoField As String

    '''<remarks/>
    Public Property caEPI() As String
        Get
            Return Me.caEPIField
        End Get
        Set
            Me.caEPIField = value
        End Set
    End Property

    '''<remarks/>
    Public Property dscEPI() As String
        Get
            Return Me.dscEPIField
        End Get
        Set
            Me.dscEPIField = value
        End Set
    End Property

    '''<remarks/>
    Public Property eficEpi() As String
        Get
            Return Me.eficEpiField
        End Get
        Set
            Me.eficEpiField = value
        End Set
    End Property

    '''<remarks/>
    Public Property medProtecao() As String
        Get
            Return Me.medProtecaoField
        End Get
        Set
            Me.medProtecaoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property condFuncto() As String
        Get
            Return Me.condFunctoField
        End Get
        Set
            Me.condFunctoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property usoInint() As String
        Get
            Return Me.usoInintField
        End Get
        Set
            Me.usoInintField = value
        End Set
    End Property

    '''<remarks/>
    Public Property przValid() As String
        Get
            Return Me.przValidField
        End Get
        Set
            Me.przValidField = value
        End Set
    End Property

    '''<remarks/>
    Public Property periodicTroca() As String
        Get
            Return Me.periodicTrocaField
        End Get
        Set
            Me.periodicTrocaField = value
        End Set
    End Property

    '''<remarks/>
    Public Property higienizacao() As String
        Get
            Return Me.higienizacaoField
        End Get
        Set
            Me.higienizacaoField = value
        End Set
    End Property
End Class
End Namespace
