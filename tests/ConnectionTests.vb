''' <summary>
''' Checks how the adapter treats its connection: one left open stays open after Insert and Update,
''' a closed one ends closed again even when the statement throws, and a connection set after use
''' carries the later commands. Each test opens its own connection and makes rows with fresh codes
''' from Clients.
''' </summary>
Public Class ConnectionTests
    <Fact>
    Public Sub InsertAndUpdate_LeaveAnOpenConnectionOpen()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            Assert.Equal(Data.ConnectionState.Open, connection.State)
            ' Seed 50 changes every column while original still matches the stored row, so exactly
            ' one row is updated.
            Assert.Equal(1, Update(adapter, Values(NewCode(), 50), idclient, original))
            Assert.Equal(Data.ConnectionState.Open, connection.State)
        End Using
    End Sub

    <Fact>
    Public Sub InsertAndUpdate_CloseAClosedConnectionAgain_AlsoWhenTheStatementFails()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            ' From here on the adapter gets a closed connection, and the update and insert below
            ' must still succeed.
            connection.Close()
            Dim changed As Object() = Values(NewCode(), 50)
            Assert.Equal(1, Update(adapter, changed, idclient, original))
            Assert.Equal(Data.ConnectionState.Closed, connection.State)
            Assert.Equal(1, Insert(adapter, Values(NewCode(), 1)))
            Assert.Equal(Data.ConnectionState.Closed, connection.State)

            Dim tooLong As Object() = Values(New String("x"c, 30), 1)
            ' changed holds the stored values after the update above, so the failure comes from
            ' the 30-character code and not from a mismatch.
            Assert.Throws(Of MySqlException)(Function() Update(adapter, tooLong, idclient, changed))
            Assert.Equal(Data.ConnectionState.Closed, connection.State)
            Assert.Throws(Of MySqlException)(Function() Insert(adapter, tooLong))
            Assert.Equal(Data.ConnectionState.Closed, connection.State)
        End Using
    End Sub

    <Fact>
    Public Sub Connection_SetAfterUse_PointsTheCommandsAtTheNewConnection()
        Dim adapter As New clientTableAdapter()
        Using first As MySqlConnection = Open()
            adapter.Connection = first
            Inserted(adapter, Values(NewCode(), 1))
        End Using
        Using second As MySqlConnection = Open()
            ' first is already disposed, so the insert and update below can only succeed through
            ' this connection.
            adapter.Connection = second
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            AssertRow(original, Row(second, idclient))
            Dim changed As Object() = Values(NewCode(), 50)
            Assert.Equal(1, Update(adapter, changed, idclient, original))
            AssertRow(changed, Row(second, idclient))
        End Using
    End Sub
End Class
