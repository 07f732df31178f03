' Provides shared constants for the decoder link (115200 bit/s, 8 data bits, TCP port 4140) and
' helpers that turn enums into bindable tables. EnumToDatatable builds a two-column table of
' values and readable descriptions, using SetSpaceBeforeUpperChar for names without underscores.
' File paths are fixed once from the application's startup folder and its company and product
' names.
Imports System.Reflection

#Region "CLASS"

Public Class Settings
    Public NomePorta As String = String.Empty
    Public IndirizzoIp As String = String.Empty
End Class

#End Region

Public Module ModMain

#Region "ENUMERATION"

    Public Enum eBaudRate
        _110 = 110
        _300 = 300
        _600 = 600
        _1200 = 1200
        _2400 = 2400
        _4800 = 4800
        _9600 = 9600
        _14400 = 14400
        _19200 = 19200
        _38400 = 38400
        _57600 = 57600
        _115200 = 115200
        _128000 = 128000
        _256000 = 256000
    End Enum

    Public Enum eDataBits
        _4 = 4
        _5 = 5
        _6 = 6
        _7 = 7
        _8 = 8
    End Enum

#End Region

#Region "PROPRIETIES"

    Public Const ExtJSON As String = ".json"

    Public Const ExtEXE As String = ".exe"

    ''' <summary>
    ''' Resolves to Documents\company\product\product.json; the folder itself is not created here.
    ''' </summary>
    Public ReadOnly FileConfigurazione As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & Application.CompanyName & "\" & Application.ProductName & "\" & Application.ProductName & ExtJSON

    Public Const DecoderBitPerSecondo As Integer = 115200

    Public Const DecoderBitDiDati As Integer = 8

    Public Const DecoderTcpPort As Integer = 4140

    Public Const colValore As String = "Valore"

    Public Const colDescrizione As String = "Descrizione"

    Public ReadOnly DirectoryUtility As String = String.Concat(Application.StartupPath, "\Utility\")

    Public ReadOnly ProgramAssistance As String = String.Concat(DirectoryUtility, "Supremo.exe")

#End Region

#Region "METHODS"

#Region "FUNCTION"

    Public Function EnumToDatatable(enumType As Type, Optional WithValueInDescription As Boolean = False) As DataTable
        Try
            Dim dt As New DataTable()
            dt.Columns.Add(colValore, GetType(Object))
            dt.Columns.Add(colDescrizione, GetType(String))
            ' GetValues and GetNames both order members by value, so index x pairs each value with
            ' its own name.
            Dim values As Array = [Enum].GetValues(enumType)
            Dim enumNames As Array = [Enum].GetNames(enumType)
            For x As Integer = 0 To values.Length - 1
                Dim str As String = enumNames(x)
                ' For a name such as _9600, the underscore becomes a space and Trim removes it,
                ' giving "9600".
                If str.Contains("_") Then
                    str = str.Replace("_", " ").Trim
                Else
                    str = SetSpaceBeforeUpperChar(str)
                End If
                If WithValueInDescription Then
                    str &= " (" & values(x) & ")"
                End If
                dt.Rows.Add(values(x), str)
            Next
            Return dt
        Catch ex As Exception
            ' Any failure, such as a non-enum type, yields Nothing, so callers must check before
            ' binding.
            Return Nothing
        End Try
    End Function

    Public Function SetSpaceBeforeUpperChar(value As String) As String
        Dim strRet As String = String.Empty
        value = value.Replace("_", " ")
        Dim max As Integer = value.Length
        For i As Integer = 1 To max
            If i > 1 Then
                ' GetChar is 1-based; a space goes before an upper character that follows a
                ' non-upper one, so "ConnessioneDecoder" becomes "Connessione Decoder", while runs
                ' like "IP" stay joined.
                If Not Char.IsUpper(GetChar(value, i - 1)) And Char.IsUpper(GetChar(value, i)) Then
                    strRet &= " "
                End If
            End If
            strRet &= GetChar(value, i)
        Next
        Return strRet.Trim
    End Function

#End Region

#End Region

End Module
