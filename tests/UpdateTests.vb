''' <summary>
''' Checks that Update writes the new values only where idclient and every original match the stored
''' row, and returns the count of rows changed. On any mismatch it returns 0 and leaves the row as
''' it was, with Nothing matching only NULL. A new or original client_code or account_name of
''' Nothing throws ArgumentNullException naming the argument. Each test inserts from seed 1 and
''' updates with seed 50.
''' </summary>
Public Class UpdateTests
    <Fact>
    Public Sub Update_ByItsOriginals_WritesTheNewValues()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            Dim changed As Object() = Values(NewCode(), 50)
            ' Nothing as a new value must set city to NULL.
            changed(Slot("city")) = Nothing
            Assert.Equal(1, Update(adapter, changed, idclient, original))
            AssertRow(changed, Row(connection, idclient))
        End Using
    End Sub

    <Fact>
    Public Sub Update_WhenTheRowChangedSinceItWasRead_ReturnsZeroAndLeavesTheRow()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            Dim stale As Object() = original.Clone()
            ' The seeded date has no time part, so adding one second makes it differ from the
            ' stored last_update.
            stale(Slot("last_update")) = stale(Slot("last_update")).AddSeconds(1)
            Assert.Equal(0, Update(adapter, Values(NewCode(), 50), idclient, stale))
            AssertRow(original, Row(connection, idclient))

            ' Only head_account changes, and after the update below the row holds changed, so the
            ' next Update, still sending original, must find nothing.
            Dim changed As Object() = original.Clone()
            changed(Slot("head_account")) = 7UI
            Assert.Equal(1, Update(adapter, changed, idclient, original))
            Assert.Equal(0, Update(adapter, Values(NewCode(), 50), idclient, original))
            AssertRow(changed, Row(connection, idclient))
        End Using
    End Sub

    <Fact>
    Public Sub Update_MatchesANullColumnOnlyByANothingOriginal()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            original(Slot("client_category")) = Nothing
            original(Slot("withvehicle")) = Nothing
            original(Slot("employee_id")) = ""
            Dim idclient As UInteger = Inserted(adapter, original)
            ' Each pair breaks one column: "" or a zero byte against a stored NULL, or Nothing
            ' against the stored empty string, and none of them may match.
            For Each mismatch As KeyValuePair(Of String, Object) In {New KeyValuePair(Of String, Object)("client_category", ""), New KeyValuePair(Of String, Object)("withvehicle", CByte(0)), New KeyValuePair(Of String, Object)("employee_id", Nothing)}
                Dim read As Object() = original.Clone()
                read(Slot(mismatch.Key)) = mismatch.Value
                ' The new values equal original, so only the returned count shows whether the row
                ' matched.
                Assert.True(0 = Update(adapter, original, idclient, read), mismatch.Key)
            Next
            ' The exact originals, NULLs included, match.
            Assert.Equal(1, Update(adapter, original, idclient, original))
        End Using
    End Sub

    <Fact>
    Public Sub Update_WithoutClientCodeOrAccountName_ThrowsAndChangesNoRow()
        Using connection As MySqlConnection = Open()
            Dim adapter As clientTableAdapter = AdapterOn(connection)
            Dim original As Object() = Values(NewCode(), 1)
            Dim idclient As UInteger = Inserted(adapter, original)
            For Each column As String In {"client_code", "account_name"}
                Dim changed As Object() = Values(NewCode(), 50)
                changed(Slot(column)) = Nothing
                Assert.Equal(column, Assert.Throws(Of ArgumentNullException)(Function() Update(adapter, changed, idclient, original)).ParamName)
                Dim read As Object() = original.Clone()
                read(Slot(column)) = Nothing
                ' A Nothing original fails the same way, under the argument name prefixed with
                ' Original_.
                Assert.Equal("Original_" & column, Assert.Throws(Of ArgumentNullException)(Function() Update(adapter, Values(NewCode(), 50), idclient, read)).ParamName)
            Next
            ' None of the four throwing calls changed the row.
            AssertRow(original, Row(connection, idclient))
        End Using
    End Sub
End Class
