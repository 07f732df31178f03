''' <summary>
''' Plain holders for framed messages, one class per message kind, with every field a String. Each
''' class has SM, Comando and ID first and CHKSUM and EM last, with its own payload fields in
''' between. No parsing or checks happen here, so each field stays Nothing until other code sets it.
''' </summary>
Public Class structGeneric
    Public SM As String
    Public Comando As String
    Public ID As String
    Public Param1 As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' Same frame layout as structGeneric, but with eight positional payload fields, Param1 to Param8,
''' instead of one.
''' </summary>
Public Class structTransito
    Public SM As String
    Public Comando As String
    Public ID As String
    Public Param1 As String
    Public Param2 As String
    Public Param3 As String
    Public Param4 As String
    Public Param5 As String
    Public Param6 As String
    Public Param7 As String
    Public Param8 As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' The widest payload in this file: eleven positional fields, Param1 to Param11, between ID and
''' CHKSUM.
''' </summary>
Public Class structStatoLettore
    Public SM As String
    Public Comando As String
    Public ID As String
    Public Param1 As String
    Public Param2 As String
    Public Param3 As String
    Public Param4 As String
    Public Param5 As String
    Public Param6 As String
    Public Param7 As String
    Public Param8 As String
    Public Param9 As String
    Public Param10 As String
    Public Param11 As String
    Public CHKSUM As String
    Public EM As String
End Class
Public Class structRispostaMemoriaDisponibile
    Public SM As String
    Public Comando As String
    Public ID As String
    Public MemoriaProcessore As String
    Public MemoriaLibera As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' Each date and time part is kept as its own string, so any numeric conversion or range check is
''' left to the code that fills or reads it.
''' </summary>
Public Class structRispostaConsultaDataOra
    Public SM As String
    Public Comando As String
    Public ID As String
    Public Anno As String
    Public Mese As String
    Public Giorno As String
    Public GiornoDellaSettimana As String
    Public Ore As String
    Public Minuti As String
    Public Secondi As String
    Public Millisecondi As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' Has only the common leading and trailing fields, with no payload between ID and CHKSUM.
''' </summary>
Public Class structRispostaImpostaIdLettore
    Public SM As String
    Public Comando As String
    Public ID As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' Three payload fields: a count and the two ends of a progressive range, all still strings.
''' </summary>
Public Class structRispostaNumeroTransitiMemorizzati
    Public SM As String
    Public Comando As String
    Public ID As String
    Public TransitiPresenti As String
    Public ProgressivoDa As String
    Public ProgressivoA As String
    Public CHKSUM As String
    Public EM As String
End Class
Public Class structRispostaConsultaImpostazioneSensibilita
    Public SM As String
    Public Comando As String
    Public ID As String
    Public SensibilitaSwitch As String
    Public LivelloSensibilita As String
    Public CHKSUM As String
    Public EM As String
End Class
''' <summary>
''' Three payload fields sit between ID and CHKSUM, and nothing in the class ties them to any
''' particular message.
''' </summary>
Public Class structErrore
    Public SM As String
    Public Comando As String
    Public ID As String
    Public MessaggioOrigine As String
    Public TipoErrore As String
    Public Parametro As String
    Public CHKSUM As String
    Public EM As String
End Class
