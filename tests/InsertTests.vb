''' <summary>
''' Checks that Insert writes each argument to its column, with Nothing as NULL and an empty string
''' or zero byte kept as values. It also checks that a missing client_code or account_name throws
''' ArgumentNullException naming that argument and leaves no row.
''' </summary>
Public Class InsertTests
    <Fact>
    Public Sub Insert_StoresEachValueInItsColumn()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim values As Object() = Clients.Values(NewCode(), 1)
            values(Slot("client_category")) = Nothing
            ' An empty string and a zero byte must come back as values, not NULL.
            values(Slot("employee_id")) = ""
            values(Slot("withvehicle")) = CByte(0)
            values(Slot("exclude")) = Nothing
            AssertRow(values, Row(connection, Inserted(adapter, values)))
        End Using
    End Sub

    <Fact>
    Public Sub Insert_WithoutClientCodeOrAccountName_ThrowsAndWritesNoRow()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim code As String = NewCode()
            Dim values As Object() = Clients.Values(code, 1)
            values(Slot("client_code")) = Nothing
            ' The code goes into account_name instead, so counting rows by that column shows
            ' whether any row was written.
            values(Slot("account_name")) = code
            Assert.Equal("client_code", Assert.Throws(Of ArgumentNullException)(Function() Insert(adapter, values)).ParamName)
            Assert.Equal(0L, Count(connection, "account_name", code))
            values = Clients.Values(code, 1)
            values(Slot("account_name")) = Nothing
            Assert.Equal("account_name", Assert.Throws(Of ArgumentNullException)(Function() Insert(adapter, values)).ParamName)
            Assert.Equal(0L, Count(connection, "client_code", code))
        End Using
    End Sub
End Class
