''' <summary>
''' Holds the user-interface message strings as shared public fields, each starting empty, and
''' stores the chosen language in the application settings. SetLingua writes the enum member's name,
''' such as "EN" for value 2, into My.Settings.Lingua and saves immediately. If anything fails, it
''' returns False instead of throwing. Values start at 1, so a zero eLingue has no name and GetName
''' yields Nothing for it.
''' </summary>
Public Module ModLingue

#Region "ENUMERATION"

    Public Enum eLingue
        IT = 1
        EN = 2
    End Enum

#End Region

#Region "PROPRIETIES"


#Region "COMUNE"

    Public strErrore As String = String.Empty

    Public strAttenzione As String = String.Empty

    Public strDomanda_AggiornaOrario As String = String.Empty

    Public strDomanda_AvviaSoftwareAssistenza As String = String.Empty

#End Region

#Region "VERIFICA ORARIO"

    Public strAvviso_DataOraDiversa1 As String = String.Empty

    Public strAvviso_DataOraDiversa2 As String = String.Empty

#End Region

#Region "CONNESSIONE"

    Public strAvviso_ConnessioneDecoder1 As String = String.Empty

    Public strAvviso_ConnessioneDecoder2 As String = String.Empty

    Public strAvviso_ConnessioneDecoderCom As String = String.Empty

    Public strAvviso_ConnessioneDecoderEth As String = String.Empty

    Public strAvviso_SelezionareCom As String = String.Empty

    Public strAvviso_PortaCom As String = String.Empty

    Public strAvviso_InserireIndirizzoIp As String = String.Empty

#End Region

    Public strErrore_RTCC As String = String.Empty

#End Region

#Region "METHODS"

#Region "SUB / FUNCTIONS "

    Public Function SetLingua(e As eLingue) As Boolean
        Try
            My.Settings.Lingua = System.Enum.GetName(GetType(eLingue), e)
            My.Settings.Save()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

#End Region

End Module
