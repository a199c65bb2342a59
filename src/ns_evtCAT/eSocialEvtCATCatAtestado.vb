' Carries the medical certificate block, serialized by XmlSerializer as an anonymous schema type
' nested under eSocialEvtCATCat.atestado. Text and integer-typed values are omitted when Nothing,
' the attendance date is always written, and the emitente object supplies the issuer block as a
' further nested element.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatAtestado
    
    Private codCNESField As String
    
    ''' <summary>
    ''' A value-type date with no Specified flag, so it is always written in yyyy-MM-dd form, and an
    ''' unset value is emitted as 0001-01-01.
    ''' </summary>
    Private dtAtendimentoField As Date
    
    ''' <summary>
    ''' The time of attendance stays plain text with no format check, unlike the date above.
    ''' </summary>
    Private hrAtendimentoField As String
    
    Private indInternacaoField As String
    
    ''' <summary>
    ''' Mapped to xs:integer but stored as a string, and no conversion or range check happens in
    ''' this class.
    ''' </summary>
    Private durTratField As String
    
    Private indAfastField As String
    
    ''' <summary>
    ''' Also an xs:integer value held as a string, with the same handling as durTrat.
    ''' </summary>
    Private dscLesaoField As String
    
    ''' <summary>
    ''' The remaining string values are independent: none is required by this class, and each is
    ''' left out of the XML when Nothing.
    ''' </summary>
    Private dscCompLesaoField As String
    
    Private diagProvavelField As String
    
    ''' <summary>
    ''' codCID is plain text, not integer-typed, so no xs:integer mapping applies to it.
    ''' </summary>
    Private codCIDField As String
    
    Private observacaoField As String
    
    ''' <summary>
    ''' A nested object rather than flat fields, and when it is Nothing no emitente element is
    ''' written at all.
    ''' </summary>
    Private emitenteField As eSocialEvtCATCatAtestadoEmitente
    
    '''<remarks/>
    Public Property codCNES() As String
        Get
            Return Me.codCNESField
        End Get
        Set
            Me.codCNESField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAtendimento() As Date
        Get
            Return Me.dtAtendimentoField
        End Get
        Set
            Me.dtAtendimentoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hrAtendimento() As String
        Get
            Return Me.hrAtendimentoField
        End Get
        Set
            Me.hrAtendimentoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indInternacao() As String
        Get
            Return Me.indInternacaoField
        End Get
        Set
            Me.indInternacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property durTrat() As String
        Get
            Return Me.durTratField
        End Get
        Set
            Me.durTratField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indAfast() As String
        Get
            Return Me.indAfastField
        End Get
        Set
            Me.indAfastField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property dscLesao() As String
        Get
            Return Me.dscLesaoField
        End Get
        Set
            Me.dscLesaoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dscCompLesao() As String
        Get
            Return Me.dscCompLesaoField
        End Get
        Set
            Me.dscCompLesaoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property diagProvavel() As String
        Get
            Return Me.diagProvavelField
        End Get
        Set
            Me.diagProvavelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codCID() As String
        Get
            Return Me.codCIDField
        End Get
        Set
            Me.codCIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property observacao() As String
        Get
            Return Me.observacaoField
        End Get
        Set
            Me.observacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property emitente() As eSocialEvtCATCatAtestadoEmitente
        Get
            Return Me.emitenteField
        End Get
        Set
            Me.emitenteField = value
        End Set
    End Property
End Class
End Namespace
