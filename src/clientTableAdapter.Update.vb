Option Strict Off
Option Explicit On


Partial Public Class clientTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    ''' <summary>
    ''' Writes the new column values and the values originally read into UpdateCommand, then
    ''' runs it. The argument list has two halves in the same column order: the new values, then
    ''' the Original_ values used to find the unchanged row. DataObjectMethod with Update and
    ''' true marks this as the default update method offered by data-source designers.
    ''' DebuggerNonUserCode makes the debugger step over it when only user code is being
    ''' debugged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal idproject As Byte, ByVal client_code As String, ByVal account_name As String, ByVal client_category As String, ByVal head_account As Global.System.Nullable(Of UInteger), ByVal employee_id As String, ByVal atm_number As String, ByVal lastname As String, ByVal firstname As String, ByVal midname As String, ByVal birthdate As Global.System.Nullable(Of Date), ByVal gender As String, ByVal civilstatus As String, ByVal spousename As String, ByVal education As String, ByVal occupation As String, ByVal street As String, ByVal town As String, ByVal city As String, ByVal country As String, ByVal zipcode As String, ByVal businessname As String, ByVal businesstype As String, ByVal businessstreet As String, ByVal businesstown As String, ByVal businesscity As String, ByVal businesscountry As String, ByVal businesszipcode As String, ByVal businesstelephone As String, ByVal businessfax As String, ByVal telephonehome As String, ByVal mobilephone As String, ByVal email As String, ByVal withvehicle As Global.System.Nullable(Of Byte), ByVal exclude As Global.System.Nullable(Of Byte), ByVal idgroup_area As Global.System.Nullable(Of UInteger), ByVal idcluster As Global.System.Nullable(Of UInteger), ByVal idrank As Global.System.Nullable(Of UInteger), ByVal idusers As Global.System.Nullable(Of UShort), ByVal membership As Global.System.Nullable(Of Date), ByVal closed As Global.System.Nullable(Of Byte), ByVal date_created As Global.System.Nullable(Of Date), ByVal last_update As Date, ByVal idclient_category As Global.System.Nullable(Of UInteger), ByVal idcivil_status As Global.System.Nullable(Of UInteger), ByVal idgender As Global.System.Nullable(Of UInteger), ByVal supplier As Global.System.Nullable(Of Byte), ByVal idclient_type As Global.System.Nullable(Of UInteger), ByVal idclient_branch As Global.System.Nullable(Of UInteger), ByVal incase_name As String, ByVal incase_address As String, ByVal incase_telephone As String, ByVal incase_relation As String, ByVal idno_tin As String, ByVal idno_sss As String, ByVal idno_passport As String, ByVal in_good_standing As String, ByVal voting_right As String, ByVal idbank_branch As Global.System.Nullable(Of UInteger), ByVal damayan_member As Byte, ByVal subscribed_capital As Decimal, ByVal password As String, ByVal date_closed As Global.System.Nullable(Of Date), ByVal date_change_status As Global.System.Nullable(Of Date), ByVal idcollector As Global.System.Nullable(Of UInteger), ByVal health_care As Byte, ByVal idno_philhealth As String, ByVal idno_pagibig As String, ByVal idno_driverslicense As String, ByVal idno_pnp As String, ByVal idno_policeclearance As String, ByVal idno_postalid As String, ByVal Original_idclient As UInteger, ByVal Original_idproject As Byte, ByVal Original_client_code As String, ByVal Original_account_name As String, ByVal Original_client_category As String, ByVal Original_head_account As Global.System.Nullable(Of UInteger), ByVal Original_employee_id As String, ByVal Original_atm_number As String, ByVal Original_lastname As String, ByVal Original_firstname As String, ByVal Original_midname As String, ByVal Original_birthdate As Global.System.Nullable(Of Date), ByVal Original_gender As String, ByVal Original_civilstatus As String, ByVal Original_spousename As String, ByVal Original_education As String, ByVal Original_occupation As String, ByVal Original_street As String, ByVal Original_town As String, ByVal Original_city As String, ByVal Original_country As String, ByVal Original_zipcode As String, ByVal Original_businessname As String, ByVal Original_businesstype As String, ByVal Original_businessstreet As String, ByVal Original_businesstown As String, ByVal Original_businesscity As String, ByVal Original_businesscountry As String, ByVal Original_businesszipcode As String, ByVal Original_businesstelephone As String, ByVal Original_businessfax As String, ByVal Original_telephonehome As String, ByVal Original_mobilephone As String, ByVal Original_email As String, ByVal Original_withvehicle As Global.System.Nullable(Of Byte), ByVal Original_exclude As Global.System.Nullable(Of Byte), ByVal Original_idgroup_area As Global.System.Nullable(Of UInteger), ByVal Original_idcluster As Global.System.Nullable(Of UInteger), ByVal Original_idrank As Global.System.Nullable(Of UInteger), ByVal Original_idusers As Global.System.Nullable(Of UShort), ByVal Original_membership As Global.System.Nullable(Of Date), ByVal Original_closed As Global.System.Nullable(Of Byte), ByVal Original_date_created As Global.System.Nullable(Of Date), ByVal Original_last_update As Date, ByVal Original_idclient_category As Global.System.Nullable(Of UInteger), ByVal Original_idcivil_status As Global.System.Nullable(Of UInteger), ByVal Original_idgender As Global.System.Nullable(Of UInteger), ByVal Original_supplier As Global.System.Nullable(Of Byte), ByVal Original_idclient_type As Global.System.Nullable(Of UInteger), ByVal Original_idclient_branch As Global.System.Nullable(Of UInteger), ByVal Original_incase_name As String, ByVal Original_incase_address As String, ByVal Original_incase_telephone As String, ByVal Original_incase_relation As String, ByVal Original_idno_tin As String, ByVal Original_idno_sss As String, ByVal Original_idno_passport As String, ByVal Original_in_good_standing As String, ByVal Original_voting_right As String, ByVal Original_idbank_branch As Global.System.Nullable(Of UInteger), ByVal Original_damayan_member As Byte, ByVal Original_subscribed_capital As Decimal, ByVal Original_password As String, ByVal Original_date_closed As Global.System.Nullable(Of Date), ByVal Original_date_change_status As Global.System.Nullable(Of Date), ByVal Original_idcollector As Global.System.Nullable(Of UInteger), ByVal Original_health_care As Byte, ByVal Original_idno_philhealth As String, ByVal Original_idno_pagibig As String, ByVal Original_idno_driverslicense As String, ByVal Original_idno_pnp As String, ByVal Original_idno_policeclearance As String, ByVal Original_idno_postalid As String) As Integer
        ' Slots are positional, so index N must match the Nth parameter of UpdateCommand.
        ' Inserting or removing a column shifts every later index, including all of the
        ' original-value slots. The new values run in the same column order as the originals,
        ' and the originals are offset by 72 plus one extra slot for each is-null flag before
        ' them. idproject is a plain Byte, so it is always sent and cannot be NULL.
        Me.Adapter.UpdateCommand.Parameters(0).Value = CType(idproject,Byte)
        ' client_code and account_name are required: Nothing throws ArgumentNullException
        ' instead of being sent as NULL. The throw comes after slot 0 has already been
        ' written. The command can therefore hold values from an aborted call until the next
        ' call overwrites them. The connection has not been touched at that point.
        If (client_code Is Nothing) Then
            Throw New Global.System.ArgumentNullException("client_code")
        Else
            ' Only Nothing is rejected. An empty string, or one made only of spaces, passes the
            ' test and is sent as given, so a blank client_code can still reach the row. CType to
            ' String converts nothing here because the argument is already a String; the line only
            ' stores it in the Object-typed Value.
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(client_code,String)
        End If
        If (account_name Is Nothing) Then
            ' The checks run in argument order. When client_code and account_name are both
            ' Nothing, the caller only hears about client_code. When only account_name is Nothing,
            ' slot 1 already holds the new client_code, and slot 2 keeps whatever an earlier call
            ' left there.
            Throw New Global.System.ArgumentNullException("account_name")
        Else
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(account_name,String)
        End If
        ' For optional strings only Nothing becomes DBNull. An empty string is sent as an
        ' empty string, so clearing a text box stores "" rather than NULL unless the caller
        ' passes Nothing.
        If (client_category Is Nothing) Then
            ' DBNull.Value is the ADO.NET marker for SQL NULL. Example: a client_category of
            ' Nothing puts DBNull in slot 3, and a client_category of "A" puts "A" there.
            Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(client_category,String)
        End If
        ' For Nullable values only an empty Nullable becomes DBNull. A value of 0 is sent as 0
        ' and is stored as a value, not as NULL.
        If (head_account.HasValue = true) Then
            ' Value is read only inside the HasValue branch. Reading Value of an empty Nullable
            ' throws InvalidOperationException, so the test has to come before the read. Example:
            ' a head_account of 12 sends 12 in slot 4, and an empty head_account sends DBNull.
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(head_account.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
        End If
        ' employee_id and atm_number are kept as text, so a value with leading zeros, such as
        ' "007", is sent with its zeros intact rather than as a number.
        If (employee_id Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(employee_id,String)
        End If
        If (atm_number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(atm_number,String)
        End If
        ' Unlike client_code and account_name, lastname, firstname and midname have no required
        ' check. Nothing for any of them is sent as NULL without an exception, so the method
        ' accepts a row with no name parts at all.
        If (lastname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(lastname,String)
        End If
        If (firstname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(firstname,String)
        End If
        If (midname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(midname,String)
        End If
        ' An empty birthdate is sent as NULL. A Date holding its default of 1/1/0001 is not
        ' empty, and it is sent as that date.
        If (birthdate.HasValue = true) Then
            ' The Date is passed unchanged, with its time of day as well as its day. The method
            ' strips nothing from it.
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(birthdate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
        End If
        ' The text columns gender, civilstatus and client_category are written independently of
        ' idgender in slot 45, idcivil_status in slot 44 and idclient_category in slot 43. The
        ' method does not check that the text and the id agree, so a caller can send NULL in one
        ' and a value in the other.
        If (gender Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(gender,String)
        End If
        If (civilstatus Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(civilstatus,String)
        End If
        ' spousename is sent whatever civilstatus holds. No rule here ties an empty spouse name to
        ' a particular status.
        If (spousename Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(spousename,String)
        End If
        If (education Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(education,String)
        End If
        If (occupation Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(occupation,String)
        End If
        ' The home address fields street, town, city, country and zipcode fill slots 16 to 20 in
        ' that order. Each becomes NULL on its own, so a partly filled address is stored as it is.
        ' zipcode is a String, so leading zeros are kept.
        If (street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(street,String)
        End If
        If (town Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(town,String)
        End If
        If (city Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(city,String)
        End If
        If (country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(country,String)
        End If
        If (zipcode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(zipcode,String)
        End If
        ' The business block runs from slot 21 to slot 29. It follows the same order as the home
        ' address, with businesstype after businessname and with businesstelephone and businessfax
        ' at the end. Passing Nothing for one business field does not clear the others.
        If (businessname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(businessname,String)
        End If
        If (businesstype Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(businesstype,String)
        End If
        If (businessstreet Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(businessstreet,String)
        End If
        If (businesstown Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(businesstown,String)
        End If
        If (businesscity Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(businesscity,String)
        End If
        If (businesscountry Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(businesscountry,String)
        End If
        If (businesszipcode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(businesszipcode,String)
        End If
        If (businesstelephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(businesstelephone,String)
        End If
        If (businessfax Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(businessfax,String)
        End If
        ' telephonehome, mobilephone and email fill slots 30 to 32. They are plain strings with no
        ' format check, so whatever text the caller passes is stored.
        If (telephonehome Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(telephonehome,String)
        End If
        If (mobilephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(mobilephone,String)
        End If
        If (email Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(email,String)
        End If
        ' withvehicle, exclude, closed and supplier are Nullable Bytes. An empty one is sent
        ' as NULL, so it is not the same as a 0.
        If (withvehicle.HasValue = true) Then
            ' The value is cast to Byte, so any number from 0 to 255 is accepted. The method does
            ' not limit it to 0 or 1. Example: a withvehicle of 2 is sent as 2.
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(withvehicle.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
        End If
        If (exclude.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(exclude.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
        End If
        ' The UInteger ids cannot be negative by type, so their range is 0 to 4294967295. A 0 is
        ' sent as the number 0 and not as NULL, so only an empty Nullable stores NULL in these
        ' columns.
        If (idgroup_area.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(idgroup_area.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
        End If
        If (idcluster.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(idcluster.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
        End If
        If (idrank.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(idrank.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
        End If
        ' idusers is a UShort, unlike the UInteger ids around it. Its original value at slot
        ' 147 uses the same type.
        If (idusers.HasValue = true) Then
            ' UShort limits idusers to 0 to 65535. A caller converting a larger number to UShort
            ' gets an OverflowException before this method runs, so no out-of-range value reaches
            ' slot 38.
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(idusers.Value,UShort)
        Else
            Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
        End If
        If (membership.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(membership.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
        End If
        If (closed.HasValue = true) Then
            ' closed in slot 40 and date_closed in slot 62 are set independently. Example: a
            ' closed of 1 with an empty date_closed sends 1 and NULL. The method does not derive
            ' one from the other.
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(closed.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
        End If
        If (date_created.HasValue = true) Then
            ' date_created is written like any other column, so this call can change the stored
            ' creation date. Passing back the value that was read keeps it as it was.
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(date_created.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
        End If
        ' last_update is a plain Date and is always sent. Passing Nothing for it yields the
        ' default Date of 1/1/0001, which is sent as is and not as NULL.
        Me.Adapter.UpdateCommand.Parameters(42).Value = CType(last_update,Date)
        ' idclient_category comes right after last_update at slot 42. The optional id block
        ' therefore starts at 43 and runs in this order: category, civil status, gender, supplier,
        ' type and branch, ending at 48.
        If (idclient_category.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(idclient_category.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
        End If
        If (idcivil_status.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(idcivil_status.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
        End If
        If (idgender.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(idgender.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
        End If
        If (supplier.HasValue = true) Then
            ' supplier is a Nullable Byte placed among the UInteger ids. Its cast is to Byte, so
            ' moving it changes both the slot numbers after it and the type that slot 46 carries.
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(supplier.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
        End If
        If (idclient_type.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(idclient_type.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
        End If
        If (idclient_branch.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(idclient_branch.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
        End If
        If (incase_name Is Nothing) Then
            ' The four incase fields fill slots 49 to 52. Each is independent, so a name can be
            ' stored with a NULL address, telephone or relation.
            Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(incase_name,String)
        End If
        If (incase_address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(incase_address,String)
        End If
        If (incase_telephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(incase_telephone,String)
        End If
        If (incase_relation Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(incase_relation,String)
        End If
        If (idno_tin Is Nothing) Then
            ' The id number strings are stored as text with no check of length or digits.
            ' idno_tin, idno_sss and idno_passport fill slots 53 to 55. The remaining idno fields
            ' come later, at 66 to 71, after health_care.
            Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(idno_tin,String)
        End If
        If (idno_sss Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(idno_sss,String)
        End If
        If (idno_passport Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(idno_passport,String)
        End If
        If (in_good_standing Is Nothing) Then
            ' in_good_standing and voting_right are strings, not Bytes like withvehicle or closed.
            ' Any text, an empty string included, is sent as given, and only Nothing becomes NULL.
            Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(in_good_standing,String)
        End If
        If (voting_right Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(voting_right,String)
        End If
        If (idbank_branch.HasValue = true) Then
            ' idbank_branch at slot 58 is the last optional value before the two plain values
            ' damayan_member and subscribed_capital.
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(idbank_branch.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
        End If
        ' damayan_member, subscribed_capital and health_care are plain value types. They are
        ' always sent and cannot be NULL, and a 0 or 0D is stored as zero.
        Me.Adapter.UpdateCommand.Parameters(59).Value = CType(damayan_member,Byte)
        ' subscribed_capital is sent as the full Decimal with no rounding by this method. Example:
        ' 1500.5D goes into slot 60 as 1500.5.
        Me.Adapter.UpdateCommand.Parameters(60).Value = CType(subscribed_capital,Decimal)
        If (password Is Nothing) Then
            ' The password string is passed through unchanged, and the method applies no
            ' transformation to it. Nothing sends NULL, and an empty string is stored as an empty
            ' string.
            Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(password,String)
        End If
        If (date_closed.HasValue = true) Then
            ' date_closed and date_change_status fill slots 62 and 63. Each is NULL only when its
            ' Nullable is empty, and neither is checked against closed or against the other.
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(date_closed.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
        End If
        If (date_change_status.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(date_change_status.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
        End If
        If (idcollector.HasValue = true) Then
            ' idcollector at slot 64 is the last optional id among the new values.
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(idcollector.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
        End If
        ' health_care sits at slot 65, between idcollector and idno_philhealth, not next to
        ' damayan_member. As a plain Byte it cannot be left out, so a caller with no value must
        ' still pass a number.
        Me.Adapter.UpdateCommand.Parameters(65).Value = CType(health_care,Byte)
        If (idno_philhealth Is Nothing) Then
            ' The second group of idno fields runs from idno_philhealth at slot 66 to
            ' idno_postalid at slot 71, the last new value. Each follows the same Nothing-to-NULL
            ' rule.
            Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(idno_philhealth,String)
        End If
        If (idno_pagibig Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(idno_pagibig,String)
        End If
        If (idno_driverslicense Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(idno_driverslicense,String)
        End If
        If (idno_pnp Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(idno_pnp,String)
        End If
        If (idno_policeclearance Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(idno_policeclearance,String)
        End If
        If (idno_postalid Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(idno_postalid,String)
        End If
        ' The original values start at slot 72, right after the 72 new values in slots 0 to
        ' 71. Original_idclient has no slot among the new values, so this call sends no new
        ' idclient; it only identifies the row. It and Original_idproject are plain value
        ' types and take one slot each, with no is-null flag.
        Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_idclient,UInteger)
        ' Original_idproject goes to slot 73, next to Original_idclient. Both must equal the
        ' stored values for the row to match. Unlike the optional originals, neither has a NULL
        ' form.
        Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_idproject,Byte)
        ' The original client_code and account_name are required in the same way, so they take
        ' one slot each with no is-null flag. A throw here happens after slots 0 to 73 are
        ' filled and before the connection is opened.
        If (Original_client_code Is Nothing) Then
            ' The new and the original client_code are checked separately. Passing a new
            ' client_code but Nothing as Original_client_code still throws here, after all 72 new
            ' values and slots 72 and 73 have been written.
            Throw New Global.System.ArgumentNullException("Original_client_code")
        Else
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_client_code,String)
        End If
        If (Original_account_name Is Nothing) Then
            Throw New Global.System.ArgumentNullException("Original_account_name")
        Else
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_account_name,String)
        End If
        If (Original_client_category Is Nothing) Then
            ' Each optional original value fills two slots: an is-null flag, then the value.
            ' When the original was Nothing, the flag is 1 and the value slot gets DBNull.
            ' When it had a value, the flag is 0 and the value slot holds it. SQL equality
            ' never matches NULL, so a NULL original has to be signalled by the flag rather
            ' than compared. Example: an Original_client_category of Nothing sets slot 76 to 1
            ' and slot 77 to DBNull; any string sets 76 to 0 and 77 to that string.
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
            ' CType(1, Object) boxes an Integer. The flag therefore goes into the parameter as a
            ' boxed Integer rather than as a Boolean or a Byte.
            Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
            ' An empty string is not Nothing. An Original_client_category of "" sets slot 76 to 0
            ' and slot 77 to "". That matches only a row that stores an empty string, never one
            ' that stores NULL.
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_client_category,String)
        End If
        ' For Nullable originals the branches are written the other way round from the string
        ' checks: HasValue gives flag 0 and the value, no value gives flag 1 and DBNull. The
        ' meaning of the flag is the same in both forms. Example: an Original_head_account of
        ' 7 sets slot 78 to 0 and slot 79 to 7; an empty Original_head_account sets 78 to 1
        ' and 79 to DBNull.
        If (Original_head_account.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
            ' As with the new values, Value is read only when HasValue is true, so an empty
            ' Original_head_account never throws.
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_head_account.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
        End If
        If (Original_employee_id Is Nothing) Then
            ' The string originals repeat the same two-slot pattern. Up to the pair at 152 and
            ' 153, the flag sits on the even slot and the value on the odd slot after it. Example:
            ' Original_employee_id uses 80 and 81.
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_employee_id,String)
        End If
        If (Original_atm_number Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_atm_number,String)
        End If
        If (Original_lastname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_lastname,String)
        End If
        If (Original_firstname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_firstname,String)
        End If
        If (Original_midname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_midname,String)
        End If
        If (Original_birthdate.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
            ' A Date original must equal what the row stores. If the caller passes a Date that
            ' differs from the one read, even only in its time of day, slot 91 no longer matches
            ' and the update finds no row.
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_birthdate.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
        End If
        If (Original_gender Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_gender,String)
        End If
        If (Original_civilstatus Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_civilstatus,String)
        End If
        If (Original_spousename Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_spousename,String)
        End If
        If (Original_education Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_education,String)
        End If
        If (Original_occupation Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_occupation,String)
        End If
        If (Original_street Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_street,String)
        End If
        If (Original_town Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_town,String)
        End If
        If (Original_city Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_city,String)
        End If
        If (Original_country Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_country,String)
        End If
        If (Original_zipcode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_zipcode,String)
        End If
        ' The original business and contact columns in slots 112 to 135 are matched field by
        ' field. A change to any one of them, even the fax number alone, makes the whole update
        ' match no row.
        If (Original_businessname Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_businessname,String)
        End If
        If (Original_businesstype Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_businesstype,String)
        End If
        If (Original_businessstreet Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_businessstreet,String)
        End If
        If (Original_businesstown Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_businesstown,String)
        End If
        If (Original_businesscity Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_businesscity,String)
        End If
        If (Original_businesscountry Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(122).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(123).Value = CType(Original_businesscountry,String)
        End If
        If (Original_businesszipcode Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(124).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(125).Value = CType(Original_businesszipcode,String)
        End If
        If (Original_businesstelephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(126).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(127).Value = CType(Original_businesstelephone,String)
        End If
        If (Original_businessfax Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(128).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(129).Value = CType(Original_businessfax,String)
        End If
        If (Original_telephonehome Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(130).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(131).Value = CType(Original_telephonehome,String)
        End If
        If (Original_mobilephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(132).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(133).Value = CType(Original_mobilephone,String)
        End If
        If (Original_email Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(134).Value = CType(0,Object)
            ' The value slot of any original can be worked out from the column's new slot k. It is
            ' 73 plus k plus the number of flagged originals up to and including this one.
            ' Example: email has k = 32, and the 30 optional columns from slot 3 to 32 all carry
            ' flags, so 73 + 32 + 30 = 135.
            Me.Adapter.UpdateCommand.Parameters(135).Value = CType(Original_email,String)
        End If
        ' Original_withvehicle is an example of the Byte form. A value of 0 sets slot 136 to 0
        ' and slot 137 to 0, which is different from an empty Nullable, which sets 136 to 1
        ' and 137 to DBNull.
        If (Original_withvehicle.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(137).Value = CType(Original_withvehicle.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(136).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
        End If
        If (Original_exclude.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(139).Value = CType(Original_exclude.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(138).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
        End If
        If (Original_idgroup_area.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(0,Object)
            ' The id originals are compared as UInteger values. An Original_idgroup_area of 0 is a
            ' real value: it sets flag 0 and value 0 and matches only a stored 0, never NULL.
            Me.Adapter.UpdateCommand.Parameters(141).Value = CType(Original_idgroup_area.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(140).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
        End If
        If (Original_idcluster.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(143).Value = CType(Original_idcluster.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(142).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
        End If
        If (Original_idrank.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(145).Value = CType(Original_idrank.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(144).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
        End If
        If (Original_idusers.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(147).Value = CType(Original_idusers.Value,UShort)
        Else
            Me.Adapter.UpdateCommand.Parameters(146).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
        End If
        ' Dates in the originals follow the same pairing. The value sent in slot 149 has to
        ' match what is stored for the row to be updated.
        If (Original_membership.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(149).Value = CType(Original_membership.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(148).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
        End If
        If (Original_closed.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(0,Object)
            ' Original_closed uses slots 150 and 151. A 0 here matches a stored 0, and an empty
            ' Nullable matches only a stored NULL.
            Me.Adapter.UpdateCommand.Parameters(151).Value = CType(Original_closed.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(150).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
        End If
        If (Original_date_created.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(0,Object)
            ' The Original_date_created pair at 152 and 153 is the last pair before the single
            ' slot for Original_last_update, and the last one whose flag falls on an even index.
            Me.Adapter.UpdateCommand.Parameters(153).Value = CType(Original_date_created.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(152).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
        End If
        ' Original_last_update is a plain Date, so it takes a single slot with no is-null flag
        ' and can never be sent as NULL. If last_update in the row differs from the value
        ' read, the originals no longer match and the count returned is 0.
        Me.Adapter.UpdateCommand.Parameters(154).Value = CType(Original_last_update,Date)
        ' After the single slot 154, every later pair starts on an odd index. Example:
        ' Original_idclient_category uses 155 for the flag and 156 for the value, which the
        ' formula gives as 73 + 43 + 40. The 40 counts the optional columns from slot 3 to 43,
        ' less last_update.
        If (Original_idclient_category.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = CType(Original_idclient_category.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(155).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
        End If
        If (Original_idcivil_status.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = CType(Original_idcivil_status.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(157).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
        End If
        If (Original_idgender.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = CType(Original_idgender.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(159).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
        End If
        If (Original_supplier.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(0,Object)
            ' Original_supplier is compared as a Byte at slot 162, matching the type used for the
            ' new supplier at slot 46.
            Me.Adapter.UpdateCommand.Parameters(162).Value = CType(Original_supplier.Value,Byte)
        Else
            Me.Adapter.UpdateCommand.Parameters(161).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
        End If
        If (Original_idclient_type.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = CType(Original_idclient_type.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(163).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
        End If
        If (Original_idclient_branch.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = CType(Original_idclient_branch.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(165).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
        End If
        If (Original_incase_name Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(167).Value = CType(0,Object)
            ' The incase originals use slots 167 to 174, in the same order as the new values at 49
            ' to 52.
            Me.Adapter.UpdateCommand.Parameters(168).Value = CType(Original_incase_name,String)
        End If
        If (Original_incase_address Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(169).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(170).Value = CType(Original_incase_address,String)
        End If
        If (Original_incase_telephone Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(171).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(172).Value = CType(Original_incase_telephone,String)
        End If
        If (Original_incase_relation Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(173).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(174).Value = CType(Original_incase_relation,String)
        End If
        ' The id number originals must be passed exactly as read, spacing and punctuation
        ' included, because each value slot is compared with the stored text.
        If (Original_idno_tin Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(175).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(176).Value = CType(Original_idno_tin,String)
        End If
        If (Original_idno_sss Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(177).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(178).Value = CType(Original_idno_sss,String)
        End If
        If (Original_idno_passport Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(179).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(180).Value = CType(Original_idno_passport,String)
        End If
        If (Original_in_good_standing Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(181).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(182).Value = CType(Original_in_good_standing,String)
        End If
        If (Original_voting_right Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(183).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(184).Value = CType(Original_voting_right,String)
        End If
        If (Original_idbank_branch.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(0,Object)
            ' The Original_idbank_branch pair at 185 and 186 is the last pair before the
            ' plain-value originals.
            Me.Adapter.UpdateCommand.Parameters(186).Value = CType(Original_idbank_branch.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(185).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
        End If
        ' Original_damayan_member, Original_subscribed_capital and Original_health_care are
        ' plain value types, so each takes one slot with no flag. That is why the index steps
        ' by one here: the idbank_branch pair ends at 186, these use 187 and 188, and the
        ' password pair starts at 189.
        Me.Adapter.UpdateCommand.Parameters(187).Value = CType(Original_damayan_member,Byte)
        ' Original_subscribed_capital has to be the amount that was read. Example: if 1500.5 is
        ' stored and the caller passes a recomputed 1501, slot 188 differs and the returned count
        ' is 0.
        Me.Adapter.UpdateCommand.Parameters(188).Value = CType(Original_subscribed_capital,Decimal)
        ' The original password takes part in the match like the other optional columns. If
        ' the password in the row has changed since it was read, this update matches no row.
        If (Original_password Is Nothing) Then
            ' An Original_password of Nothing sets flag 1 and therefore matches only a row whose
            ' password is NULL. A row holding any string, an empty one included, is not matched.
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(189).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(190).Value = CType(Original_password,String)
        End If
        If (Original_date_closed.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
            ' Original_date_closed and Original_date_change_status use slots 191 to 194. Each must
            ' be the Date read, or empty when the column was NULL.
            Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_date_closed.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
        End If
        If (Original_date_change_status.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_date_change_status.Value,Date)
        Else
            Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
        End If
        If (Original_idcollector.HasValue = true) Then
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(0,Object)
            ' The Original_idcollector pair at 195 and 196 comes right before the single slot for
            ' Original_health_care.
            Me.Adapter.UpdateCommand.Parameters(196).Value = CType(Original_idcollector.Value,UInteger)
        Else
            Me.Adapter.UpdateCommand.Parameters(195).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
        End If
        ' Original_health_care takes one slot, 197, because health_care is a plain Byte. By the
        ' formula, 73 + 65 + 59 = 197, where the 59 counts the optional columns from slot 3 to 64,
        ' less last_update, damayan_member and subscribed_capital.
        Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_health_care,Byte)
        ' The last pairs run from 198 to 209, which makes 210 slots in total. UpdateCommand
        ' needs at least that many parameters, or the indexer fails on the first missing one.
        If (Original_idno_philhealth Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
            ' The last six originals, Original_idno_philhealth to Original_idno_postalid, use the
            ' flag-and-value pattern in slots 198 to 209.
            Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_idno_philhealth,String)
        End If
        If (Original_idno_pagibig Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_idno_pagibig,String)
        End If
        If (Original_idno_driverslicense Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_idno_driverslicense,String)
        End If
        If (Original_idno_pnp Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_idno_pnp,String)
        End If
        If (Original_idno_policeclearance Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
            Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_idno_policeclearance,String)
        End If
        If (Original_idno_postalid Is Nothing) Then
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
            Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
            ' Slot 209 is the last write before the connection is used. When no exception was
            ' thrown, every slot from 0 to 209 has been set by this call, so no value from an
            ' earlier call is left in the command.
            Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_idno_postalid,String)
        End If
        ' The state is saved before opening so that a connection the caller had already opened
        ' is still open when this method returns.
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
        ' ConnectionState is a flags enumeration, so Open is tested with a bitwise And rather
        ' than plain equality. Open is called before the Try. If Open throws, the Finally
        ' block does not run and nothing is closed by this method.
        If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            ' Example: a Closed connection has State 0, so 0 And Open gives 0, which differs from
            ' Open, and Open is called. An Open connection gives 1 And 1 = 1 and is left as it is.
            Me.Adapter.UpdateCommand.Connection.Open
        End If
        Try 
            ' ExecuteNonQuery returns the number of rows the statement affected. A result of 0
            ' means no row still held every original value, because the row was changed or
            ' removed after it was read. No exception is raised here for that case, so the
            ' caller has to check the count.
            Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
            ' Returning from inside the Try still runs the Finally block before the count
            ' reaches the caller.
            Return returnValue
        Finally
            ' Only a connection that was Closed before the call is closed again. A connection
            ' that was in any other state keeps whatever state it is in now. The Finally block
            ' runs even when ExecuteNonQuery throws, so a failed statement still closes a
            ' connection this method opened.
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                ' Close acts on the same connection object the command holds. The command, its
                ' parameters and the connection stay with the adapter for the next call, and this
                ' call's parameter values stay in the command until they are overwritten.
                Me.Adapter.UpdateCommand.Connection.Close
            End If
        End Try
    End Function
End Class
