' Maps the XML elements of the evtExpRisco schema namespace onto plain classes that XmlSerializer
' reads and writes. eSocialEvtExpRiscoInfoExpRisco holds the other nested classes: repeated
' infoAmb entries, one infoAtiv that itself repeats ativPericInsal, repeated fatRisco entries that
' each carry optional measurements and an epcEpi child, repeated respReg entries and one obs.
' TIdeVinculoEstag and TEmpregador are named schema types that stand on their own. No property
' validates, copies or computes anything, so every rule comes from serializer conventions:
' element-name attributes, Specified flags and the date and integer data types. The one pairing
' callers must keep is to set a Specified flag whenever they set its value.
Namespace ns_evtExpRisco

''' <summary>
''' Bound to a named type in this event's namespace, so a class with the same name in another
''' namespace is a different type and cannot be assigned here. All four members are strings, and a
''' null value leaves its element out of the output.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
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
    ''' The schema type is xs:integer, but the value is kept as text, so no Int32 or Int64 range
    ''' limits what this object can hold.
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

''' <summary>
''' The inscription type is a Short and the number is a String, so only nrInsc can be left out of
''' the output by setting it to null.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class TEmpregador

    ''' <summary>
    ''' Short is a value type with no Specified flag, so this element is always written and shows 0
    ''' if it was never set.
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
''' An anonymous type has no schema type name of its own. Its members are written directly inside
''' the enclosing element.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRisco

    ''' <summary>
    ''' With the date data type only the calendar date is written and any time of day is dropped. A
    ''' value that was never set is Date.MinValue and is written as 0001-01-01.
    ''' </summary>
    Private dtIniCondicaoField As Date

    ''' <summary>
    ''' A null array writes no infoAmb elements, and an empty array has the same effect.
    ''' </summary>
    Private infoAmbField() As eSocialEvtExpRiscoInfoExpRiscoInfoAmb

    Private infoAtivField As eSocialEvtExpRiscoInfoExpRiscoInfoAtiv

    Private fatRiscoField() As eSocialEvtExpRiscoInfoExpRiscoFatRisco

    Private respRegField() As eSocialEvtExpRiscoInfoExpRiscoRespReg

    Private obsField As eSocialEvtExpRiscoInfoExpRiscoObs

    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtIniCondicao() As Date
        Get
            Return Me.dtIniCondicaoField
        End Get
        Set
            Me.dtIniCondicaoField = value
        End Set
    End Property

    ''' <summary>
    ''' Naming the element on an array property writes each item as a repeated infoAmb sibling with
    ''' no wrapper element. Three items give three consecutive infoAmb elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("infoAmb")> _
    Public Property infoAmb() As eSocialEvtExpRiscoInfoExpRiscoInfoAmb()
        Get
            ' Returns the stored array itself, so changing its elements changes this object
            ' without any call to the setter.
            Return Me.infoAmbField
        End Get
        Set
            Me.infoAmbField = value
        End Set
    End Property

    ''' <summary>
    ''' A single child rather than an array: at most one infoAtiv is written, and it is left out
    ''' when null.
    ''' </summary>
    Public Property infoAtiv() As eSocialEvtExpRiscoInfoExpRiscoInfoAtiv
        Get
            Return Me.infoAtivField
        End Get
        Set
            Me.infoAtivField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened like infoAmb: each entry becomes its own fatRisco element, and null writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("fatRisco")> _
    Public Property fatRisco() As eSocialEvtExpRiscoInfoExpRiscoFatRisco()
        Get
            Return Me.fatRiscoField
        End Get
        Set
            Me.fatRiscoField = value
        End Set
    End Property

    ''' <summary>
    ''' Flattened like infoAmb: each entry becomes its own respReg element, and null writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("respReg")> _
    Public Property respReg() As eSocialEvtExpRiscoInfoExpRiscoRespReg()
        Get
            Return Me.respRegField
        End Get
        Set
            Me.respRegField = value
        End Set
    End Property

    ''' <summary>
    ''' Left out of the output when null.
    ''' </summary>
    Public Property obs() As eSocialEvtExpRiscoInfoExpRiscoObs
        Get
            Return Me.obsField
        End Get
        Set
            Me.obsField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one code string. It exists as a class so that the codAmb element sits inside each infoAmb
''' element.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoInfoAmb

    Private codAmbField As String

    Public Property codAmb() As String
        Get
            Return Me.codAmbField
        End Get
        Set
            Me.codAmbField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoInfoAtiv

    Private dscAtivDesField As String

    ''' <summary>
    ''' Repeated ativPericInsal elements nested inside infoAtiv, with no extra wrapper. Null writes
    ''' none.
    ''' </summary>
    Private ativPericInsalField() As eSocialEvtExpRiscoInfoExpRiscoInfoAtivAtivPericInsal

    Public Property dscAtivDes() As String
        Get
            Return Me.dscAtivDesField
        End Get
        Set
            Me.dscAtivDesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("ativPericInsal")> _
    Public Property ativPericInsal() As eSocialEvtExpRiscoInfoExpRiscoInfoAtivAtivPericInsal()
        Get
            Return Me.ativPericInsalField
        End Get
        Set
            Me.ativPericInsalField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoInfoAtivAtivPericInsal

    Private codAtivField As String

    Public Property codAtiv() As String
        Get
            Return Me.codAtivField
        End Get
        Set
            Me.codAtivField = value
        End Set
    End Property
