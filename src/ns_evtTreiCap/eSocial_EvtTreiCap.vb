' Models a nested XML record in its own namespace. eSocialEvtTreiCapTreiCap holds a code, a note
' and one eSocialEvtTreiCapTreiCapInfoComplem, which in turn holds a date, three optional numbers
' and a repeated list of eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp entries. XmlSerializer
' walks this chain from outer to inner, and a Nothing reference at any level stops it, so a
' missing infoComplem drops that whole block and a Nothing array drops every ideProfResp element.
' TIdeVinculoEstag and TEmpregador repeat the shape of the same-named classes in ns_evtToxic but
' are distinct types tied to this namespace, so values have to be copied member by member between
' them.
Namespace ns_evtTreiCap

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00")>
    Partial Public Class TIdeVinculoEstag

        ''' <summary>
        ''' Text with no format check; Nothing leaves cpfTrab out of the XML.
        ''' </summary>
        Private cpfTrabField As String

        Private nisTrabField As String

        Private matriculaField As String

        ''' <summary>
        ''' Text mapped to xs:integer; the class keeps it exactly as assigned and never parses it.
        ''' </summary>
        Private codCategField As String

        '''<remarks/>
        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set
                Me.cpfTrabField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nisTrab() As String
            Get
                Return Me.nisTrabField
            End Get
            Set
                Me.nisTrabField = value
            End Set
        End Property

        '''<remarks/>
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set
                Me.codCategField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00")>
    Partial Public Class TEmpregador

        ''' <summary>
        ''' No Specified flag, so this Short is always written and an unset instance emits 0.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True,
                                               [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00")>
    Partial Public Class eSocialEvtTreiCapTreiCap

        ''' <summary>
        ''' Also text mapped to xs:integer, with no numeric parsing on the .NET side; Nothing omits
        ''' the element.
        ''' </summary>
        Private codTreiCapField As String

        Private obsTreiCapField As String

        ''' <summary>
        ''' Not created by default, so code must assign a new eSocialEvtTreiCapTreiCapInfoComplem
        ''' before setting anything inside it. Writing infoComplem.dtTreiCap on a fresh instance
        ''' throws NullReferenceException, and leaving it Nothing simply omits the block.
        ''' </summary>
        Private infoComplemField As eSocialEvtTreiCapTreiCapInfoComplem

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>
        Public Property codTreiCap() As String
            Get
                Return Me.codTreiCapField
            End Get
            Set
                Me.codTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        Public Property obsTreiCap() As String
            Get
                Return Me.obsTreiCapField
            End Get
            Set
                Me.obsTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        Public Property infoComplem() As eSocialEvtTreiCapTreiCapInfoComplem
            Get
                ' Returns the same instance held in the field, so changes made through the
                ' returned object are seen by the outer record when it is serialized.
                Return Me.infoComplemField
            End Get
            Set
                Me.infoComplemField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True,
                                               [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00")>
    Partial Public Class eSocialEvtTreiCapTreiCapInfoComplem

        ''' <summary>
        ''' Mapped to a date-only value, so any time of day is dropped; with no Specified flag it is
        ''' always written, and an unset instance writes Date's minimum value.
        ''' </summary>
        Private dtTreiCapField As Date

        ''' <summary>
        ''' Written through XmlConvert, which uses invariant formatting: 1.5 is emitted as 1.5
        ''' whatever the thread culture, but only while durTreiCapSpecified is True.
        ''' </summary>
        Private durTreiCapField As Double

        ''' <summary>
        ''' All three Specified flags here start False, so setting durTreiCap, modTreiCap or
        ''' tpTreiCap on its own emits nothing. Each value needs its own flag set to True, and
        ''' XmlSerializer sets each flag when the matching element is read.
        ''' </summary>
        Private durTreiCapFieldSpecified As Boolean

        Private modTreiCapField As Short

        Private modTreiCapFieldSpecified As Boolean

        Private tpTreiCapField As Short

        Private tpTreiCapFieldSpecified As Boolean

        ''' <summary>
        ''' A fixed-size array that starts as Nothing; adding an entry means building a larger
        ''' array, for example with ReDim Preserve, and assigning it back through ideProfResp.
        ''' </summary>
        Private ideProfRespField As eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp()

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property dtTreiCap() As Date
            Get
                Return Me.dtTreiCapField
            End Get
            Set
                Me.dtTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        Public Property durTreiCap() As Double
            Get
                Return Me.durTreiCapField
            End Get
            Set
                Me.durTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property durTreiCapSpecified() As Boolean
            Get
                ' Returns the flag XmlSerializer consults before writing durTreiCap; XmlIgnore
                ' keeps the flag itself out of the output.
                Return Me.durTreiCapFieldSpecified
            End Get
            Set
                Me.durTreiCapFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property modTreiCap() As Short
            Get
                Return Me.modTreiCapField
            End Get
            Set
                Me.modTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property modTreiCapSpecified() As Boolean
            Get
                Return Me.modTreiCapFieldSpecified
            End Get
            Set
                Me.modTreiCapFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpTreiCap() As Short
            Get
                Return Me.tpTreiCapField
            End Get
            Set
                Me.tpTreiCapField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property tpTreiCapSpecified() As Boolean
            Get
                Return Me.tpTreiCapFieldSpecified
            End Get
            Set
                Me.tpTreiCapFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ideProfResp")>
        Public Property ideProfResp() As eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp()
            Get
                ' Because the element name is set on the array property, each entry becomes a
                ' repeated sibling ideProfResp element directly inside infoComplem, with no
                ' wrapping list element; two entries produce two ideProfResp elements in array
                ' order.
                Return Me.ideProfRespField
            End Get
            Set
                Me.ideProfRespField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True,
                                               [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTreiCap/v02_05_00")>
    Partial Public Class eSocialEvtTreiCapTreiCapInfoComplemIdeProfResp

        ''' <summary>
        ''' cpfProf, nmProf, formProf and codCBO are written only when not Nothing, and their text
        ''' is never checked here.
        ''' </summary>
        Private cpfProfField As String

        Private nmProfField As String

        ''' <summary>
        ''' tpProf and nacProf are Shorts with no Specified flag, so both are always written, as 0
        ''' if never assigned.
        ''' </summary>
        Private tpProfField As Short

        Private formProfField As String

        Private codCBOField As String

        Private nacProfField As Short

        '''<remarks/>
        Public Property cpfProf() As String
            Get
                Return Me.cpfProfField
            End Get
            Set
                Me.cpfProfField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nmProf() As String
            Get
                Return Me.nmProfField
            End Get
            Set
                Me.nmProfField = value
            End Set
        End Property

        '''<remarks/>
        Public Property tpProf() As Short
            Get
                Return Me.tpProfField
            End Get
            Set
                Me.tpProfField = value
            End Set
        End Property

        '''<remarks/>
        Public Property formProf() As String
            Get
                Return Me.formProfField
            End Get
            Set
                Me.formProfField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codCBO() As String
            Get
                Return Me.codCBOField
            End Get
            Set
                Me.codCBOField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nacProf() As Short
            Get
                Return Me.nacProfField
            End Get
            Set
                Me.nacProfField = value
            End Set
        End Property

    End Class

End Namespace
