' Test helper: the server started by db/start.sh, and a client's 72 column values held in the
' order of the Insert arguments (the new values of Update, and its originals after idclient).
Friend Module Clients
    Public Const ConnectionString As String = "server=127.0.0.1;port=3307;user id=citrus;password=citrus;database=citrus"

    ''' <summary>
    ''' Returns a connection that is already open; the caller owns it and disposes it, as every test
    ''' does with Using.
    ''' </summary>
    Public Function Open() As MySqlConnection
        Dim connection As New MySqlConnection(ConnectionString)
        connection.Open()
        Return connection
    End Function

    ' A clientTableAdapter handed this connection, as its callers make one.
    Public Function AdapterOn(connection As MySqlConnection) As clientTableAdapter
        Dim adapter As New clientTableAdapter()
        adapter.Connection = connection
        Return adapter
    End Function

    ' The client row with this idclient.
    Public Function Row(connection As MySqlConnection, idclient As UInteger) As Data.DataRow
        Dim table As New Data.DataTable()
        Using command As New MySqlCommand("SELECT * FROM client WHERE idclient = @idclient", connection)
            command.Parameters.AddWithValue("@idclient", idclient)
            table.Load(command.ExecuteReader())
        End Using
        ' Rows(0) throws when no client has this idclient, so callers pass an id they have just
        ' inserted.
        Return table.Rows(0)
    End Function

    Public Function Count(connection As MySqlConnection, column As String, value As String) As Long
        ' The column name goes into the SQL text between backticks, so it must be a real column
        ' name; only the value is bound as a parameter.
        Using command As New MySqlCommand("SELECT COUNT(*) FROM client WHERE `" & column & "` = @value", connection)
            command.Parameters.AddWithValue("@value", value)
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Function LastInsertId(connection As MySqlConnection) As UInteger
        ' LAST_INSERT_ID is per connection, so pass the connection that ran the insert.
        Return New MySqlCommand("SELECT LAST_INSERT_ID()", connection).ExecuteScalar()
    End Function

    ' Insert's arguments name the client's columns, in the order of the values held here.
    Private ReadOnly Columns As Reflection.ParameterInfo() = GetType(clientTableAdapter).GetMethod("Insert").GetParameters()

    Public Function Slot(column As String) As Integer
        ' Array.FindIndex gives -1 for a name that no Insert argument has, and indexing a values
        ' array with -1 then throws.
        Return Array.FindIndex(Columns, Function(argument) argument.Name = column)
    End Function

    ' A value of its column's type for every column, each one different; seed shifts them all.
    Public Function Values(code As String, seed As Integer) As Object()
        Dim result(Columns.Length - 1) As Object
        For Each column As Reflection.ParameterInfo In Columns
            Dim type As Type = If(Nullable.GetUnderlyingType(column.ParameterType), column.ParameterType)
            If type Is GetType(Date) Then
                ' Dates are whole days past the base date, position plus seed: position 5 with
                ' seed 1 adds 6 days, so no time part is ever sent.
                result(column.Position) = #1/1/2001#.AddDays(column.Position + seed)
            Else
                ' Other types get position plus seed converted to them, as text for strings:
                ' position 3 with seed 50 gives 53 or "53", and the largest value, 71 plus 50, is
                ' 121.
                result(column.Position) = Convert.ChangeType(column.Position + seed, type)
            End If
        Next
        ' The caller's code replaces the converted number in client_code, so each inserted row
        ' carries that code.
        result(Slot("client_code")) = code
        Return result
    End Function

    ' Each column of the row holds the value sent, and NULL where Nothing was sent.
    Public Sub AssertRow(values As Object(), row As Data.DataRow)
        For Each column As Reflection.ParameterInfo In Columns
            If values(column.Position) Is Nothing Then
                ' Argument names are used as the row's column names, so each Insert argument must
                ' be named after its column.
                Assert.True(row.IsNull(column.Name), column.Name)
            Else
                Assert.False(row.IsNull(column.Name), column.Name)
                ' Object = Object is resolved at run time, so numbers compare by value even when
                ' the type read back differs from the one sent.
                Assert.True(values(column.Position) = row(column.Name), column.Name)
            End If
        Next
    End Sub

    Public Function Insert(adapter As clientTableAdapter, v As Object()) As Integer
        ' Passes all 72 slots in order, so an array shorter than 72 throws before any call is
        ' made.
        Return adapter.Insert(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25), v(26), v(27), v(28), v(29), v(30), v(31), v(32), v(33), v(34), v(35), v(36), v(37), v(38), v(39), v(40), v(41), v(42), v(43), v(44), v(45), v(46), v(47), v(48), v(49), v(50), v(51), v(52), v(53), v(54), v(55), v(56), v(57), v(58), v(59), v(60), v(61), v(62), v(63), v(64), v(65), v(66), v(67), v(68), v(69), v(70), v(71))
    End Function

    ' Inserts the client through the adapter and returns its idclient.
    Public Function Inserted(adapter As clientTableAdapter, values As Object()) As UInteger
        Assert.Equal(1, Insert(adapter, values))
        ' Reads the id on the adapter's own connection, which must still be the one that ran the
        ' insert.
        Return LastInsertId(adapter.Connection)
    End Function

    Public Function Update(adapter As clientTableAdapter, v As Object(), idclient As UInteger, o As Object()) As Integer
        ' Sends the new values, then idclient, then the originals in the same slot order.
        Return adapter.Update(v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10), v(11), v(12), v(13), v(14), v(15), v(16), v(17), v(18), v(19), v(20), v(21), v(22), v(23), v(24), v(25), v(26), v(27), v(28), v(29), v(30), v(31), v(32), v(33), v(34), v(35), v(36), v(37), v(38), v(39), v(40), v(41), v(42), v(43), v(44), v(45), v(46), v(47), v(48), v(49), v(50), v(51), v(52), v(53), v(54), v(55), v(56), v(57), v(58), v(59), v(60), v(61), v(62), v(63), v(64), v(65), v(66), v(67), v(68), v(69), v(70), v(71), _
            idclient, o(0), o(1), o(2), o(3), o(4), o(5), o(6), o(7), o(8), o(9), o(10), o(11), o(12), o(13), o(14), o(15), o(16), o(17), o(18), o(19), o(20), o(21), o(22), o(23), o(24), o(25), o(26), o(27), o(28), o(29), o(30), o(31), o(32), o(33), o(34), o(35), o(36), o(37), o(38), o(39), o(40), o(41), o(42), o(43), o(44), o(45), o(46), o(47), o(48), o(49), o(50), o(51), o(52), o(53), o(54), o(55), o(56), o(57), o(58), o(59), o(60), o(61), o(62), o(63), o(64), o(65), o(66), o(67), o(68), o(69), o(70), o(71))
    End Function

    Public Function NewCode() As String
        ' The letter T plus the first 12 hex digits of a new GUID, 13 characters, fresh for each
        ' call.
        Return "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function
End Module
