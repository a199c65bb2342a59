' Maps the XML elements of the evtTabAmbiente schema namespace onto plain classes for
' XmlSerializer. eSocialEvtTabAmbienteInfoAmbiente carries exactly one of three actions in its
' Item property, and the XML element name selects which one. Inclusao pairs the TIdeAmbiente key
' with dadosAmbiente, alteracao adds novaValidade to those two, and exclusao carries only the key.
' All three action classes reuse TIdeAmbiente, so one key shape identifies the entry in every
' case.
Namespace ns_evtTabAmbiente

''' <summary>
''' The validity bounds are plain strings, so no date format is parsed or checked in this class.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class TIdeAmbiente

    Private codAmbField As String

    Private iniValidField As String

    Private fimValidField As String

    Public Property codAmb() As String
        Get
            Return Me.codAmbField
        End Get
        Set
            Me.codAmbField = value
        End Set
    End Property

    Public Property iniValid() As String
        Get
            Return Me.iniValidField
        End Get
        Set
            Me.iniValidField = value
        End Set
    End Property

    Public Property fimValid() As String
        Get
            Return Me.fimValidField
        End Get
        Set
            Me.fimValidField = value
        End Set
    End Property
End Class

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class TEmpregador

    ''' <summary>
    ''' A Short with no Specified flag, so it is always written, as 0 when unset.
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

<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class eSocialEvtTabAmbienteInfoAmbiente

    ''' <summary>
    ''' Typed as Object so that it can hold any of the three action classes listed on the property.
    ''' </summary>
    Private itemField As Object

    ''' <summary>
    ''' On write, the runtime type of Item picks the element name: an Exclusao instance is written
    ''' as exclusao. Assigning a type not listed here makes serialization throw
    ''' InvalidOperationException. On read, the element found decides the class, so callers test it
    ''' with TypeOf.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("alteracao", GetType(eSocialEvtTabAmbienteInfoAmbienteAlteracao)), _
     System.Xml.Serialization.XmlElementAttribute("exclusao", GetType(eSocialEvtTabAmbienteInfoAmbienteExclusao)), _
     System.Xml.Serialization.XmlElementAttribute("inclusao", GetType(eSocialEvtTabAmbienteInfoAmbienteInclusao))> _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the key, the new data and a new validity period. Each child is left out of the output
''' when null.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class eSocialEvtTabAmbienteInfoAmbienteAlteracao

    Private ideAmbienteField As TIdeAmbiente

    Private dadosAmbienteField As TDadosAmbiente

    Private novaValidadeField As TPeriodoValidade

    Public Property ideAmbiente() As TIdeAmbiente
        Get
            Return Me.ideAmbienteField
        End Get
        Set
            Me.ideAmbienteField = value
        End Set
    End Property

    Public Property dadosAmbiente() As TDadosAmbiente
        Get
            Return Me.dadosAmbienteField
        End Get
        Set
            Me.dadosAmbienteField = value
        End Set
    End Property

    Public Property novaValidade() As TPeriodoValidade
        Get
            Return Me.novaValidadeField
        End Get
        Set
            Me.novaValidadeField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the key and the data to add, and has no validity-change member.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class eSocialEvtTabAmbienteInfoAmbienteInclusao

    Private ideAmbienteField As TIdeAmbiente

    Private dadosAmbienteField As TDadosAmbiente

    Public Property ideAmbiente() As TIdeAmbiente
        Get
            Return Me.ideAmbienteField
        End Get
        Set
            Me.ideAmbienteField = value
        End Set
    End Property

    Public Property dadosAmbiente() As TDadosAmbiente
        Get
            Return Me.dadosAmbienteField
        End Get
        Set
            Me.dadosAmbienteField = value
        End Set
    End Property
End Class

''' <summary>
''' Only the key is needed to name the entry being removed.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")> _
Public Class eSocialEvtTabAmbienteInfoAmbienteExclusao

    Private ideAmbienteField As TIdeAmbiente

    Public Property ideAmbiente() As TIdeAmbiente
        Get
            Return Me.ideAmbienteField
        End Get
        Set
            Me.ideAmbienteField = value
        End Set
    End Property
End Class

End Namespace
