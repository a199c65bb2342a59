' Groups the EPC and EPI usage answers for one risk factor, serialized as an anonymous schema
' type. The two usage flags are always written, and the individual items appear as repeated epi
' children.
Imports System.Xml.Serialization

Namespace ns_evtExpRisco
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtExpRisco/v02_05_00")>  _
Public Class eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpi
    
    ''' <summary>
    ''' utilizEPC and utilizEPI are shorts with no Specified flag, so both always appear, as 0 if
    ''' unset.
    ''' </summary>
    Private utilizEPCField As Short
    
    ''' <summary>
    ''' eficEpc is written only when it is not Nothing.
    ''' </summary>
    Private eficEpcField As String
    
    Private utilizEPIField As Short
    
    ''' <summary>
    ''' Each entry becomes one epi element in array order with no wrapper, and Nothing or an empty
    ''' array writes none, whatever utilizEPI holds.
    ''' </summary>
    Private epiField() As eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpiEpi
    
    '''<remarks/>
    Public Property utilizEPC() As Short
        Get
            Return Me.utilizEPCField
        End Get
        Set
            Me.utilizEPCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property eficEpc() As String
        Get
            Return Me.eficEpcField
        End Get
        Set
            Me.eficEpcField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property utilizEPI() As Short
        Get
            Return Me.utilizEPIField
        End Get
        Set
            Me.utilizEPIField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("epi")>  _
    Public Property epi() As eSocialEvtExpRiscoInfoExpRiscoFatRiscoEpcEpiEpi()
        Get
            Return Me.epiField
        End Get
        Set
            Me.epiField = value
        End Set
    End Property
End Class
End Namespace
