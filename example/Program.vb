' Inserts a client, updates its account name by the values it was inserted with, then sends
' the same update again with those now-stale originals. Prints: inserted 1, updated 1, updated 0.
' Run: dotnet run --project example -- "<connection string>" <client code> "<account name>" "<new account name>"
Module Program
    ''' <summary>
    ''' Drops the fraction of a second (Ticks Mod TicksPerSecond): 10:15:30.25 loses 2,500,000 ticks
    ''' and becomes 10:15:30, and that one value is sent at insert and as the original of both
    ''' updates.
    ''' </summary>
    Sub Main(args As String())
        Using connection As New MySqlConnection(args(0))
            connection.Open()
            Dim adapter As New clientTableAdapter()
            adapter.Connection = connection
            Dim now As Date = Date.Now
            ' Drops the fraction of a second (Ticks Mod TicksPerSecond): 10:15:30.25 loses
            ' 2,500,000 ticks and becomes 10:15:30, and that one value is sent at insert and as
            ' the original of both updates.
            Dim lastUpdate As Date = now.AddTicks(-(now.Ticks Mod TimeSpan.TicksPerSecond))
            ' Arguments are positional in the adapter's column order: Nothing leaves a column NULL
            ' and lastUpdate fills its own slot; the printed number is the count of rows inserted.
            Console.WriteLine("inserted " & adapter.Insert(1, args(1), args(2), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, lastUpdate, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
            ' LAST_INSERT_ID is kept per connection, so it must run on the connection the insert
            ' used.
            Dim idclient As UInteger = New MySqlCommand("SELECT LAST_INSERT_ID()", connection).ExecuteScalar()
            ' Pass 1 finds the row by its inserted values and sets the account name to args(3);
            ' pass 2 sends args(2) as the original again, which the row no longer holds.
            For attempt As Integer = 1 To 2
                ' First come the 72 new values, then idclient, then the originals, which repeat
                ' the insert's arguments.
                Console.WriteLine("updated " & adapter.Update(1, args(1), args(3), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, lastUpdate, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    idclient, 1, args(1), args(2), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, lastUpdate, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0D, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
            Next
        End Using
    End Sub
End Module
