''' <summary>
''' Checks that EnumToDatatable turns an enum into value and description rows, optionally adding the
''' value in parentheses, and returns Nothing for a non-enum type. Also checks that
''' SetSpaceBeforeUpperChar adds a space only before an uppercase letter that follows a
''' non-uppercase one.
''' </summary>
Public Class ModMainTests

    <Fact>
    Public Sub EnumToDatatable_GivesValuesAndDescriptions()
        Dim dt As DataTable = EnumToDatatable(GetType(eBaudRate))
        Assert.Equal(14, dt.Rows.Count)
        ' Row 6 is _9600, whose description drops the leading underscore.
        Assert.Equal(eBaudRate._9600, dt.Rows(6)(colValore))
        Assert.Equal("9600", dt.Rows(6)(colDescrizione))

        Assert.Equal("9600 (9600)", EnumToDatatable(GetType(eBaudRate), True).Rows(6)(colDescrizione))

        ' Names without "_" go through SetSpaceBeforeUpperChar.
        Assert.Equal({"IT", "EN"}, EnumToDatatable(GetType(eLingue)).Rows.Cast(Of DataRow)().Select(Function(r) r(colDescrizione)))

        Assert.Null(EnumToDatatable(GetType(String)))
    End Sub

    <Fact>
    Public Sub SetSpaceBeforeUpperChar_SplitsOnlyAfterNonUppercase()
        Assert.Equal("Baud Rate", SetSpaceBeforeUpperChar("BaudRate"))
        Assert.Equal("IPAddress", SetSpaceBeforeUpperChar("IPAddress"))
        Assert.Equal(String.Empty, SetSpaceBeforeUpperChar(String.Empty))
    End Sub

End Class
