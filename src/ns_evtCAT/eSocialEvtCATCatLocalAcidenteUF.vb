Imports System.Xml.Serialization

Namespace ns_evtCAT
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v02_05_00")>  _
Public Enum eSocialEvtCATCatLocalAcidenteUF
    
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
