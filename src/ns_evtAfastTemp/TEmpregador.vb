' Holds the two values of an employer identification block for XmlSerializer, which maps each
' public property to a child element of the same name in the schema namespace given on the class.
Imports System.Xml.Serialization

Namespace ns_evtAfastTemp
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v02_05_00")>  _
Public Class TEmpregador
    
    ''' <summary>
    ''' A Short is a value type, so the serializer always writes it and emits 0 when it was never
    ''' set.
    ''' </summary>
    Private tpInscField As Short
    
    Private nrInscField As String
    
    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set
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
