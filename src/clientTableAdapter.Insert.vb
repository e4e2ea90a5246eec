
Partial Public Class clientTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Copies each argument into the positional parameters of the adapter's InsertCommand, from
    ''' index 0 to 71 in the order the arguments are declared. It then runs that command once and
    ''' returns the row count that ExecuteNonQuery reports. client_code and account_name are
    ''' required, and Nothing for either throws ArgumentNullException before the command runs. Any
    ''' other string that is Nothing, and any Nullable argument without a value, becomes
    ''' DBNull.Value, and the five plain value arguments are written unconditionally. The connection
    ''' is opened only if it is not already open, and it is closed afterwards only if it was Closed
    ''' before the call, so a caller that holds an open connection keeps it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert( _
                ByVal idproject As Byte,  _
                ByVal client_code As String,  _
                ByVal account_name As String,  _
                ByVal client_category As String,  _
                ByVal head_account As Global.System.Nullable(Of UInteger),  _
                ByVal employee_id As String,  _
                ByVal atm_number As String,  _
                ByVal lastname As String,  _
                ByVal firstname As String,  _
                ByVal midname As String,  _
                ByVal birthdate As Global.System.Nullable(Of Date),  _
                ByVal gender As String,  _
                ByVal civilstatus As String,  _
                ByVal spousename As String,  _
                ByVal education As String,  _
                ByVal occupation As String,  _
                ByVal street As String,  _
                ByVal town As String,  _
                ByVal city As String,  _
                ByVal country As String,  _
                ByVal zipcode As String,  _
                ByVal businessname As String,  _
                ByVal businesstype As String,  _
                ByVal businessstreet As String,  _
                ByVal businesstown As String,  _
                ByVal businesscity As String,  _
                ByVal businesscountry As String,  _
                ByVal businesszipcode As String,  _
                ByVal businesstelephone As String,  _
                ByVal businessfax As String,  _
                ByVal telephonehome As String,  _
                ByVal mobilephone As String,  _
                ByVal email As String,  _
                ByVal withvehicle As Global.System.Nullable(Of Byte),  _
                ByVal exclude As Global.System.Nullable(Of Byte),  _
                ByVal idgroup_area As Global.System.Nullable(Of UInteger),  _
                ByVal idcluster As Global.System.Nullable(Of UInteger),  _
                ByVal idrank As Global.System.Nullable(Of UInteger),  _
                ByVal idusers As Global.System.Nullable(Of UShort),  _
                ByVal membership As Global.System.Nullable(Of Date),  _
                ByVal closed As Global.System.Nullable(Of Byte),  _
                ByVal date_created As Global.System.Nullable(Of Date),  _
                ByVal last_update As Date,  _
                ByVal idclient_category As Global.System.Nullable(Of UInteger),  _
                ByVal idcivil_status As Global.System.Nullable(Of UInteger),  _
                ByVal idgender As Global.System.Nullable(Of UInteger),  _
                ByVal supplier As Global.System.Nullable(Of Byte),  _
                ByVal idclient_type As Global.System.Nullable(Of UInteger),  _
                ByVal idclient_branch As Global.System.Nullable(Of UInteger),  _
                ByVal incase_name As String,  _
                ByVal incase_address As String,  _
                ByVal incase_telephone As String,  _
                ByVal incase_relation As String,  _
                ByVal idno_tin As String,  _
                ByVal idno_sss As String,  _
                ByVal idno_passport As String,  _
                ByVal in_good_standing As String,  _
                ByVal voting_right As String,  _
                ByVal idbank_branch As Global.System.Nullable(Of UInteger),  _
                ByVal damayan_member As Byte,  _
                ByVal subscribed_capital As Decimal,  _
                ByVal password As String,  _
                ByVal date_closed As Global.System.Nullable(Of Date),  _
                ByVal date_change_status As Global.System.Nullable(Of Date),  _
                ByVal idcollector As Global.System.Nullable(Of UInteger),  _
                ByVal health_care As Byte,  _
                ByVal idno_philhealth As String,  _
                ByVal idno_pagibig As String,  _
                ByVal idno_driverslicense As String,  _
                ByVal idno_pnp As String,  _
                ByVal idno_policeclearance As String,  _
                ByVal idno_postalid As String) As Integer
        ' idproject is a plain Byte and has no "missing" state, so it is written directly with no
        ' DBNull branch. Index 0 is the first placeholder of InsertCommand, and each later index
        ' follows the argument list one by one, so adding or reordering an argument means
        ' renumbering every index after it.
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(idproject,Byte)
        ' A Nothing client_code aborts the whole insert before any SQL runs. Parameter 0 has
        ' already been assigned by this point, but that leftover value is harmless, because this
        ' method rewrites every parameter from 0 to 71 before it executes the command.
        If (client_code Is Nothing) Then
            Throw New Global.System.ArgumentNullException("client_code")
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(client_code,String)
        End If
        ' account_name follows the same required-value rule as client_code. An empty string is not
        ' Nothing, so "" passes this check and is sent to the database as an empty string.
        If (account_name Is Nothing) Then
            Throw New Global.System.ArgumentNullException("account_name")
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(account_name,String)
        End If
        ' client_category is the first optional string, and every later string argument follows
        ' the same pattern: Nothing becomes DBNull.Value, which is how ADO.NET sends SQL NULL.
        ' Passing "" stores an empty string instead, so callers must choose Nothing when they mean
        ' "no value".
        If (client_category Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(client_category,String)
        End If
        ' This is the pattern for each Nullable argument. When HasValue is True, the unwrapped
        ' value is written. When it is False, DBNull.Value is written. For example, head_account =
        ' 42 puts UInteger 42 into parameter 4, and head_account = Nothing makes that column NULL.
        If (head_account.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(head_account.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        If (employee_id Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(employee_id,String)
        End If
        If (atm_number Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(atm_number,String)
        End If
        ' Indices 7 to 9 take the three name parts. Each one is optional on its own, so a client
        ' with only account_name set still inserts, with NULL for every name column.
        If (lastname Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(lastname,String)
        End If
        If (firstname Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(firstname,String)
        End If
        If (midname Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(midname,String)
        End If
        ' birthdate is a Nullable Date, so an unknown birth date becomes NULL instead of Date's
        ' default value. Index 10 is the first date parameter in the list.
        If (birthdate.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(birthdate.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        If (gender Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(gender,String)
        End If
        If (civilstatus Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(civilstatus,String)
        End If
        If (spousename Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(spousename,String)
        End If
        If (education Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(education,String)
        End If
        If (occupation Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(occupation,String)
        End If
        If (street Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(street,String)
        End If
        If (town Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(town,String)
        End If
        If (city Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(city,String)
        End If
        If (country Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(country,String)
        End If
        If (zipcode Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(zipcode,String)
        End If
        ' Indices 21 to 29 carry the business details in the same order as the arguments: name,
        ' type, street, town, city, country, zip code, telephone and fax. Each one is
        ' independently optional.
        If (businessname Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(businessname,String)
        End If
        If (businesstype Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(businesstype,String)
        End If
        If (businessstreet Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(businessstreet,String)
        End If
        If (businesstown Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(businesstown,String)
        End If
        If (businesscity Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(businesscity,String)
        End If
        If (businesscountry Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(businesscountry,String)
        End If
        If (businesszipcode Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(businesszipcode,String)
        End If
        If (businesstelephone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(businesstelephone,String)
        End If
        If (businessfax Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(businessfax,String)
        End If
        If (telephonehome Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(telephonehome,String)
        End If
        If (mobilephone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(mobilephone,String)
        End If
        If (email Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(email,String)
        End If
        ' withvehicle and exclude are Nullable Bytes, so 0 is a real value and is stored as 0.
        ' Only a Nullable with no value becomes NULL. For example, withvehicle = 0 sends 0, while
        ' withvehicle = Nothing sends DBNull.Value.
        If (withvehicle.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(withvehicle.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (exclude.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(exclude.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        If (idgroup_area.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(idgroup_area.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
        End If
        If (idcluster.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(idcluster.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (idrank.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(idrank.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
        End If
        ' idusers is a UShort, unlike the UInteger id arguments around it. The CType keeps that
        ' type, so parameter 38 receives a UShort value, and any change to the argument's type
        ' should match the parameter defined on InsertCommand.
        If (idusers.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(idusers.Value,UShort)
        Else
            Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (membership.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(membership.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
        End If
        If (closed.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(closed.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        ' date_created is optional and becomes NULL when it has no value, whereas last_update on
        ' the next line is always supplied.
        If (date_created.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(date_created.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
        End If
        ' last_update is a plain Date and has no NULL path. A caller that passes Nothing for it
        ' sends Date's default value, midnight on 1 January of year 1, rather than NULL.
        Me.Adapter.InsertCommand.Parameters(42).Value = CType(last_update,Date)
        ' Indices 43 to 48 hold Nullable UInteger ids and one Nullable Byte (supplier at 46). Each
        ' one independently becomes NULL when it has no value.
        If (idclient_category.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(idclient_category.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
        End If
        If (idcivil_status.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(idcivil_status.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (idgender.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(idgender.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
        End If
        If (supplier.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(supplier.Value,Byte)
        Else
            Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (idclient_type.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(idclient_type.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
        End If
        If (idclient_branch.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(idclient_branch.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
        End If
        ' Indices 49 to 52 take the four incase_ strings: name, address, telephone and relation.
        ' Each is optional and becomes NULL when Nothing.
        If (incase_name Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(incase_name,String)
        End If
        If (incase_address Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(incase_address,String)
        End If
        If (incase_telephone Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(incase_telephone,String)
        End If
        If (incase_relation Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(incase_relation,String)
        End If
        ' Indices 53 to 55 take identification numbers as strings. They are passed through
        ' unchanged, so this method applies no format or length checks to them.
        If (idno_tin Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(idno_tin,String)
        End If
        If (idno_sss Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(idno_sss,String)
        End If
        If (idno_passport Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(idno_passport,String)
        End If
        ' in_good_standing and voting_right are strings here, not flags, so whatever text the
        ' caller passes is stored as given, and Nothing becomes NULL.
        If (in_good_standing Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(in_good_standing,String)
        End If
        If (voting_right Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(voting_right,String)
        End If
        ' idbank_branch at index 58 is the last Nullable before two parameters that are always
        ' written.
        If (idbank_branch.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(idbank_branch.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        ' damayan_member and subscribed_capital are plain value types, so they are always sent. A
        ' value of 0 is stored as 0, never as NULL, and the Decimal reaches parameter 60 without
        ' rounding in this method.
        Me.Adapter.InsertCommand.Parameters(59).Value = CType(damayan_member,Byte)
        Me.Adapter.InsertCommand.Parameters(60).Value = CType(subscribed_capital,Decimal)
        ' password follows the same Nothing-to-NULL rule as the other strings, and this method
        ' applies no other handling to it before writing it to parameter 61.
        If (password Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(password,String)
        End If
        ' Indices 62 and 63 take two optional dates. Each becomes NULL independently when it has
        ' no value.
        If (date_closed.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(date_closed.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
        End If
        If (date_change_status.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(date_change_status.Value,Date)
        Else
            Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
        End If
        ' idcollector at index 64 is the last Nullable id in the list.
        If (idcollector.HasValue = true) Then
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(idcollector.Value,UInteger)
        Else
            Me.Adapter.InsertCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        ' health_care is a plain Byte like damayan_member, so it is always written, and a value of
        ' 0 is stored as 0.
        Me.Adapter.InsertCommand.Parameters(65).Value = CType(health_care,Byte)
        ' Indices 66 to 71 take the remaining identification strings. Index 71 is the highest one
        ' used, so InsertCommand must define at least 72 parameters in this order, or
        ' Parameters(71) fails when it is reached.
        If (idno_philhealth Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(66).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(idno_philhealth,String)
        End If
        If (idno_pagibig Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(67).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(idno_pagibig,String)
        End If
        If (idno_driverslicense Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(68).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(idno_driverslicense,String)
        End If
        If (idno_pnp Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(69).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(idno_pnp,String)
        End If
        If (idno_policeclearance Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(70).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(70).Value = CType(idno_policeclearance,String)
        End If
        If (idno_postalid Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(71).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(idno_postalid,String)
        End If
        ' The state is recorded before anything is opened, so that the Finally block can restore
        ' it. Without this snapshot, the method could not tell a connection it opened itself from
        ' one the caller already had open.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        ' ConnectionState is a flags enumeration, so the test masks out the Open bit instead of
        ' comparing for equality. For example, a state of Open Or Fetching still counts as open
        ' and is not opened a second time. Only a state without the Open bit triggers Open.
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        ' Try/Finally restores the connection state even when ExecuteNonQuery throws, for example
        ' on a constraint violation. The exception still reaches the caller.
        Try 
            ' ExecuteNonQuery returns the number of rows the provider reports as affected by the
            ' INSERT, and that number is passed straight back as this method's result.
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            ' The connection is closed only when it was Closed on entry. If the caller had it
            ' open, for example inside a transaction that spans several calls, it stays open. A
            ' starting state of Broken is also not Closed, so in that case the connection is left
            ' as it is.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
End Class