End Class

''' <summary>
''' Mixes value types that are always written (tpAval) with optional value types that are controlled
''' by paired Specified flags (intConc, limTol, unMed). The string and epcEpi members are left out
''' when null.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoFatRisco

    Private codFatRisField As String

    ''' <summary>
    ''' No Specified flag, so tpAval is written even when it is 0.
    ''' </summary>
    Private tpAvalField As Short

    ''' <summary>
    ''' A Double cannot be null, so intConcSpecified decides whether the element appears. With
    ''' intConc = 12.5 and the flag still False, nothing is written. Set both to emit the value.
    ''' </summary>
    Private intConcField As Double

    ''' <summary>
    ''' On deserialization XmlSerializer sets this to True when the intConc element is present and
    ''' leaves it False when the element is absent.
    ''' </summary>
    Private intConcFieldSpecified As Boolean

    Private limTolField As Double

    ''' <summary>
    ''' Pairs with limTol the same way intConcFieldSpecified pairs with intConc.
    ''' </summary>
    Private limTolFieldSpecified As Boolean

    Private unMedField As Short

    ''' <summary>
    ''' Pairs with unMed. Without this flag a Short of 0 could not be told apart from a missing
    ''' element.
    ''' </summary>
    Private unMedFieldSpecified As Boolean

    Private tecMedicaoField As String

    Private insalubridadeField As String

    Private periculosidadeField As String

    Private aposentEspField As String

    Private epcEpiField As eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpi

    Public Property codFatRis() As String
        Get
            Return Me.codFatRisField
        End Get
        Set
            Me.codFatRisField = value
        End Set
    End Property

    Public Property tpAval() As Short
        Get
            Return Me.tpAvalField
        End Get
        Set
            Me.tpAvalField = value
        End Set
    End Property

    Public Property intConc() As Double
        Get
            Return Me.intConcField
        End Get
        Set
            Me.intConcField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. The serializer finds it by the name pattern member
    ''' plus Specified, so renaming it would break the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property intConcSpecified() As Boolean
        Get
            Return Me.intConcFieldSpecified
        End Get
        Set
            Me.intConcFieldSpecified = value
        End Set
    End Property

    Public Property limTol() As Double
        Get
            Return Me.limTolField
        End Get
        Set
            Me.limTolField = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same naming convention for limTol. If this flag stays False, limTol is dropped
    ''' from the output whatever its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property limTolSpecified() As Boolean
        Get
            Return Me.limTolFieldSpecified
        End Get
        Set
            Me.limTolFieldSpecified = value
        End Set
    End Property

    Public Property unMed() As Short
        Get
            Return Me.unMedField
        End Get
        Set
            Me.unMedField = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same naming convention for unMed. If this flag stays False, unMed is dropped
    ''' from the output whatever its value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property unMedSpecified() As Boolean
        Get
            Return Me.unMedFieldSpecified
        End Get
        Set
            Me.unMedFieldSpecified = value
        End Set
    End Property

    Public Property tecMedicao() As String
        Get
            Return Me.tecMedicaoField
        End Get
        Set
            Me.tecMedicaoField = value
        End Set
    End Property

    Public Property insalubridade() As String
        Get
            Return Me.insalubridadeField
        End Get
        Set
            Me.insalubridadeField = value
        End Set
    End Property

    Public Property periculosidade() As String
        Get
            Return Me.periculosidadeField
        End Get
        Set
            Me.periculosidadeField = value
        End Set
    End Property

    Public Property aposentEsp() As String
        Get
            Return Me.aposentEspField
        End Get
        Set
            Me.aposentEspField = value
        End Set
    End Property

    ''' <summary>
    ''' A single nested child, left out of the output when null.
    ''' </summary>
    Public Property epcEpi() As eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpi
        Get
            Return Me.epcEpiField
        End Get
        Set
            Me.epcEpiField = value
        End Set
    End Property
End Class

''' <summary>
''' Both members are strings and are left out when null, so an obs element with both members null is
''' written empty.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")> _
Public Class eSocialEvtExpRiscoInfoExpRiscoObs

    Private metErgField As String

    Private obsComplField As String

    Public Property metErg() As String
        Get
            Return Me.metErgField
        End Get
        Set
            Me.metErgField = value
        End Set
    End Property

    Public Property obsCompl() As String
        Get
            Return Me.obsComplField
        End Get
        Set
            Me.obsComplField = value
        End Set
    End Property
End Class

End Namespace
