Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatAgenteCausador
    
    ''' <summary>
    ''' Holds the code as text even though the XML element is typed integer, so no numeric
    ''' conversion happens in this class.
    ''' </summary>
    Private codAgntCausadorField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codAgntCausador() As String
        Get
            ' Returned exactly as stored; while it is Nothing, no codAgntCausador element is
            ' written at all.
            Return Me.codAgntCausadorField
        End Get
        Set
            Me.codAgntCausadorField = value
        End Set
    End Property
End Class
End Namespace
