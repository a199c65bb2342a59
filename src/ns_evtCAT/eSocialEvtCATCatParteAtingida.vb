' Holds one entry of the array in eSocialEvtCATCat, serialized as a separate parteAtingida element
' carrying an integer-typed code held as text and a lateralidade number.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatParteAtingida
    
    ''' <summary>
    ''' An xs:integer value kept as a string, so it is written as set without numeric conversion.
    ''' </summary>
    Private codParteAtingField As String
    
    ''' <summary>
    ''' A Short without a Specified flag, so it is always written and defaults to 0.
    ''' </summary>
    Private lateralidadeField As Short
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codParteAting() As String
        Get
            Return Me.codParteAtingField
        End Get
        Set
            Me.codParteAtingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lateralidade() As Short
        Get
            Return Me.lateralidadeField
        End Get
        Set
            Me.lateralidadeField = value
        End Set
    End Property
End Class
End Namespace
