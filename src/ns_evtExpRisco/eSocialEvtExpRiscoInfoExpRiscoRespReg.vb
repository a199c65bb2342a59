' Holds the RespReg block of the exposure-risk data and the state enum used by its ufOC member,
' both serialized by XmlSerializer as anonymous types in the schema namespace. Strings are written
' only when not Nothing. ideOC and ufOC are value types without Specified companions, so they
' always appear.
Imports System.Xml.Serialization

Namespace ns_evtExpRisco
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")>  _
Public Class eSocialEvtExpRiscoInfoExpRiscoRespReg
    
    Private cpfRespField As String
    
    Private nisRespField As String
    
    Private nmRespField As String
    
    ''' <summary>
    ''' A Short, always written, and 0 when never assigned.
    ''' </summary>
    Private ideOCField As Short
    
    ''' <summary>
    ''' dscOC is plain text and, like the other strings here, is left out of the output when
    ''' Nothing.
    ''' </summary>
    Private dscOCField As String
    
    Private nrOCField As String
    
    ''' <summary>
    ''' Unlike eSocialEvtCATCatAtestadoEmitente.ufOC, this has no Specified flag, so it is always
    ''' written. If never set it holds AC, the first enum member, which has the value 0. The enum
    ''' below is a distinct type from the ufOC enum used in ns_evtCAT.
    ''' </summary>
    Private ufOCField As eSocialEvtExpRiscoInfoExpRiscoRespRegUfOC
    
    '''<remarks/>
    Public Property cpfResp() As String
        Get
            Return Me.cpfRespField
        End Get
        Set
            Me.cpfRespField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nisResp() As String
        Get
            Return Me.nisRespField
        End Get
        Set
            Me.nisRespField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nmResp() As String
        Get
            Return Me.nmRespField
        End Get
        Set
            Me.nmRespField = value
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
    Public Property dscOC() As String
        Get
            Return Me.dscOCField
        End Get
        Set
            Me.dscOCField = value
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
    Public Property ufOC() As eSocialEvtExpRiscoInfoExpRiscoRespRegUfOC
        Get
            Return Me.ufOCField
        End Get
        Set
            ' Each enum member serializes as its own name. [TO] is bracketed only because TO is a
            ' Visual Basic keyword, and it still reads and writes as TO.
            Me.ufOCField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")>  _
Public Enum eSocialEvtExpRiscoInfoExpRiscoRespRegUfOC
    
    '''<remarks/>
    AC
    
    '''<remarks/>
    AL
    
    '''<remarks/>
    AM
    
    '''<remarks/>
    AP
    
    '''<remarks/>
    BA
    
    '''<remarks/>
    CE
    
    '''<remarks/>
    DF
    
    '''<remarks/>
    ES
    
    '''<remarks/>
    GO
    
    '''<remarks/>
    MA
    
    '''<remarks/>
    MG
    
    '''<remarks/>
    MS
    
    '''<remarks/>
    MT
    
    '''<remarks/>
    PA
    
    '''<remarks/>
    PB
    
    '''<remarks/>
    PE
    
    '''<remarks/>
    PI
    
    '''<remarks/>
    PR
    
    '''<remarks/>
    RJ
    
    '''<remarks/>
    RN
    
    '''<remarks/>
    RO
    
    '''<remarks/>
    RR
    
    '''<remarks/>
    RS
    
    '''<remarks/>
    SC
    
    '''<remarks/>
    SE
    
    '''<remarks/>
    SP
    
    '''<remarks/>
    [TO]
End Enum
End Namespace
