' Describes the XML-serializable shapes for one event namespace: two small blocks of strings and a
' Short, and an exam record whose ufCRM member takes its values from a fixed enumeration. The
' Imports line lets the exam record use the short XmlIgnore form. Properties are bare
' pass-throughs to private fields, and all serialization behaviour comes from attributes. These
' are date-only formatting for dtExame, an xs:integer mapping for the text in codCateg, and a
' Specified flag that makes ufCRM optional even though an enum can never be Nothing.
Imports System.Xml.Serialization

Namespace ns_evtToxic

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00")>
    Partial Public Class TIdeVinculoEstag

        Private cpfTrabField As String

        Private nisTrabField As String

        Private matriculaField As String

        ''' <summary>
        ''' Stored and exposed as a String yet mapped to xs:integer, so the class does no numeric
        ''' parsing; the text is written as assigned, and Nothing omits the element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00")>
    Partial Public Class TEmpregador

        ''' <summary>
        ''' Always written, even when unset, because there is no Specified flag; the default is 0.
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
                                               [Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00")>
    Partial Public Class eSocialEvtToxicToxicologico

        ''' <summary>
        ''' With no Specified flag this is always written; the date-only mapping on dtExame drops
        ''' any time of day, and an unset instance writes Date's minimum value rather than omitting
        ''' the element.
        ''' </summary>
        Private dtExameField As Date

        Private cnpjLabField As String

        Private codSeqExameField As String

        Private nmMedField As String

        Private nrCRMField As String

        ''' <summary>
        ''' An enum field starts at its first member, AC, so the companion flag is what marks
        ''' absence: with ufCRMSpecified False nothing is written, and with it True but ufCRM never
        ''' assigned, the element carries AC.
        ''' </summary>
        Private ufCRMField As eSocialEvtToxicToxicologicoUfCRM

        Private ufCRMFieldSpecified As Boolean

        ''' <summary>
        ''' Plain text with no format check; Nothing omits the element.
        ''' </summary>
        Private indRecusaField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property dtExame() As Date
            Get
                Return Me.dtExameField
            End Get
            Set
                Me.dtExameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property cnpjLab() As String
            Get
                Return Me.cnpjLabField
            End Get
            Set
                Me.cnpjLabField = value
            End Set
        End Property

        '''<remarks/>
        Public Property codSeqExame() As String
            Get
                Return Me.codSeqExameField
            End Get
            Set
                Me.codSeqExameField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nmMed() As String
            Get
                Return Me.nmMedField
            End Get
            Set
                Me.nmMedField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrCRM() As String
            Get
                Return Me.nrCRMField
            End Get
            Set
                Me.nrCRMField = value
            End Set
        End Property

        '''<remarks/>
        Public Property ufCRM() As eSocialEvtToxicToxicologicoUfCRM
            Get
                ' Returns the stored member even when ufCRMSpecified is False, so code reading a
                ' deserialized object must check the flag before treating AC as a real value.
                Return Me.ufCRMField
            End Get
            Set
                Me.ufCRMField = value
            End Set
        End Property

        '''<remarks/>
        <XmlIgnore()>
        Public Property ufCRMSpecified() As Boolean
            Get
                Return Me.ufCRMFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps the flag itself out of the XML; XmlSerializer consults it to
                ' decide whether to write ufCRM, and sets it to True when reading a document that
                ' contains ufCRM.
                Me.ufCRMFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        Public Property indRecusa() As String
            Get
                Return Me.indRecusaField
            End Get
            Set
                Me.indRecusaField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' XmlSerializer writes and reads these members by name, so the element text is the two letters
    ''' shown. TO needs brackets only because To is a Visual Basic keyword, and it still maps to the
    ''' text TO. Reading text that matches no member makes deserialization throw
    ''' InvalidOperationException, so adding or renaming a member changes which documents can be
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
     System.SerializableAttribute(),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True,
                                               [Namespace]:="http://www.esocial.gov.br/schema/evt/evtToxic/v02_05_00")>
    Public Enum eSocialEvtToxicToxicologicoUfCRM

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
