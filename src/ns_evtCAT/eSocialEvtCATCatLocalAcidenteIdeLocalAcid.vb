Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatLocalAcidenteIdeLocalAcid
    
    ''' <summary>
    ''' A Short with no companion Specified flag, so the serializer writes it every time, as 0 when
    ''' never assigned.
    ''' </summary>
    Private tpInscField As Short
    
    ''' <summary>
    ''' Kept as text so long digit strings with leading zeros survive; Nothing leaves the element
    ''' out.
    ''' </summary>
    Private nrInscField As String
    
    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set
            ' No range check on set; any Short is accepted and written as it is.
            Me.tpInscField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set
            Me.nrInscField = value
        End Set
    End Property
End Class
End Namespace
