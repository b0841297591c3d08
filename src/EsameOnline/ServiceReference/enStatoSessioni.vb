' Declares the session states that a web service exchanges, as an XML-serializable enumeration
' whose members carry fixed numeric values 0 through 15. XmlSerializer writes and reads each value
' by its member name, so renaming a member changes the wire format even though the numbers stay
' the same.
Option Strict On
Option Explicit On


Namespace EsameOnline.ServiceReference
    
    ''' <summary>
    ''' Values are matched against the service schema by the XmlType namespace, so this namespace
    ''' must stay identical to the service's for deserialization to recognise the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ixnotro.it/")>  _
    Public Enum enStatoSessioni
        
        '''<remarks/>
        SessioneCreata = 0
        
        '''<remarks/>
        InizializzaSessione = 1
        
        '''<remarks/>
        CandidatiImportati = 2
        
        '''<remarks/>
        QuestionariGenerati = 3
        
        '''<remarks/>
        AccettazioneAperta = 4
        
        '''<remarks/>
        AccettazioneChiusa = 5
        
        '''<remarks/>
        QuestionariDistribuiti = 6
        
        '''<remarks/>
        EsameAvviato = 7
        
        '''<remarks/>
        EsameTerminato = 8
        
        '''<remarks/>
        RisultatiCalcolati = 9
        
        '''<remarks/>
        ChiudiSessione = 10
        
        '''<remarks/>
        ValidaRisultati = 11
        
        '''<remarks/>
        RisultatiInviati = 12
        
        '''<remarks/>
        InviaPecRisultati = 13
        
        '''<remarks/>
        ArchiviaSessione = 14
        
        '''<remarks/>
        InvioRisultatiInCorso = 15
    End Enum
    
End Namespace
