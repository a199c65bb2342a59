' Models the main body of the report as an anonymous schema type, and XmlSerializer writes its
' members as child elements in declaration order. Value-type scalars (dates and shorts) are always
' written, except dtObito, which is gated by dtObitoSpecified. The nested objects localAcidente,
' atestado and catOrigem are written only when non-null, and the two arrays become repeated
' sibling elements with no wrapper. Callers build the nested objects, fill this instance and pass
' it to the serializer, and nothing here validates or links the values.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCat
    
    ''' <summary>
    ''' DataType date on the property makes the serializer write only the yyyy-MM-dd part, dropping
    ''' any time of day, so the hour travels separately as hrAcid text.
    ''' </summary>
    Private dtAcidField As Date
    
    Private tpAcidField As String
    
    ''' <summary>
    ''' The hour values are free strings with no format enforced here, and whatever the caller sets
    ''' is written verbatim.
    ''' </summary>
    Private hrAcidField As String
    
    Private hrsTrabAntesAcidField As String
    
    ''' <summary>
    ''' tpCat and iniciatCAT have no Specified companion, so both are always written, as 0 if never
    ''' assigned.
    ''' </summary>
    Private tpCatField As Short
    
    Private indCatObitoField As String
    
    ''' <summary>
    ''' Written only when dtObitoSpecified is True. Reading a document that contains dtObito sets
    ''' that flag back to True, and otherwise this value stays at Date.MinValue, so check the flag
    ''' first.
    ''' </summary>
    Private dtObitoField As Date
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML, and the serializer finds it through the
    ''' property-name-plus-Specified convention.
    ''' </summary>
    Private dtObitoFieldSpecified As Boolean
    
    Private indComunPoliciaField As String
    
    ''' <summary>
    ''' Integer-typed in the schema but held as text, so the value is written exactly as set,
    ''' leading zeros included, with no numeric conversion.
    ''' </summary>
    Private codSitGeradoraField As String
    
    Private iniciatCATField As Short
    
    Private obsCATField As String
    
    Private localAcidenteField As eSocialEvtCATCatLocalAcidente
    
    ''' <summary>
    ''' Each array entry becomes its own parteAtingida element directly under this one, in array
    ''' order, and Nothing or an empty array writes none.
    ''' </summary>
    Private parteAtingidaField() As eSocialEvtCATCatParteAtingida
    
    ''' <summary>
    ''' Serialized the same way as parteAtingida, with one agenteCausador element per entry and no
    ''' enclosing list element.
    ''' </summary>
    Private agenteCausadorField() As eSocialEvtCATCatAgenteCausador
    
    Private atestadoField As eSocialEvtCATCatAtestado
    
    ''' <summary>
    ''' Like localAcidente and atestado, this is written only when it is not Nothing.
    ''' </summary>
    Private catOrigemField As eSocialEvtCATCatCatOrigem
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAcid() As Date
        Get
            Return Me.dtAcidField
        End Get
        Set
            Me.dtAcidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tpAcid() As String
        Get
            Return Me.tpAcidField
        End Get
        Set
            Me.tpAcidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hrAcid() As String
        Get
            Return Me.hrAcidField
        End Get
        Set
            Me.hrAcidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hrsTrabAntesAcid() As String
        Get
            Return Me.hrsTrabAntesAcidField
        End Get
        Set
            Me.hrsTrabAntesAcidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tpCat() As Short
        Get
            Return Me.tpCatField
        End Get
        Set
            Me.tpCatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indCatObito() As String
        Get
            Return Me.indCatObitoField
        End Get
        Set
            Me.indCatObitoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtObito() As Date
        Get
            Return Me.dtObitoField
        End Get
        Set
            Me.dtObitoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtObitoSpecified() As Boolean
        Get
            Return Me.dtObitoFieldSpecified
        End Get
        Set
            Me.dtObitoFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indComunPolicia() As String
        Get
            Return Me.indComunPoliciaField
        End Get
        Set
            Me.indComunPoliciaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codSitGeradora() As String
        Get
            Return Me.codSitGeradoraField
        End Get
        Set
            Me.codSitGeradoraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property iniciatCAT() As Short
        Get
            Return Me.iniciatCATField
        End Get
        Set
            Me.iniciatCATField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property obsCAT() As String
        Get
            Return Me.obsCATField
        End Get
        Set
            Me.obsCATField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property localAcidente() As eSocialEvtCATCatLocalAcidente
        Get
            Return Me.localAcidenteField
        End Get
        Set
            Me.localAcidenteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("parteAtingida")>  _
    Public Property parteAtingida() As eSocialEvtCATCatParteAtingida()
        Get
            Return Me.parteAtingidaField
        End Get
        Set
            Me.parteAtingidaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("agenteCausador")>  _
    Public Property agenteCausador() As eSocialEvtCATCatAgenteCausador()
        Get
            Return Me.agenteCausadorField
        End Get
        Set
            Me.agenteCausadorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property atestado() As eSocialEvtCATCatAtestado
        Get
            Return Me.atestadoField
        End Get
        Set
            Me.atestadoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property catOrigem() As eSocialEvtCATCatCatOrigem
        Get
            Return Me.catOrigemField
        End Get
        Set
            Me.catOrigemField = value
        End Set
    End Property
End Class
End Namespace
