' Defines two XML-serializable data holders that share one XML namespace: TPeriodoValidade holds a
' pair of text bounds, and TDadosAmbiente holds four strings and two Short values. Every property
' passes straight through to its private field with no checks, so XmlSerializer writes exactly
' what was assigned and stores what it reads unchanged. The only members that depend on each other
' are tpInsc and tpInscSpecified, which together decide whether that element appears.
Namespace ns_evtTabAmbiente

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")>
    Partial Public Class TPeriodoValidade

        ''' <summary>
        ''' Held as text rather than Date, so no format is enforced here; a Nothing value makes
        ''' XmlSerializer leave the element out, and fimValid behaves the same way.
        ''' </summary>
        Private iniValidField As String

        Private fimValidField As String

        '''<remarks/>
        Public Property iniValid() As String
            Get
                Return Me.iniValidField
            End Get
            Set
                Me.iniValidField = value
            End Set
        End Property

        '''<remarks/>
        Public Property fimValid() As String
            Get
                Return Me.fimValidField
            End Get
            Set
                Me.fimValidField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabAmbiente/v02_05_00")>
    Partial Public Class TDadosAmbiente

        Private nmAmbField As String

        Private dscAmbField As String

        ''' <summary>
        ''' A Short with no Specified companion, so it is always written; an instance whose localAmb
        ''' was never set emits 0.
        ''' </summary>
        Private localAmbField As Short

        Private tpInscField As Short

        ''' <summary>
        ''' Starts False, so assigning tpInsc alone writes nothing: tpInsc = 1 with this flag False
        ''' omits the element, and it is written only after tpInscSpecified = True. When reading,
        ''' XmlSerializer sets this flag to True if the element was present.
        ''' </summary>
        Private tpInscFieldSpecified As Boolean

        Private nrInscField As String

        Private codLotacaoField As String

        '''<remarks/>
        Public Property nmAmb() As String
            Get
                Return Me.nmAmbField
            End Get
            Set
                Me.nmAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property dscAmb() As String
            Get
                Return Me.dscAmbField
            End Get
            Set
                Me.dscAmbField = value
            End Set
        End Property

        '''<remarks/>
        Public Property localAmb() As Short
            Get
                Return Me.localAmbField
            End Get
            Set
                Me.localAmbField = value
            End Set
        End Property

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
        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set
                ' XmlIgnore on this property keeps the flag itself out of the XML; XmlSerializer
                ' only consults it to decide whether tpInsc is written.
                Me.tpInscFieldSpecified = value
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

        '''<remarks/>
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property

    End Class

End Namespace
