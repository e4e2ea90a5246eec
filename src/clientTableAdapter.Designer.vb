
Partial Public Class clientTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
    
    Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
        Get
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me._adapter) Is Nothing) Then
                Me._adapter.DeleteCommand.Connection = value
                Me._adapter.InsertCommand.Connection = value
                Me._adapter.UpdateCommand.Connection = value
            End If
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "client"
        tableMapping.ColumnMappings.Add("idclient", "idclient")
        tableMapping.ColumnMappings.Add("idproject", "idproject")
        tableMapping.ColumnMappings.Add("client_code", "client_code")
        tableMapping.ColumnMappings.Add("account_name", "account_name")
        tableMapping.ColumnMappings.Add("client_category", "client_category")
        tableMapping.ColumnMappings.Add("head_account", "head_account")
        tableMapping.ColumnMappings.Add("employee_id", "employee_id")
        tableMapping.ColumnMappings.Add("atm_number", "atm_number")
        tableMapping.ColumnMappings.Add("lastname", "lastname")
        tableMapping.ColumnMappings.Add("firstname", "firstname")
        tableMapping.ColumnMappings.Add("midname", "midname")
        tableMapping.ColumnMappings.Add("birthdate", "birthdate")
        tableMapping.ColumnMappings.Add("gender", "gender")
        tableMapping.ColumnMappings.Add("civilstatus", "civilstatus")
        tableMapping.ColumnMappings.Add("spousename", "spousename")
        tableMapping.ColumnMappings.Add("education", "education")
        tableMapping.ColumnMappings.Add("occupation", "occupation")
        tableMapping.ColumnMappings.Add("street", "street")
        tableMapping.ColumnMappings.Add("town", "town")
        tableMapping.ColumnMappings.Add("city", "city")
        tableMapping.ColumnMappings.Add("country", "country")
        tableMapping.ColumnMappings.Add("zipcode", "zipcode")
        tableMapping.ColumnMappings.Add("businessname", "businessname")
        tableMapping.ColumnMappings.Add("businesstype", "businesstype")
        tableMapping.ColumnMappings.Add("businessstreet", "businessstreet")
        tableMapping.ColumnMappings.Add("businesstown", "businesstown")
        tableMapping.ColumnMappings.Add("businesscity", "businesscity")
        tableMapping.ColumnMappings.Add("businesscountry", "businesscountry")
        tableMapping.ColumnMappings.Add("businesszipcode", "businesszipcode")
        tableMapping.ColumnMappings.Add("businesstelephone", "businesstelephone")
        tableMapping.ColumnMappings.Add("businessfax", "businessfax")
        tableMapping.ColumnMappings.Add("telephonehome", "telephonehome")
        tableMapping.ColumnMappings.Add("mobilephone", "mobilephone")
        tableMapping.ColumnMappings.Add("email", "email")
        tableMapping.ColumnMappings.Add("withvehicle", "withvehicle")
        tableMapping.ColumnMappings.Add("exclude", "exclude")
        tableMapping.ColumnMappings.Add("idgroup_area", "idgroup_area")
        tableMapping.ColumnMappings.Add("idcluster", "idcluster")
        tableMapping.ColumnMappings.Add("idrank", "idrank")
        tableMapping.ColumnMappings.Add("idusers", "idusers")
        tableMapping.ColumnMappings.Add("membership", "membership")
        tableMapping.ColumnMappings.Add("closed", "closed")
        tableMapping.ColumnMappings.Add("date_created", "date_created")
        tableMapping.ColumnMappings.Add("last_update", "last_update")
        tableMapping.ColumnMappings.Add("idclient_category", "idclient_category")
        tableMapping.ColumnMappings.Add("idcivil_status", "idcivil_status")
        tableMapping.ColumnMappings.Add("idgender", "idgender")
        tableMapping.ColumnMappings.Add("supplier", "supplier")
        tableMapping.ColumnMappings.Add("idclient_type", "idclient_type")
        tableMapping.ColumnMappings.Add("idclient_branch", "idclient_branch")
        tableMapping.ColumnMappings.Add("incase_name", "incase_name")
        tableMapping.ColumnMappings.Add("incase_address", "incase_address")
        tableMapping.ColumnMappings.Add("incase_telephone", "incase_telephone")
        tableMapping.ColumnMappings.Add("incase_relation", "incase_relation")
        tableMapping.ColumnMappings.Add("idno_tin", "idno_tin")
        tableMapping.ColumnMappings.Add("idno_sss", "idno_sss")
        tableMapping.ColumnMappings.Add("idno_passport", "idno_passport")
        tableMapping.ColumnMappings.Add("in_good_standing", "in_good_standing")
        tableMapping.ColumnMappings.Add("voting_right", "voting_right")
        tableMapping.ColumnMappings.Add("idbank_branch", "idbank_branch")
        tableMapping.ColumnMappings.Add("damayan_member", "damayan_member")
        tableMapping.ColumnMappings.Add("subscribed_capital", "subscribed_capital")
        tableMapping.ColumnMappings.Add("password", "password")
        tableMapping.ColumnMappings.Add("date_closed", "date_closed")
        tableMapping.ColumnMappings.Add("date_change_status", "date_change_status")
        tableMapping.ColumnMappings.Add("idcollector", "idcollector")
        tableMapping.ColumnMappings.Add("health_care", "health_care")
        tableMapping.ColumnMappings.Add("idno_philhealth", "idno_philhealth")
        tableMapping.ColumnMappings.Add("idno_pagibig", "idno_pagibig")
        tableMapping.ColumnMappings.Add("idno_driverslicense", "idno_driverslicense")
        tableMapping.ColumnMappings.Add("idno_pnp", "idno_pnp")
        tableMapping.ColumnMappings.Add("idno_policeclearance", "idno_policeclearance")
        tableMapping.ColumnMappings.Add("idno_postalid", "idno_postalid")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.DeleteCommand.Connection = Me.Connection
        Me._adapter.DeleteCommand.CommandText = "DELETE FROM `client` WHERE ((`idclient` = @Original_idclient) AND (`idproject` = "& _ 
            "@Original_idproject) AND (`client_code` = @Original_client_code) AND (`account_"& _ 
            "name` = @Original_account_name) AND ((@IsNull_client_category = 1 AND `client_ca"& _ 
            "tegory` IS NULL) OR (`client_category` = @Original_client_category)) AND ((@IsNu"& _ 
            "ll_head_account = 1 AND `head_account` IS NULL) OR (`head_account` = @Original_h"& _ 
            "ead_account)) AND ((@IsNull_employee_id = 1 AND `employee_id` IS NULL) OR (`empl"& _ 
            "oyee_id` = @Original_employee_id)) AND ((@IsNull_atm_number = 1 AND `atm_number`"& _ 
            " IS NULL) OR (`atm_number` = @Original_atm_number)) AND ((@IsNull_lastname = 1 AN"& _ 
            "D `lastname` IS NULL) OR (`lastname` = @Original_lastname)) AND ((@IsNull_firstna"& _ 
            "me = 1 AND `firstname` IS NULL) OR (`firstname` = @Original_firstname)) AND ((@Is"& _ 
            "Null_midname = 1 AND `midname` IS NULL) OR (`midname` = @Original_midname)) AND ("& _ 
            "(@IsNull_birthdate = 1 AND `birthdate` IS NULL) OR (`birthdate` = @Original_birth"& _ 
            "date)) AND ((@IsNull_gender = 1 AND `gender` IS NULL) OR (`gender` = @Original_g"& _ 
            "ender)) AND ((@IsNull_civilstatus = 1 AND `civilstatus` IS NULL) OR (`civilstatus"& _ 
            "` = @Original_civilstatus)) AND ((@IsNull_spousename = 1 AND `spousename` IS NULL"& _ 
            ") OR (`spousename` = @Original_spousename)) AND ((@IsNull_education = 1 AND `educ"& _ 
            "ation` IS NULL) OR (`education` = @Original_education)) AND ((@IsNull_occupation "& _ 
            "= 1 AND `occupation` IS NULL) OR (`occupation` = @Original_occupation)) AND ((@Is"& _ 
            "Null_street = 1 AND `street` IS NULL) OR (`street` = @Original_street)) AND ((@Is"& _ 
            "Null_town = 1 AND `town` IS NULL) OR (`town` = @Original_town)) AND ((@IsNull_cit"& _ 
            "y = 1 AND `city` IS NULL) OR (`city` = @Original_city)) AND ((@IsNull_country = 1"& _ 
            " AND `country` IS NULL) OR (`country` = @Original_country)) AND ((@IsNull_zipcode"& _ 
            " = 1 AND `zipcode` IS NULL) OR (`zipcode` = @Original_zipcode)) AND ((@IsNull_bus"& _ 
            "inessname = 1 AND `businessname` IS NULL) OR (`businessname` = @Original_business"& _ 
            "name)) AND ((@IsNull_businesstype = 1 AND `businesstype` IS NULL) OR (`businesstype"& _ 
            "` = @Original_businesstype)) AND ((@IsNull_businessstreet = 1 AND `businessstreet"& _ 
            "` IS NULL) OR (`businessstreet` = @Original_businessstreet)) AND ((@IsNull_busine"& _ 
            "sstown = 1 AND `businesstown` IS NULL) OR (`businesstown` = @Original_businesstow"& _ 
            "n)) AND ((@IsNull_businesscity = 1 AND `businesscity` IS NULL) OR (`businesscity`"& _ 
            " = @Original_businesscity)) AND ((@IsNull_businesscountry = 1 AND `businesscountr"& _ 
            "y` IS NULL) OR (`businesscountry` = @Original_businesscountry)) AND ((@IsNull_bus"& _ 
            "inesszipcode = 1 AND `businesszipcode` IS NULL) OR (`businesszipcode` = @Original"& _ 
            "_businesszipcode)) AND ((@IsNull_businesstelephone = 1 AND `businesstelephone` IS"& _ 
            " NULL) OR (`businesstelephone` = @Original_businesstelephone)) AND ((@IsNull_busi"& _ 
            "nessfax = 1 AND `businessfax` IS NULL) OR (`businessfax` = @Original_businessfax)"& _ 
            ") AND ((@IsNull_telephonehome = 1 AND `telephonehome` IS NULL) OR (`telephonehome"& _ 
            "` = @Original_telephonehome)) AND ((@IsNull_mobilephone = 1 AND `mobilephone` IS "& _ 
            "NULL) OR (`mobilephone` = @Original_mobilephone)) AND ((@IsNull_email = 1 AND `em"& _ 
            "ail` IS NULL) OR (`email` = @Original_email)) AND ((@IsNull_withvehicle = 1 AND `"& _ 
            "withvehicle` IS NULL) OR (`withvehicle` = @Original_withvehicle)) AND ((@IsNull_e"& _ 
            "xclude = 1 AND `exclude` IS NULL) OR (`exclude` = @Original_exclude)) AND ((@IsNu"& _ 
            "ll_idgroup_area = 1 AND `idgroup_area` IS NULL) OR (`idgroup_area` = @Original_id"& _ 
            "group_area)) AND ((@IsNull_idcluster = 1 AND `idcluster` IS NULL) OR (`idcluster`"& _ 
            " = @Original_idcluster)) AND ((@IsNull_idrank = 1 AND `idrank` IS NULL) OR (`idra"& _ 
            "nk` = @Original_idrank)) AND ((@IsNull_idusers = 1 AND `idusers` IS NULL) OR (`id"& _ 
            "users` = @Original_idusers)) AND ((@IsNull_membership = 1 AND `membership` IS NUL"& _ 
            "L) OR (`membership` = @Original_membership)) AND ((@IsNull_closed = 1 AND `closed"& _ 
            "` IS NULL) OR (`closed` = @Original_closed)) AND ((@IsNull_date_created = 1 AND `"& _ 
            "date_created` IS NULL) OR (`date_created` = @Original_date_created)) AND (`last_u"& _ 
            "pdate` = @Original_last_update) AND ((@IsNull_idclient_category = 1 AND `idclient"& _ 
            "_category` IS NULL) OR (`idclient_category` = @Original_idclient_category)) AND ("& _ 
            "(@IsNull_idcivil_status = 1 AND `idcivil_status` IS NULL) OR (`idcivil_status` = "& _ 
            "@Original_idcivil_status)) AND ((@IsNull_idgender = 1 AND `idgender` IS NULL) OR"& _ 
            " (`idgender` = @Original_idgender)) AND ((@IsNull_supplier = 1 AND `supplier` IS "& _ 
            "NULL) OR (`supplier` = @Original_supplier)) AND ((@IsNull_idclient_type = 1 AND `"& _ 
            "idclient_type` IS NULL) OR (`idclient_type` = @Original_idclient_type)) AND ((@Is"& _ 
            "Null_idclient_branch = 1 AND `idclient_branch` IS NULL) OR (`idclient_branch` = @"& _ 
            "Original_idclient_branch)) AND ((@IsNull_incase_name = 1 AND `incase_name` IS NUL"& _ 
            "L) OR (`incase_name` = @Original_incase_name)) AND ((@IsNull_incase_address = 1 A"& _ 
            "ND `incase_address` IS NULL) OR (`incase_address` = @Original_incase_address)) AN"& _ 
            "D ((@IsNull_incase_telephone = 1 AND `incase_telephone` IS NULL) OR (`incase_tel"& _ 
            "ephone` = @Original_incase_telephone)) AND ((@IsNull_incase_relation = 1 AND `inc"& _ 
            "ase_relation` IS NULL) OR (`incase_relation` = @Original_incase_relation)) AND (("& _ 
            "@IsNull_idno_tin = 1 AND `idno_tin` IS NULL) OR (`idno_tin` = @Original_idno_tin)"& _ 
            ") AND ((@IsNull_idno_sss = 1 AND `idno_sss` IS NULL) OR (`idno_sss` = @Original_i"& _ 
            "dno_sss)) AND ((@IsNull_idno_passport = 1 AND `idno_passport` IS NULL) OR (`idno_"& _ 
            "passport` = @Original_idno_passport)) AND ((@IsNull_in_good_standing = 1 AND `in_"& _ 
            "good_standing` IS NULL) OR (`in_good_standing` = @Original_in_good_standing)) AND"& _ 
            " ((@IsNull_voting_right = 1 AND `voting_right` IS NULL) OR (`voting_right` = @Ori"& _ 
            "ginal_voting_right)) AND ((@IsNull_idbank_branch = 1 AND `idbank_branch` IS NULL)"& _ 
            " OR (`idbank_branch` = @Original_idbank_branch)) AND (`damayan_member` = @Origina"& _ 
            "l_damayan_member) AND (`subscribed_capital` = @Original_subscribed_capital) AND ("& _ 
            "(@IsNull_password = 1 AND `password` IS NULL) OR (`password` = @Original_password"& _ 
            ")) AND ((@IsNull_date_closed = 1 AND `date_closed` IS NULL) OR (`date_closed` = @"& _ 
            "Original_date_closed)) AND ((@IsNull_date_change_status = 1 AND `date_change_stat"& _ 
            "us` IS NULL) OR (`date_change_status` = @Original_date_change_status)) AND ((@IsN"& _ 
            "ull_idcollector = 1 AND `idcollector` IS NULL) OR (`idcollector` = @Original_idco"& _ 
            "llector)) AND (`health_care` = @Original_health_care) AND ((@IsNull_idno_philheal"& _ 
            "th = 1 AND `idno_philhealth` IS NULL) OR (`idno_philhealth` = @Original_idno_phil"& _ 
            "health)) AND ((@IsNull_idno_pagibig = 1 AND `idno_pagibig` IS NULL) OR (`idno_pag"& _ 
            "ibig` = @Original_idno_pagibig)) AND ((@IsNull_idno_driverslicense = 1 AND `idno_"& _ 
            "driverslicense` IS NULL) OR (`idno_driverslicense` = @Original_idno_driverslicens"& _ 
            "e)) AND ((@IsNull_idno_pnp = 1 AND `idno_pnp` IS NULL) OR (`idno_pnp` = @Original_"& _ 
            "idno_pnp)) AND ((@IsNull_idno_policeclearance = 1 AND `idno_policeclearance` IS N"& _ 
            "ULL) OR (`idno_policeclearance` = @Original_idno_policeclearance)) AND ((@IsNull_"& _ 
            "idno_postalid = 1 AND `idno_postalid` IS NULL) OR (`idno_postalid` = @Original_id"& _ 
            "no_postalid)))"
        Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
        Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idproject"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "idproject"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_client_code"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_code"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_account_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "account_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_client_category"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "client_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_client_category"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_head_account"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_head_account"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_employee_id"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_employee_id"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_atm_number"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_atm_number"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_lastname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "lastname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_lastname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "lastname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_firstname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "firstname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_firstname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "firstname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_midname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "midname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_midname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "midname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_birthdate"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_birthdate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_gender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_gender"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_civilstatus"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_civilstatus"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_spousename"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "spousename"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_spousename"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "spousename"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_education"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "education"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_education"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "education"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_occupation"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "occupation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_occupation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "occupation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_street"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "street"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_street"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "street"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_town"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "town"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_town"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "town"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_city"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "city"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_city"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "city"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_country"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_country"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_zipcode"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_zipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstype"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstype"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessstreet"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessstreet"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstown"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstown"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesscity"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesscity"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesscountry"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesscountry"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesszipcode"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesszipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstelephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstelephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessfax"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessfax"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_telephonehome"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_telephonehome"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_mobilephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_mobilephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_email"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_email"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_withvehicle"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_withvehicle"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_exclude"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "exclude"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_exclude"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "exclude"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idgroup_area"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idgroup_area"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcluster"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcluster"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idrank"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idrank"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idusers"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idusers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idusers"
        param.DbType = Global.System.Data.DbType.UInt16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
        param.IsNullable = true
        param.SourceColumn = "idusers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_membership"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "membership"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_membership"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "membership"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_closed"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_closed"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_created"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_created"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_created"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "date_created"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_last_update"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
        param.IsNullable = true
        param.SourceColumn = "last_update"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_category"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_category"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcivil_status"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcivil_status"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idgender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idgender"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_supplier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "supplier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_supplier"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "supplier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_type"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_type"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_branch"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_name"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_address"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_address"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_telephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_telephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_relation"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_relation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_tin"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_tin"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_sss"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_sss"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_passport"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_passport"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_in_good_standing"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_in_good_standing"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_voting_right"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_voting_right"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idbank_branch"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idbank_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_damayan_member"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "damayan_member"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_subscribed_capital"
        param.DbType = Global.System.Data.DbType.[Decimal]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
        param.IsNullable = true
        param.SourceColumn = "subscribed_capital"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_password"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "password"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_password"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "password"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_closed"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_closed"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_change_status"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_change_status"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcollector"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcollector"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_health_care"
        param.DbType = Global.System.Data.DbType.[Byte]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UByte
        param.IsNullable = true
        param.SourceColumn = "health_care"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_philhealth"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_philhealth"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_pagibig"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_pagibig"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_driverslicense"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_driverslicense"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_pnp"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_pnp"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_policeclearance"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_policeclearance"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_postalid"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.DeleteCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_postalid"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.DeleteCommand.Parameters.Add(param)
        Me._adapter.InsertCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO `client` (`idproject`, `client_code`, `account_name`, `client_category"& _ 
            "`, `head_account`, `employee_id`, `atm_number`, `lastname`, `firstname`, `midname"& _ 
            "`, `birthdate`, `gender`, `civilstatus`, `spousename`, `education`, `occupation`"& _ 
            ", `street`, `town`, `city`, `country`, `zipcode`, `businessname`, `businesstype`"& _ 
            ", `businessstreet`, `businesstown`, `businesscity`, `businesscountry`, `businessz"& _ 
            "ipcode`, `businesstelephone`, `businessfax`, `telephonehome`, `mobilephone`, `ema"& _ 
            "il`, `withvehicle`, `exclude`, `idgroup_area`, `idcluster`, `idrank`, `idusers`,"& _ 
            " `membership`, `closed`, `date_created`, `last_update`, `idclient_category`, `idc"& _ 
            "ivil_status`, `idgender`, `supplier`, `idclient_type`, `idclient_branch`, `incase"& _ 
            "_name`, `incase_address`, `incase_telephone`, `incase_relation`, `idno_tin`, `idn"& _ 
            "o_sss`, `idno_passport`, `in_good_standing`, `voting_right`, `idbank_branch`, `da"& _ 
            "mayan_member`, `subscribed_capital`, `password`, `date_closed`, `date_change_stat"& _ 
            "us`, `idcollector`, `health_care`, `idno_philhealth`, `idno_pagibig`, `idno_drive"& _ 
            "rslicense`, `idno_pnp`, `idno_policeclearance`, `idno_postalid`) VALUES (@idproje"& _ 
            "ct, @client_code, @account_name, @client_category, @head_account, @employee_id, "& _ 
            "@atm_number, @lastname, @firstname, @midname, @birthdate, @gender, @civilstatus, "& _ 
            "@spousename, @education, @occupation, @street, @town, @city, @country, @zipcode, "& _ 
            "@businessname, @businesstype, @businessstreet, @businesstown, @businesscity, @bus"& _ 
            "inesscountry, @businesszipcode, @businesstelephone, @businessfax, @telephonehome,"& _ 
            " @mobilephone, @email, @withvehicle, @exclude, @idgroup_area, @idcluster, @idrank"& _ 
            ", @idusers, @membership, @closed, @date_created, @last_update, @idclient_category"& _ 
            ", @idcivil_status, @idgender, @supplier, @idclient_type, @idclient_branch, @incas"& _ 
            "e_name, @incase_address, @incase_telephone, @incase_relation, @idno_tin, @idno_ss"& _ 
            "s, @idno_passport, @in_good_standing, @voting_right, @idbank_branch, @damayan_mem"& _ 
            "ber, @subscribed_capital, @password, @date_closed, @date_change_status, @idcolle"& _ 
            "ctor, @health_care, @idno_philhealth, @idno_pagibig, @idno_driverslicense, @idno_"& _ 
            "pnp, @idno_policeclearance, @idno_postalid)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idproject"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "idproject"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@client_code"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_code"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@account_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "account_name"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@client_category"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_category"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@head_account"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@employee_id"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@atm_number"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@lastname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "lastname"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@firstname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "firstname"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@midname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "midname"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@birthdate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@gender"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "gender"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@civilstatus"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@spousename"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "spousename"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@education"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "education"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@occupation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "occupation"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@street"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "street"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@town"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "town"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@city"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "city"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@country"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "country"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@zipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessname"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstype"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessstreet"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstown"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesscity"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesscountry"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesszipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstelephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessfax"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@telephonehome"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@mobilephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@email"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "email"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@withvehicle"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@exclude"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "exclude"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idgroup_area"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcluster"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idrank"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idusers"
        param.DbType = Global.System.Data.DbType.UInt16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
        param.IsNullable = true
        param.SourceColumn = "idusers"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@membership"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "membership"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@closed"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "closed"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_created"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "date_created"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@last_update"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
        param.IsNullable = true
        param.SourceColumn = "last_update"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_category"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcivil_status"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idgender"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@supplier"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "supplier"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_type"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_address"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_telephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_relation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_tin"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_sss"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_passport"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@in_good_standing"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@voting_right"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idbank_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@damayan_member"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "damayan_member"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@subscribed_capital"
        param.DbType = Global.System.Data.DbType.[Decimal]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
        param.IsNullable = true
        param.SourceColumn = "subscribed_capital"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@password"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "password"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_closed"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_change_status"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcollector"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@health_care"
        param.DbType = Global.System.Data.DbType.[Byte]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UByte
        param.IsNullable = true
        param.SourceColumn = "health_care"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_philhealth"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_pagibig"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_driverslicense"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_pnp"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_policeclearance"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        Me._adapter.InsertCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_postalid"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        Me._adapter.InsertCommand.Parameters.Add(param)
        Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Me._adapter.UpdateCommand.Connection = Me.Connection
        Me._adapter.UpdateCommand.CommandText = "UPDATE `client` SET `idproject` = @idproject, `client_code` = @client_code, `acco"& _ 
            "unt_name` = @account_name, `client_category` = @client_category, `head_account` "& _ 
            "= @head_account, `employee_id` = @employee_id, `atm_number` = @atm_number, `lastn"& _ 
            "ame` = @lastname, `firstname` = @firstname, `midname` = @midname, `birthdate` = @"& _ 
            "birthdate, `gender` = @gender, `civilstatus` = @civilstatus, `spousename` = @spou"& _ 
            "sename, `education` = @education, `occupation` = @occupation, `street` = @street,"& _ 
            " `town` = @town, `city` = @city, `country` = @country, `zipcode` = @zipcode, `bus"& _ 
            "inessname` = @businessname, `businesstype` = @businesstype, `businessstreet` = @b"& _ 
            "usinessstreet, `businesstown` = @businesstown, `businesscity` = @businesscity, `b"& _ 
            "usinesscountry` = @businesscountry, `businesszipcode` = @businesszipcode, `busine"& _ 
            "sstelephone` = @businesstelephone, `businessfax` = @businessfax, `telephonehome` "& _ 
            "= @telephonehome, `mobilephone` = @mobilephone, `email` = @email, `withvehicle` ="& _ 
            " @withvehicle, `exclude` = @exclude, `idgroup_area` = @idgroup_area, `idcluster` "& _ 
            "= @idcluster, `idrank` = @idrank, `idusers` = @idusers, `membership` = @membershi"& _ 
            "p, `closed` = @closed, `date_created` = @date_created, `last_update` = @last_upda"& _ 
            "te, `idclient_category` = @idclient_category, `idcivil_status` = @idcivil_status,"& _ 
            " `idgender` = @idgender, `supplier` = @supplier, `idclient_type` = @idclient_type"& _ 
            ", `idclient_branch` = @idclient_branch, `incase_name` = @incase_name, `incase_ad"& _ 
            "dress` = @incase_address, `incase_telephone` = @incase_telephone, `incase_relatio"& _ 
            "n` = @incase_relation, `idno_tin` = @idno_tin, `idno_sss` = @idno_sss, `idno_pass"& _ 
            "port` = @idno_passport, `in_good_standing` = @in_good_standing, `voting_right` = "& _ 
            "@voting_right, `idbank_branch` = @idbank_branch, `damayan_member` = @damayan_mem"& _ 
            "ber, `subscribed_capital` = @subscribed_capital, `password` = @password, `date_cl"& _ 
            "osed` = @date_closed, `date_change_status` = @date_change_status, `idcollector` ="& _ 
            " @idcollector, `health_care` = @health_care, `idno_philhealth` = @idno_philhealth"& _ 
            ", `idno_pagibig` = @idno_pagibig, `idno_driverslicense` = @idno_driverslicense, `"& _ 
            "idno_pnp` = @idno_pnp, `idno_policeclearance` = @idno_policeclearance, `idno_post"& _ 
            "alid` = @idno_postalid WHERE ((`idclient` = @Original_idclient) AND (`idproject` "& _ 
            "= @Original_idproject) AND (`client_code` = @Original_client_code) AND (`account"& _ 
            "_name` = @Original_account_name) AND ((@IsNull_client_category = 1 AND `client_c"& _ 
            "ategory` IS NULL) OR (`client_category` = @Original_client_category)) AND ((@IsNu"& _ 
            "ll_head_account = 1 AND `head_account` IS NULL) OR (`head_account` = @Original_h"& _ 
            "ead_account)) AND ((@IsNull_employee_id = 1 AND `employee_id` IS NULL) OR (`empl"& _ 
            "oyee_id` = @Original_employee_id)) AND ((@IsNull_atm_number = 1 AND `atm_number`"& _ 
            " IS NULL) OR (`atm_number` = @Original_atm_number)) AND ((@IsNull_lastname = 1 AN"& _ 
            "D `lastname` IS NULL) OR (`lastname` = @Original_lastname)) AND ((@IsNull_firstna"& _ 
            "me = 1 AND `firstname` IS NULL) OR (`firstname` = @Original_firstname)) AND ((@Is"& _ 
            "Null_midname = 1 AND `midname` IS NULL) OR (`midname` = @Original_midname)) AND ("& _ 
            "(@IsNull_birthdate = 1 AND `birthdate` IS NULL) OR (`birthdate` = @Original_birth"& _ 
            "date)) AND ((@IsNull_gender = 1 AND `gender` IS NULL) OR (`gender` = @Original_g"& _ 
            "ender)) AND ((@IsNull_civilstatus = 1 AND `civilstatus` IS NULL) OR (`civilstatus"& _ 
            "` = @Original_civilstatus)) AND ((@IsNull_spousename = 1 AND `spousename` IS NULL"& _ 
            ") OR (`spousename` = @Original_spousename)) AND ((@IsNull_education = 1 AND `educ"& _ 
            "ation` IS NULL) OR (`education` = @Original_education)) AND ((@IsNull_occupation "& _ 
            "= 1 AND `occupation` IS NULL) OR (`occupation` = @Original_occupation)) AND ((@Is"& _ 
            "Null_street = 1 AND `street` IS NULL) OR (`street` = @Original_street)) AND ((@Is"& _ 
            "Null_town = 1 AND `town` IS NULL) OR (`town` = @Original_town)) AND ((@IsNull_cit"& _ 
            "y = 1 AND `city` IS NULL) OR (`city` = @Original_city)) AND ((@IsNull_country = 1"& _ 
            " AND `country` IS NULL) OR (`country` = @Original_country)) AND ((@IsNull_zipcode"& _ 
            " = 1 AND `zipcode` IS NULL) OR (`zipcode` = @Original_zipcode)) AND ((@IsNull_bus"& _ 
            "inessname = 1 AND `businessname` IS NULL) OR (`businessname` = @Original_business"& _ 
            "name)) AND ((@IsNull_businesstype = 1 AND `businesstype` IS NULL) OR (`businesstype"& _ 
            "` = @Original_businesstype)) AND ((@IsNull_businessstreet = 1 AND `businessstreet"& _ 
            "` IS NULL) OR (`businessstreet` = @Original_businessstreet)) AND ((@IsNull_busine"& _ 
            "sstown = 1 AND `businesstown` IS NULL) OR (`businesstown` = @Original_businesstow"& _ 
            "n)) AND ((@IsNull_businesscity = 1 AND `businesscity` IS NULL) OR (`businesscity`"& _ 
            " = @Original_businesscity)) AND ((@IsNull_businesscountry = 1 AND `businesscountr"& _ 
            "y` IS NULL) OR (`businesscountry` = @Original_businesscountry)) AND ((@IsNull_bus"& _ 
            "inesszipcode = 1 AND `businesszipcode` IS NULL) OR (`businesszipcode` = @Original"& _ 
            "_businesszipcode)) AND ((@IsNull_businesstelephone = 1 AND `businesstelephone` IS"& _ 
            " NULL) OR (`businesstelephone` = @Original_businesstelephone)) AND ((@IsNull_busi"& _ 
            "nessfax = 1 AND `businessfax` IS NULL) OR (`businessfax` = @Original_businessfax)"& _ 
            ") AND ((@IsNull_telephonehome = 1 AND `telephonehome` IS NULL) OR (`telephonehome"& _ 
            "` = @Original_telephonehome)) AND ((@IsNull_mobilephone = 1 AND `mobilephone` IS "& _ 
            "NULL) OR (`mobilephone` = @Original_mobilephone)) AND ((@IsNull_email = 1 AND `em"& _ 
            "ail` IS NULL) OR (`email` = @Original_email)) AND ((@IsNull_withvehicle = 1 AND `"& _ 
            "withvehicle` IS NULL) OR (`withvehicle` = @Original_withvehicle)) AND ((@IsNull_e"& _ 
            "xclude = 1 AND `exclude` IS NULL) OR (`exclude` = @Original_exclude)) AND ((@IsNu"& _ 
            "ll_idgroup_area = 1 AND `idgroup_area` IS NULL) OR (`idgroup_area` = @Original_id"& _ 
            "group_area)) AND ((@IsNull_idcluster = 1 AND `idcluster` IS NULL) OR (`idcluster`"& _ 
            " = @Original_idcluster)) AND ((@IsNull_idrank = 1 AND `idrank` IS NULL) OR (`idra"& _ 
            "nk` = @Original_idrank)) AND ((@IsNull_idusers = 1 AND `idusers` IS NULL) OR (`id"& _ 
            "users` = @Original_idusers)) AND ((@IsNull_membership = 1 AND `membership` IS NUL"& _ 
            "L) OR (`membership` = @Original_membership)) AND ((@IsNull_closed = 1 AND `closed"& _ 
            "` IS NULL) OR (`closed` = @Original_closed)) AND ((@IsNull_date_created = 1 AND `"& _ 
            "date_created` IS NULL) OR (`date_created` = @Original_date_created)) AND (`last_u"& _ 
            "pdate` = @Original_last_update) AND ((@IsNull_idclient_category = 1 AND `idclient"& _ 
            "_category` IS NULL) OR (`idclient_category` = @Original_idclient_category)) AND ("& _ 
            "(@IsNull_idcivil_status = 1 AND `idcivil_status` IS NULL) OR (`idcivil_status` = "& _ 
            "@Original_idcivil_status)) AND ((@IsNull_idgender = 1 AND `idgender` IS NULL) OR"& _ 
            " (`idgender` = @Original_idgender)) AND ((@IsNull_supplier = 1 AND `supplier` IS "& _ 
            "NULL) OR (`supplier` = @Original_supplier)) AND ((@IsNull_idclient_type = 1 AND `"& _ 
            "idclient_type` IS NULL) OR (`idclient_type` = @Original_idclient_type)) AND ((@Is"& _ 
            "Null_idclient_branch = 1 AND `idclient_branch` IS NULL) OR (`idclient_branch` = @"& _ 
            "Original_idclient_branch)) AND ((@IsNull_incase_name = 1 AND `incase_name` IS NUL"& _ 
            "L) OR (`incase_name` = @Original_incase_name)) AND ((@IsNull_incase_address = 1 A"& _ 
            "ND `incase_address` IS NULL) OR (`incase_address` = @Original_incase_address)) AN"& _ 
            "D ((@IsNull_incase_telephone = 1 AND `incase_telephone` IS NULL) OR (`incase_tel"& _ 
            "ephone` = @Original_incase_telephone)) AND ((@IsNull_incase_relation = 1 AND `inc"& _ 
            "ase_relation` IS NULL) OR (`incase_relation` = @Original_incase_relation)) AND (("& _ 
            "@IsNull_idno_tin = 1 AND `idno_tin` IS NULL) OR (`idno_tin` = @Original_idno_tin)"& _ 
            ") AND ((@IsNull_idno_sss = 1 AND `idno_sss` IS NULL) OR (`idno_sss` = @Original_i"& _ 
            "dno_sss)) AND ((@IsNull_idno_passport = 1 AND `idno_passport` IS NULL) OR (`idno_"& _ 
            "passport` = @Original_idno_passport)) AND ((@IsNull_in_good_standing = 1 AND `in_"& _ 
            "good_standing` IS NULL) OR (`in_good_standing` = @Original_in_good_standing)) AND"& _ 
            " ((@IsNull_voting_right = 1 AND `voting_right` IS NULL) OR (`voting_right` = @Ori"& _ 
            "ginal_voting_right)) AND ((@IsNull_idbank_branch = 1 AND `idbank_branch` IS NULL)"& _ 
            " OR (`idbank_branch` = @Original_idbank_branch)) AND (`damayan_member` = @Origina"& _ 
            "l_damayan_member) AND (`subscribed_capital` = @Original_subscribed_capital) AND ("& _ 
            "(@IsNull_password = 1 AND `password` IS NULL) OR (`password` = @Original_password"& _ 
            ")) AND ((@IsNull_date_closed = 1 AND `date_closed` IS NULL) OR (`date_closed` = @"& _ 
            "Original_date_closed)) AND ((@IsNull_date_change_status = 1 AND `date_change_stat"& _ 
            "us` IS NULL) OR (`date_change_status` = @Original_date_change_status)) AND ((@IsN"& _ 
            "ull_idcollector = 1 AND `idcollector` IS NULL) OR (`idcollector` = @Original_idco"& _ 
            "llector)) AND (`health_care` = @Original_health_care) AND ((@IsNull_idno_philheal"& _ 
            "th = 1 AND `idno_philhealth` IS NULL) OR (`idno_philhealth` = @Original_idno_phil"& _ 
            "health)) AND ((@IsNull_idno_pagibig = 1 AND `idno_pagibig` IS NULL) OR (`idno_pag"& _ 
            "ibig` = @Original_idno_pagibig)) AND ((@IsNull_idno_driverslicense = 1 AND `idno_"& _ 
            "driverslicense` IS NULL) OR (`idno_driverslicense` = @Original_idno_driverslicens"& _ 
            "e)) AND ((@IsNull_idno_pnp = 1 AND `idno_pnp` IS NULL) OR (`idno_pnp` = @Original_"& _ 
            "idno_pnp)) AND ((@IsNull_idno_policeclearance = 1 AND `idno_policeclearance` IS N"& _ 
            "ULL) OR (`idno_policeclearance` = @Original_idno_policeclearance)) AND ((@IsNull_"& _ 
            "idno_postalid = 1 AND `idno_postalid` IS NULL) OR (`idno_postalid` = @Original_id"& _ 
            "no_postalid)))"
        Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idproject"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "idproject"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@client_code"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_code"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@account_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "account_name"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@client_category"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_category"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@head_account"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@employee_id"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@atm_number"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@lastname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "lastname"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@firstname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "firstname"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@midname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "midname"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@birthdate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@gender"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "gender"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@civilstatus"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@spousename"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "spousename"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@education"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "education"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@occupation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "occupation"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@street"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "street"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@town"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "town"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@city"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "city"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@country"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "country"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@zipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessname"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstype"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessstreet"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstown"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesscity"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesscountry"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesszipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businesstelephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@businessfax"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@telephonehome"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@mobilephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@email"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "email"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@withvehicle"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@exclude"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "exclude"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idgroup_area"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcluster"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idrank"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idusers"
        param.DbType = Global.System.Data.DbType.UInt16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
        param.IsNullable = true
        param.SourceColumn = "idusers"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@membership"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "membership"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@closed"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "closed"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_created"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "date_created"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@last_update"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
        param.IsNullable = true
        param.SourceColumn = "last_update"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_category"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcivil_status"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idgender"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@supplier"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "supplier"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_type"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idclient_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_address"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_telephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@incase_relation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_tin"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_sss"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_passport"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@in_good_standing"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@voting_right"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idbank_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@damayan_member"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "damayan_member"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@subscribed_capital"
        param.DbType = Global.System.Data.DbType.[Decimal]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
        param.IsNullable = true
        param.SourceColumn = "subscribed_capital"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@password"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "password"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_closed"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@date_change_status"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idcollector"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@health_care"
        param.DbType = Global.System.Data.DbType.[Byte]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UByte
        param.IsNullable = true
        param.SourceColumn = "health_care"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_philhealth"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_pagibig"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_driverslicense"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_pnp"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_policeclearance"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@idno_postalid"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idproject"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "idproject"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_client_code"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_code"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_account_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "account_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_client_category"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "client_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_client_category"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "client_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_head_account"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_head_account"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "head_account"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_employee_id"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_employee_id"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "employee_id"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_atm_number"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_atm_number"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "atm_number"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_lastname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "lastname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_lastname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "lastname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_firstname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "firstname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_firstname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "firstname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_midname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "midname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_midname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "midname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_birthdate"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_birthdate"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "birthdate"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_gender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_gender"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "gender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_civilstatus"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_civilstatus"
        param.DbType = Global.System.Data.DbType.StringFixedLength
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.String
        param.IsNullable = true
        param.SourceColumn = "civilstatus"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_spousename"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "spousename"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_spousename"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "spousename"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_education"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "education"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_education"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "education"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_occupation"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "occupation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_occupation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "occupation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_street"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "street"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_street"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "street"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_town"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "town"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_town"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "town"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_city"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "city"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_city"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "city"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_country"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_country"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "country"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_zipcode"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_zipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "zipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessname"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessname"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessname"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstype"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstype"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstype"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessstreet"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessstreet"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessstreet"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstown"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstown"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstown"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesscity"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesscity"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscity"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesscountry"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesscountry"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesscountry"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesszipcode"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesszipcode"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesszipcode"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businesstelephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businesstelephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businesstelephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_businessfax"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_businessfax"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "businessfax"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_telephonehome"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_telephonehome"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "telephonehome"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_mobilephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_mobilephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "mobilephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_email"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_email"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "email"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_withvehicle"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_withvehicle"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "withvehicle"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_exclude"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "exclude"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_exclude"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "exclude"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idgroup_area"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idgroup_area"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgroup_area"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcluster"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcluster"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcluster"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idrank"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idrank"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idrank"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idusers"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idusers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idusers"
        param.DbType = Global.System.Data.DbType.UInt16
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt16
        param.IsNullable = true
        param.SourceColumn = "idusers"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_membership"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "membership"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_membership"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "membership"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_closed"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_closed"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_created"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_created"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_created"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.DateTime
        param.IsNullable = true
        param.SourceColumn = "date_created"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_last_update"
        param.DbType = Global.System.Data.DbType.DateTime
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Timestamp
        param.IsNullable = true
        param.SourceColumn = "last_update"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_category"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_category"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_category"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcivil_status"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcivil_status"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcivil_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idgender"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idgender"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idgender"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_supplier"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "supplier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_supplier"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "supplier"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_type"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_type"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_type"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idclient_branch"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idclient_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idclient_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_name"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_name"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_name"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_address"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_address"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_address"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_telephone"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_telephone"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_telephone"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_incase_relation"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_incase_relation"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "incase_relation"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_tin"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_tin"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_tin"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_sss"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_sss"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_sss"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_passport"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_passport"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_passport"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_in_good_standing"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_in_good_standing"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "in_good_standing"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_voting_right"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_voting_right"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "voting_right"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idbank_branch"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idbank_branch"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idbank_branch"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_damayan_member"
        param.DbType = Global.System.Data.DbType.SByte
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Byte
        param.IsNullable = true
        param.SourceColumn = "damayan_member"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_subscribed_capital"
        param.DbType = Global.System.Data.DbType.[Decimal]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.NewDecimal
        param.IsNullable = true
        param.SourceColumn = "subscribed_capital"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_password"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "password"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_password"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "password"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_closed"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_closed"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_closed"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_date_change_status"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_date_change_status"
        param.DbType = Global.System.Data.DbType.[Date]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Date
        param.IsNullable = true
        param.SourceColumn = "date_change_status"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idcollector"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idcollector"
        param.DbType = Global.System.Data.DbType.UInt32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UInt32
        param.IsNullable = true
        param.SourceColumn = "idcollector"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_health_care"
        param.DbType = Global.System.Data.DbType.[Byte]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.UByte
        param.IsNullable = true
        param.SourceColumn = "health_care"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_philhealth"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_philhealth"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_philhealth"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_pagibig"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_pagibig"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pagibig"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_driverslicense"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_driverslicense"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_driverslicense"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_pnp"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_pnp"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_pnp"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_policeclearance"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_policeclearance"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_policeclearance"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@IsNull_idno_postalid"
        param.DbType = Global.System.Data.DbType.Int32
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        param.SourceColumnNullMapping = true
        Me._adapter.UpdateCommand.Parameters.Add(param)
        param = New Global.MySql.Data.MySqlClient.MySqlParameter()
        param.ParameterName = "@Original_idno_postalid"
        param.DbType = Global.System.Data.DbType.[String]
        param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
        param.IsNullable = true
        param.SourceColumn = "idno_postalid"
        param.SourceVersion = Global.System.Data.DataRowVersion.Original
        Me._adapter.UpdateCommand.Parameters.Add(param)
    End Sub
    
End Class
