' Maps the XML elements of the evtMonit schema namespace onto plain classes for XmlSerializer.
' eSocialEvtMonitExMedOcup holds tpExameOcup, one aso and one respMonit. aso holds dtAso, resAso,
' repeated exame entries and one medico, and medico and respMonit each carry a ufCRM value from
' their own 27-member enum. Among the value-type members only indResult has a Specified flag, so
' every other Short, Date and enum member is always written, even when unset. Properties only
' store and return fields, with no checks and no call order.
Namespace ns_evtMonit

''' <summary>
''' Has the same members as the class of this name in ns_evtExpRisco, but it is a separate type
''' bound to the evtMonit namespace. Moving data between the two means copying each property.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class TIdeVinculoEstag

    Private cpfTrabField As String

    Private nisTrabField As String

    Private matriculaField As String

    Private codCategField As String

    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set
            Me.cpfTrabField = value
        End Set
    End Property

    Public Property nisTrab() As String
        Get
            Return Me.nisTrabField
        End Get
        Set
            Me.nisTrabField = value
        End Set
    End Property

    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property

    ''' <summary>
    ''' The schema type is xs:integer, but the value is kept as text, so no numeric type's range
    ''' applies to it here.
    ''' </summary>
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

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class TEmpregador

    ''' <summary>
    ''' Always written, with 0 when never set, because a Short has no null and no Specified flag
    ''' here.
    ''' </summary>
    Private tpInscField As Short

    Private nrInscField As String

    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set
            Me.tpInscField = value
        End Set
    End Property

    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set
            Me.nrInscField = value
        End Set
    End Property
End Class

''' <summary>
''' Both child objects are left out when null, but tpExameOcup is always written.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class eSocialEvtMonitExMedOcup

    Private tpExameOcupField As Short

    Private asoField As eSocialEvtMonitExMedOcupAso

    Private respMonitField As eSocialEvtMonitExMedOcupRespMonit

    Public Property tpExameOcup() As Short
        Get
            Return Me.tpExameOcupField
        End Get
        Set
            Me.tpExameOcupField = value
        End Set
    End Property

    Public Property aso() As eSocialEvtMonitExMedOcupAso
        Get
            Return Me.asoField
        End Get
        Set
            Me.asoField = value
        End Set
    End Property

    Public Property respMonit() As eSocialEvtMonitExMedOcupRespMonit
        Get
            Return Me.respMonitField
        End Get
        Set
            Me.respMonitField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class eSocialEvtMonitExMedOcupAso

    ''' <summary>
    ''' Only the date part is written. A value that was never set appears as 0001-01-01.
    ''' </summary>
    Private dtAsoField As Date

    ''' <summary>
    ''' A Short with no Specified flag, so the element is always present.
    ''' </summary>
    Private resAsoField As Short

    Private exameField() As eSocialEvtMonitExMedOcupAsoExame

    Private medicoField As eSocialEvtMonitExMedOcupAsoMedico

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtAso() As Date
        Get
            Return Me.dtAsoField
        End Get
        Set
            Me.dtAsoField = value
        End Set
    End Property

    Public Property resAso() As Short
        Get
            Return Me.resAsoField
        End Get
        Set
            Me.resAsoField = value
        End Set
    End Property

    ''' <summary>
    ''' Each entry is written as a repeated exame sibling with no wrapper, and a null array writes
    ''' none. The getter returns the stored array, so changes to its elements show up in this
    ''' object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("exame")> _
    Public Property exame() As eSocialEvtMonitExMedOcupAsoExame()
        Get
            Return Me.exameField
        End Get
        Set
            Me.exameField = value
        End Set
    End Property

    Public Property medico() As eSocialEvtMonitExMedOcupAsoMedico
        Get
            Return Me.medicoField
        End Get
        Set
            Me.medicoField = value
        End Set
    End Property
End Class

''' <summary>
''' Only indResult among the value types here is optional. dtExm and ordExame are always written.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class eSocialEvtMonitExMedOcupAsoExame

    Private dtExmField As Date

    Private procRealizadoField As String

    Private obsProcField As String

    Private ordExameField As Short

    ''' <summary>
    ''' Pairs with indResultSpecified. Setting indResult = 2 while leaving the flag False writes no
    ''' indResult element.
    ''' </summary>
    Private indResultField As Short

    Private indResultFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtExm() As Date
        Get
            Return Me.dtExmField
        End Get
        Set
            Me.dtExmField = value
        End Set
    End Property

    ''' <summary>
    ''' The schema type is xs:integer, but the value is held as a string, so no Short or Integer
    ''' range limits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property procRealizado() As String
        Get
            Return Me.procRealizadoField
        End Get
        Set
            Me.procRealizadoField = value
        End Set
    End Property

    Public Property obsProc() As String
        Get
            Return Me.obsProcField
        End Get
        Set
            Me.obsProcField = value
        End Set
    End Property

    Public Property ordExame() As Short
        Get
            Return Me.ordExameField
        End Get
        Set
            Me.ordExameField = value
        End Set
    End Property

    Public Property indResult() As Short
        Get
            Return Me.indResultField
        End Get
        Set
            Me.indResultField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML, and the serializer links it to indResult by name.
    ''' Deserialization sets it to True only when the indResult element was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property indResultSpecified() As Boolean
        Get
            Return Me.indResultFieldSpecified
        End Get
        Set
            Me.indResultFieldSpecified = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class eSocialEvtMonitExMedOcupAsoMedico

    Private cpfMedField As String

    Private nisMedField As String

    Private nmMedField As String

    Private nrCRMField As String

    ''' <summary>
    ''' An enum is a value type, so ufCRM is always written. If it was never set it shows the first
    ''' member, AC.
    ''' </summary>
    Private ufCRMField As eSocialEvtMonitExMedOcupAsoMedicoUfCRM

    Public Property cpfMed() As String
        Get
            Return Me.cpfMedField
        End Get
        Set
            Me.cpfMedField = value
        End Set
    End Property

    Public Property nisMed() As String
        Get
            Return Me.nisMedField
        End Get
        Set
            Me.nisMedField = value
        End Set
    End Property

    Public Property nmMed() As String
        Get
            Return Me.nmMedField
        End Get
        Set
            Me.nmMedField = value
        End Set
    End Property

    Public Property nrCRM() As String
        Get
            Return Me.nrCRMField
        End Get
        Set
            Me.nrCRMField = value
        End Set
    End Property

    Public Property ufCRM() As eSocialEvtMonitExMedOcupAsoMedicoUfCRM
        Get
            Return Me.ufCRMField
        End Get
        Set
            Me.ufCRMField = value
        End Set
    End Property
End Class

''' <summary>
''' Each value is written as the member's name. Reading text that matches no member makes
''' XmlSerializer throw InvalidOperationException.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Enum eSocialEvtMonitExMedOcupAsoMedicoUfCRM
    AC
    AL
    AM
    AP
    BA
    CE
    DF
    ES
    GO
    MA
    MG
    MS
    MT
    PA
    PB
    PE
    PI
    PR
    RJ
    RN
    RO
    RR
    RS
    SC
    SE
    SP
    ''' <summary>
    ''' The brackets let the VB keyword To serve as a member name, and the XML text is still TO.
    ''' </summary>
    [TO]
End Enum

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Class eSocialEvtMonitExMedOcupRespMonit

    Private cpfRespField As String

    Private nmRespField As String

    Private nrCRMField As String

    ''' <summary>
    ''' Uses its own enum type, so a value from medico.ufCRM must be converted before it can be
    ''' assigned here.
    ''' </summary>
    Private ufCRMField As eSocialEvtMonitExMedOcupRespMonitUfCRM

    Public Property cpfResp() As String
        Get
            Return Me.cpfRespField
        End Get
        Set
            Me.cpfRespField = value
        End Set
    End Property

    Public Property nmResp() As String
        Get
            Return Me.nmRespField
        End Get
        Set
            Me.nmRespField = value
        End Set
    End Property

    Public Property nrCRM() As String
        Get
            Return Me.nrCRMField
        End Get
        Set
            Me.nrCRMField = value
        End Set
    End Property

    Public Property ufCRM() As eSocialEvtMonitExMedOcupRespMonitUfCRM
        Get
            Return Me.ufCRMField
        End Get
        Set
            Me.ufCRMField = value
        End Set
    End Property
End Class

''' <summary>
''' Lists the same 27 names in the same order as eSocialEvtMonitExMedOcupAsoMedicoUfCRM, so
''' converting by underlying value maps AC to AC and TO to TO. Reordering either enum alone would
''' break that mapping.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v02_05_00")> _
Public Enum eSocialEvtMonitExMedOcupRespMonitUfCRM
    AC
    AL
    AM
    AP
    BA
    CE
    DF
    ES
    GO
    MA
    MG
    MS
    MT
    PA
    PB
    PE
    PI
    PR
    RJ
    RN
    RO
    RR
    RS
    SC
    SE
    SP
    [TO]
End Enum

End Namespace
