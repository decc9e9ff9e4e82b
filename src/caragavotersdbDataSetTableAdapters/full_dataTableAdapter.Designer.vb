Namespace caragavotersdbDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class full_dataTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _transaction As Global.MySql.Data.MySqlClient.MySqlTransaction
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.MySql.Data.MySqlClient.MySqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "full_data"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("number", "number")
            tableMapping.ColumnMappings.Add("name", "name")
            tableMapping.ColumnMappings.Add("address", "address")
            tableMapping.ColumnMappings.Add("birthday", "birthday")
            tableMapping.ColumnMappings.Add("Gender", "Gender")
            tableMapping.ColumnMappings.Add("precinct_number", "precinct_number")
            tableMapping.ColumnMappings.Add("barangay", "barangay")
            tableMapping.ColumnMappings.Add("municipality", "municipality")
            tableMapping.ColumnMappings.Add("province", "province")
            tableMapping.ColumnMappings.Add("legend", "legend")
            tableMapping.ColumnMappings.Add("d_", "d_")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `full_data` WHERE ((`id` = @Original_id) AND (`number` = @Original_nu"& _ 
                "mber) AND (`name` = @Original_name) AND (`address` = @Original_address) AND (`bir"& _ 
                "thday` = @Original_birthday) AND (`Gender` = @Original_Gender) AND (`precinct_nu"& _ 
                "mber` = @Original_precinct_number) AND (`barangay` = @Original_barangay) AND (`mu"& _ 
                "nicipality` = @Original_municipality) AND (`province` = @Original_province) AND ("& _ 
                "`legend` = @Original_legend) AND (`d_` = @Original_d_))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.IDataParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_id"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "id"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_name"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "name"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_address"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "address"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_birthday"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "birthday"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_Gender"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "Gender"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_precinct_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "precinct_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_barangay"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "barangay"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_municipality"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "municipality"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_province"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "province"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_legend"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "legend"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_d_"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "d_"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `full_data` SET `number` = @number, `name` = @name, `address` = @address, "& _ 
                "`birthday` = @birthday, `Gender` = @Gender, `precinct_number` = @precinct_number,"& _ 
                " `barangay` = @barangay, `municipality` = @municipality, `province` = @province, "& _ 
                "`legend` = @legend, `d_` = @d_ WHERE ((`id` = @Original_id) AND (`number` = @Ori"& _ 
                "ginal_number) AND (`name` = @Original_name) AND (`address` = @Original_address) "& _ 
                "AND (`birthday` = @Original_birthday) AND (`Gender` = @Original_Gender) AND (`pr"& _ 
                "ecinct_number` = @Original_precinct_number) AND (`barangay` = @Original_barangay"& _ 
                ") AND (`municipality` = @Original_municipality) AND (`province` = @Original_provi"& _ 
                "nce) AND (`legend` = @Original_legend) AND (`d_` = @Original_d_))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@name"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "name"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@address"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "address"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@birthday"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "birthday"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Gender"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "Gender"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@precinct_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "precinct_number"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@barangay"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "barangay"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@municipality"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "municipality"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@province"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "province"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@legend"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "legend"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@d_"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "d_"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_id"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "id"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_name"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "name"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_address"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "address"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_birthday"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "birthday"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_Gender"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "Gender"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_precinct_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "precinct_number"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_barangay"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "barangay"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_municipality"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "municipality"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_province"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "province"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_legend"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "legend"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).ParameterName = "@Original_d_"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).DbType = Global.System.Data.DbType.[String]
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).IsNullable = true
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceColumn = "d_"
            CType(param,Global.MySql.Data.MySqlClient.MySqlParameter).SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.DorbeDex.My.MySettings.Default.caragavotersdbConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(5) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        id, number, name, address, birthday, Gender, precinct_number, barangay"& _ 
                ", municipality, province, legend, d_"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (address = @Param1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY name"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "address"
            Me._commandCollection(0).Parameters.Add(param)
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        id, number, name, address, birthday, Gender, precinct_number, barangay"& _ 
                ", municipality, province, legend, d_"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        id, number, name, address, birthday, Gender, precinct_number, barangay"& _ 
                ", municipality, province, legend, d_"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (precinct_number = @Param2) AND (barangay = @Param1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY name"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param2"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "precinct_number"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "barangay"
            Me._commandCollection(2).Parameters.Add(param)
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        id, name, barangay, address, precinct_number, birthday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            " & _ 
                "full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY name, birthday"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING        (COUNT(name) > 1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY na"& _ 
                "me"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT        id, number, name, address, birthday, Gender, precinct_number, barangay"& _ 
                ", municipality, province, legend, d_"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (precinct_number = @Param2) AND (barangay = @Param1) AND (address = @P"& _ 
                "aram3)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY name"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param2"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "precinct_number"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "barangay"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "address"
            Me._commandCollection(4).Parameters.Add(param)
            Me._commandCollection(5) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT        COUNT(*) AS Expr1, barangay, address"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            full_data"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (address = @Param"& _ 
                "2) AND (barangay = @Param1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY barangay, address"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param2"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "address"
            Me._commandCollection(5).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Param1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.VarChar
            param.Size = 255
            param.IsNullable = true
            param.SourceColumn = "barangay"
            Me._commandCollection(5).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fillbypurok(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetDatabypurok(ByVal Param1 As String) As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1,String)
            End If
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBrgyPrecint(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable, ByVal Param2 As String, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy1(ByVal Param2 As String, ByVal Param1 As String) As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDuplicatedMasterlist(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2Duplicated() As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPurokPrecint(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable, ByVal Param2 As String, ByVal Param1 As String, ByVal Param3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            If (Param3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param3")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy3(ByVal Param2 As String, ByVal Param1 As String, ByVal Param3 As String) As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            If (Param3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param3")
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3,String)
            End If
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByPurokSum(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable, ByVal Param2 As String, ByVal Param1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal Param2 As String, ByVal Param1 As String) As caragavotersdbDataSet.full_dataDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Param2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param2")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param2,String)
            End If
            If (Param1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Param1")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param1,String)
            End If
            Dim dataTable As caragavotersdbDataSet.full_dataDataTable = New caragavotersdbDataSet.full_dataDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As caragavotersdbDataSet.full_dataDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As caragavotersdbDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "full_data")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_id As Integer, ByVal Original_number As Integer, ByVal Original_name As String, ByVal Original_address As String, ByVal Original_birthday As String, ByVal Original_Gender As String, ByVal Original_precinct_number As String, ByVal Original_barangay As String, ByVal Original_municipality As String, ByVal Original_province As String, ByVal Original_legend As String, ByVal Original_d_ As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_number,Integer)
            If (Original_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_name")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_name,String)
            End If
            If (Original_address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_address")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_address,String)
            End If
            If (Original_birthday Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_birthday")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_birthday,String)
            End If
            If (Original_Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gender")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Gender,String)
            End If
            If (Original_precinct_number Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_precinct_number")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_precinct_number,String)
            End If
            If (Original_barangay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_barangay")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_barangay,String)
            End If
            If (Original_municipality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_municipality")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_municipality,String)
            End If
            If (Original_province Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_province")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_province,String)
            End If
            If (Original_legend Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_legend")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_legend,String)
            End If
            If (Original_d_ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_d_")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_d_,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal number As Integer, ByVal name As String, ByVal address As String, ByVal birthday As String, ByVal Gender As String, ByVal precinct_number As String, ByVal barangay As String, ByVal municipality As String, ByVal province As String, ByVal legend As String, ByVal d_ As String, ByVal Original_id As Integer, ByVal Original_number As Integer, ByVal Original_name As String, ByVal Original_address As String, ByVal Original_birthday As String, ByVal Original_Gender As String, ByVal Original_precinct_number As String, ByVal Original_barangay As String, ByVal Original_municipality As String, ByVal Original_province As String, ByVal Original_legend As String, ByVal Original_d_ As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(number,Integer)
            If (name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("name")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(name,String)
            End If
            If (address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("address")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(address,String)
            End If
            If (birthday Is Nothing) Then
                Throw New Global.System.ArgumentNullException("birthday")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(birthday,String)
            End If
            If (Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Gender")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Gender,String)
            End If
            If (precinct_number Is Nothing) Then
                Throw New Global.System.ArgumentNullException("precinct_number")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(precinct_number,String)
            End If
            If (barangay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("barangay")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(barangay,String)
            End If
            If (municipality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("municipality")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(municipality,String)
            End If
            If (province Is Nothing) Then
                Throw New Global.System.ArgumentNullException("province")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(province,String)
            End If
            If (legend Is Nothing) Then
                Throw New Global.System.ArgumentNullException("legend")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(legend,String)
            End If
            If (d_ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("d_")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(d_,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_id,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_number,Integer)
            If (Original_name Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_name")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_name,String)
            End If
            If (Original_address Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_address")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_address,String)
            End If
            If (Original_birthday Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_birthday")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_birthday,String)
            End If
            If (Original_Gender Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Gender")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Gender,String)
            End If
            If (Original_precinct_number Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_precinct_number")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_precinct_number,String)
            End If
            If (Original_barangay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_barangay")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_barangay,String)
            End If
            If (Original_municipality Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_municipality")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_municipality,String)
            End If
            If (Original_province Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_province")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_province,String)
            End If
            If (Original_legend Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_legend")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_legend,String)
            End If
            If (Original_d_ Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_d_")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_d_,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
