' Models the accident location as an anonymous schema type serialized under
' eSocialEvtCATCat.localAcidente. It holds two groups of location members side by side: the
' street, cep, codMunic and uf group, and the pais and codPostal pair. Nothing here enforces which
' group is filled. Strings left Nothing are omitted, tpLocal is always written, and uf appears
' only when ufSpecified is True.
Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Class eSocialEvtCATCatLocalAcidente
    
    ''' <summary>
    ''' A Short with no Specified flag, so an unset value is written as 0.
    ''' </summary>
    Private tpLocalField As Short
    
    ''' <summary>
    ''' Every string member in this class is optional to the serializer and omitted when Nothing,
    ''' and none is checked for length or format here.
    ''' </summary>
    Private dscLocalField As String
    
    Private codAmbField As String
    
    Private tpLogradField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private complementoField As String
    
    Private bairroField As String
    
    ''' <summary>
    ''' cep is plain text, so any formatting characters are kept exactly as set.
    ''' </summary>
    Private cepField As String
    
    ''' <summary>
    ''' Integer-typed in the schema but stored as a string, so no numeric parsing occurs in this
    ''' class.
    ''' </summary>
    Private codMunicField As String
    
    ''' <summary>
    ''' Written by enum member name, and only when ufSpecified is True, so setting this alone does
    ''' not put it in the output.
    ''' </summary>
    Private ufField As eSocialEvtCATCatLocalAcidenteUF
    
    ''' <summary>
    ''' The serializer reads this flag by the Specified naming convention, and XmlIgnore hides it
    ''' from the XML. On read it is set True when uf is present and left False otherwise, in which
    ''' case uf holds its enum default.
    ''' </summary>
    Private ufFieldSpecified As Boolean
    
    Private paisField As String
    
    Private codPostalField As String
    
    ''' <summary>
    ''' A nested object written as its own element only when it is not Nothing.
    ''' </summary>
    Private ideLocalAcidField As eSocialEvtCATCatLocalAcidenteIdeLocalAcid
    
    '''<remarks/>
    Public Property tpLocal() As Short
        Get
            Return Me.tpLocalField
        End Get
        Set
            Me.tpLocalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dscLocal() As String
        Get
            Return Me.dscLocalField
        End Get
        Set
            Me.dscLocalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codAmb() As String
        Get
            Return Me.codAmbField
        End Get
        Set
            Me.codAmbField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tpLograd() As String
        Get
            Return Me.tpLogradField
        End Get
        Set
            Me.tpLogradField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dscLograd() As String
        Get
            Return Me.dscLogradField
        End Get
        Set
            Me.dscLogradField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrLograd() As String
        Get
            Return Me.nrLogradField
        End Get
        Set
            Me.nrLogradField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property complemento() As String
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set
            Me.bairroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cep() As String
        Get
            Return Me.cepField
        End Get
        Set
            Me.cepField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codMunic() As String
        Get
            Return Me.codMunicField
        End Get
        Set
            Me.codMunicField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property uf() As eSocialEvtCATCatLocalAcidenteUF
        Get
            Return Me.ufField
        End Get
        Set
            Me.ufField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ufSpecified() As Boolean
        Get
            Return Me.ufFieldSpecified
        End Get
        Set
            Me.ufFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property pais() As String
        Get
            Return Me.paisField
        End Get
        Set
            Me.paisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codPostal() As String
        Get
            Return Me.codPostalField
        End Get
        Set
            Me.codPostalField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ideLocalAcid() As eSocialEvtCATCatLocalAcidenteIdeLocalAcid
        Get
            Return Me.ideLocalAcidField
        End Get
        Set
            Me.ideLocalAcidField = value
        End Set
    End Property
End Class
End Namespace
