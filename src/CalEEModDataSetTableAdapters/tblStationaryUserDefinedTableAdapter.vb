' Moves rows between the tblStationaryUserDefined table of a SQL Server Compact database and a
' matching typed DataTable. Each row has an integer LineID key, 18 floating-point columns and two
' text columns. The adapter, the connection and the SELECT command are each built only when their
' property is first read, and all commands are given one shared connection whose string comes from
' application settings. Fill and GetData read through the single SELECT. The table and row Update
' overloads let the data adapter pick INSERT, UPDATE or DELETE by row state, while Delete, Insert
' and the value-based Update overloads run one command directly. Setting Connection or Transaction
' copies the new value onto every command already built.
Namespace CalEEModDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(True),  _
     Global.System.ComponentModel.DataObjectAttribute(True),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class tblStationaryUserDefinedTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on the first read of Adapter by InitAdapter and holds the table mapping plus the
        ''' INSERT, UPDATE and DELETE commands. Its SelectCommand is not set there; Fill and GetData
        ''' assign it just before reading.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        ''' <summary>
        ''' Shared by the adapter's commands. It stays Nothing until Connection is first read, when
        ''' InitConnection builds it from the settings string. Assigning Connection replaces it and
        ''' rewires the commands.
        ''' </summary>
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        ''' <summary>
        ''' Holds the last transaction handed to the Transaction setter, which stores it here and
        ''' copies it onto the commands. Nothing in this class begins, commits or rolls it back.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        ''' <summary>
        ''' One-element array whose slot 0 is the SELECT of all 21 columns. It is built by
        ''' InitCommandCollection the first time CommandCollection is read.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        ''' <summary>
        ''' Read only by Fill. GetData always fills a fresh table, so this flag does not affect it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Sets ClearBeforeFill to True, so by default each Fill call replaces the table's rows
        ''' instead of adding to them. No database object is created here; the adapter, connection
        ''' and commands wait until first use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Every method in this class goes through this property rather than the field, so the
        ''' adapter and its three write commands exist before any of them is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                ' Building the adapter reads Connection inside InitAdapter, so the first touch of
                ' Adapter also creates the default connection if none was assigned.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' The getter builds the default connection on first read. The setter keeps all commands on
        ''' one connection, which matters because the write methods open and close whichever
        ''' connection their own command carries.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Adapter is read. If the adapter does not exist yet,
                ' InitAdapter runs at that moment and reads Me.Connection, so its commands pick up
                ' the new value rather than a connection built from settings.
                Me._connection = value
                ' Each write command is checked for Nothing before it is rewired, so a command
                ' cleared from the adapter is skipped.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here creates the array if needed.
                ' InitCommandCollection also reads Connection, so the SELECT ends up on the new
                ' connection either way.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Enlists the SELECT and the three write commands in one transaction. Setting Nothing
        ''' clears the transaction from all of them in the same way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' The field is stored first because the loop and the checks below copy the
                ' transaction from the field, not from value.
                Me._transaction = value
                ' The SELECT slot is assigned without a Nothing check. InitCommandCollection
                ' always fills slot 0, so the single command is present once the array exists.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Each write command receives the transaction only if it is present, which matches
                ' the Nothing checks in the Connection setter.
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
        
        ''' <summary>
        ''' Returns the query command array and creates it on first access. Index 0 is its only
        ''' entry, and Fill and GetData install it as the adapter's SelectCommand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading. When False, the table's
        ''' existing rows are not removed first and the fetched rows are loaded into it as well.
        ''' </summary>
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
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            ' Maps the adapter's default result name "Table" to the dataset table
            ' tblStationaryUserDefined, with each column mapped to the same name, so loaded
            ' columns land in the typed table's columns.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblStationaryUserDefined"
            tableMapping.ColumnMappings.Add("LineID", "LineID")
            tableMapping.ColumnMappings.Add("TOG_lb_day", "TOG_lb_day")
            tableMapping.ColumnMappings.Add("TOG_tpy", "TOG_tpy")
            tableMapping.ColumnMappings.Add("ROG_lb_day", "ROG_lb_day")
            tableMapping.ColumnMappings.Add("ROG_tpy", "ROG_tpy")
            tableMapping.ColumnMappings.Add("CO_lb_day", "CO_lb_day")
            tableMapping.ColumnMappings.Add("CO_tpy", "CO_tpy")
            tableMapping.ColumnMappings.Add("NOX_lb_day", "NOX_lb_day")
            tableMapping.ColumnMappings.Add("NOX_tpy", "NOX_tpy")
            tableMapping.ColumnMappings.Add("SO2_lb_day", "SO2_lb_day")
            tableMapping.ColumnMappings.Add("SO2_tpy", "SO2_tpy")
            tableMapping.ColumnMappings.Add("PM10_lb_day", "PM10_lb_day")
            tableMapping.ColumnMappings.Add("PM10_tpy", "PM10_tpy")
            tableMapping.ColumnMappings.Add("PM2_5_lb_day", "PM2_5_lb_day")
            tableMapping.ColumnMappings.Add("PM2_5_tpy", "PM2_5_tpy")
            tableMapping.ColumnMappings.Add("CO2_lb_day", "CO2_lb_day")
            tableMapping.ColumnMappings.Add("CO2_tpy", "CO2_tpy")
            tableMapping.ColumnMappings.Add("CH4_lb_day", "CH4_lb_day")
            tableMapping.ColumnMappings.Add("CH4_tpy", "CH4_tpy")
            tableMapping.ColumnMappings.Add("UserDefinedEquipmentType", "UserDefinedEquipmentType")
            tableMapping.ColumnMappings.Add("UserDefinedFuelTypes", "UserDefinedFuelTypes")
            Me._adapter.TableMappings.Add(tableMapping)
            ' DELETE matches on LineID only. The adapter uses it for rows in Deleted state, and
            ' the Delete method below reuses it with an explicit key.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblStationaryUserDefined] WHERE (([LineID] = @p1))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Bound to the Original version of LineID, so a row whose key was edited before
            ' deletion is removed by the key it was loaded with. For example, a row read as LineID
            ' 4 and changed to 9 deletes WHERE LineID = 4.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LineID", Global.System.Data.DataRowVersion.Original, Nothing))
            ' INSERT lists all 21 columns, including LineID, so the row or the caller must supply
            ' the key. No value here is left for the database to assign.
            Me._adapter.InsertCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblStationaryUserDefined] ([LineID], [TOG_lb_day], [TOG_tpy], [ROG_"& _ 
                "lb_day], [ROG_tpy], [CO_lb_day], [CO_tpy], [NOX_lb_day], [NOX_tpy], [SO2_lb_day]"& _ 
                ", [SO2_tpy], [PM10_lb_day], [PM10_tpy], [PM2_5_lb_day], [PM2_5_tpy], [CO2_lb_day"& _ 
                "], [CO2_tpy], [CH4_lb_day], [CH4_tpy], [UserDefinedEquipmentType], [UserDefinedF"& _ 
                "uelTypes]) VALUES (@p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12"& _ 
                ", @p13, @p14, @p15, @p16, @p17, @p18, @p19, @p20, @p21)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current version of each column. @p1 through @p21 are
            ' added in the same order as the column list, which is also the order in which Insert
            ' writes Parameters(0) to Parameters(20).
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LineID", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TOG_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TOG_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ROG_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ROG_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NOX_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NOX_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SO2_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SO2_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM10_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM10_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM2_5_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM2_5_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO2_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO2_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CH4_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CH4_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            ' The two text parameters are NVarChar with size 0. The Insert method turns a Nothing
            ' string into DBNull before the command runs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UserDefinedEquipmentType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UserDefinedFuelTypes", Global.System.Data.DataRowVersion.Current, Nothing))
            ' UPDATE rewrites every column, LineID included, and finds the row through a separate
            ' key parameter. This lets a changed LineID be written while the old one is still used
            ' to locate the row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblStationaryUserDefined] SET [LineID] = @p1, [TOG_lb_day] = @p2, [TOG_t"& _ 
                "py] = @p3, [ROG_lb_day] = @p4, [ROG_tpy] = @p5, [CO_lb_day] = @p6, [CO_tpy] = @p"& _ 
                "7, [NOX_lb_day] = @p8, [NOX_tpy] = @p9, [SO2_lb_day] = @p10, [SO2_tpy] = @p11, ["& _ 
                "PM10_lb_day] = @p12, [PM10_tpy] = @p13, [PM2_5_lb_day] = @p14, [PM2_5_tpy] = @p15"& _ 
                ", [CO2_lb_day] = @p16, [CO2_tpy] = @p17, [CH4_lb_day] = @p18, [CH4_tpy] = @p19, ["& _ 
                "UserDefinedEquipmentType] = @p20, [UserDefinedFuelTypes] = @p21 WHERE (([LineID]"& _ 
                " = @p22))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' @p1 to @p21 carry the Current values that are written into the row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LineID", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p2", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TOG_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p3", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "TOG_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p4", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ROG_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p5", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "ROG_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p6", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p7", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p8", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NOX_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p9", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "NOX_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p10", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SO2_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p11", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "SO2_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p12", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM10_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p13", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM10_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p14", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM2_5_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p15", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "PM2_5_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p16", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO2_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p17", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CO2_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p18", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CH4_lb_day", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p19", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "CH4_tpy", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UserDefinedEquipmentType", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "UserDefinedFuelTypes", Global.System.Data.DataRowVersion.Current, Nothing))
            ' @p22 reads the Original LineID for the WHERE clause. For a row loaded with LineID 3
            ' and edited to 5, the adapter sends SET LineID = 5 WHERE LineID = 3. If
            ' ExecuteNonQuery reports 0 affected rows, the data adapter raises a concurrency
            ' exception for that row.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@p22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, true, CType(0,Byte), CType(0,Byte), "LineID", Global.System.Data.DataRowVersion.Original, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates the default connection without opening it. The string is read from the
        ''' application setting CalEEModConnectionString_Temp, and this runs only when Connection is
        ''' read while the field is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.CalEEMod.My.MySettings.Default.CalEEModConnectionString_Temp
        End Sub
        
        ''' <summary>
        ''' Builds the query array with one command. Its connection comes from the Connection
        ''' property, so a connection assigned earlier is reused; otherwise the default one is
        ''' created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCeCommand(0) {} declares an array with upper bound 0, which is exactly one
            ' slot.
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects all 21 columns with no WHERE clause, so every Fill or GetData returns the
            ' whole table. There is no ORDER BY, so row order is whatever the database yields.
            Me._commandCollection(0).CommandText = "SELECT [LineID], [TOG_lb_day], [TOG_tpy], [ROG_lb_day], [ROG_tpy], [CO_lb_day], ["& _ 
                "CO_tpy], [NOX_lb_day], [NOX_tpy], [SO2_lb_day], [SO2_tpy], [PM10_lb_day], [PM10_"& _ 
                "tpy], [PM2_5_lb_day], [PM2_5_tpy], [CO2_lb_day], [CO2_tpy], [CH4_lb_day], [CH4_t"& _ 
                "py], [UserDefinedEquipmentType], [UserDefinedFuelTypes] FROM [tblStationaryUserD"& _ 
                "efined]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads every row into the caller's table and returns the row count that the adapter
        ''' reports as loaded. The data adapter's Fill opens the connection if it is closed and
        ''' closes it again afterwards; a connection that was already open is left open.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As CalEEModDataSet.tblStationaryUserDefinedDataTable) As Integer
            ' The SELECT is assigned on every call because InitAdapter never sets SelectCommand.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With the default True, a table that held 10 rows, filled from a database holding 6,
            ' ends with 6 rows. With False, the 10 existing rows are not removed before loading.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' A Nothing table is not checked for. With ClearBeforeFill True, the Clear call above
            ' throws first.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new typed table holding all rows. ClearBeforeFill is not consulted because the
        ''' table starts empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As CalEEModDataSet.tblStationaryUserDefinedDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As CalEEModDataSet.tblStationaryUserDefinedDataTable = New CalEEModDataSet.tblStationaryUserDefinedDataTable()
            ' The row count returned by Fill is discarded here; callers can read the table's
            ' Rows.Count instead.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends each changed row of the table to the database. The adapter runs InsertCommand for
        ''' Added rows, UpdateCommand for Modified rows and DeleteCommand for Deleted rows, then
        ''' returns the total number of rows saved. Unchanged rows issue no SQL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As CalEEModDataSet.tblStationaryUserDefinedDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Works like the table overload but takes the dataset table named
        ''' tblStationaryUserDefined. Rows of other tables in the dataset are not sent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As CalEEModDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tblStationaryUserDefined")
        End Function
        
        ''' <summary>
        ''' Saves a single row by wrapping it in a one-element array. As in the table overload, the
        ''' row's RowState picks the command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Saves only the given rows, choosing each command by RowState as above. The return value
        ''' is the number of rows saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes by key without a DataRow. It returns the count that ExecuteNonQuery reports, so
        ''' Delete(7) returns 1 when a row with LineID 7 exists and 0 when none does. A missing key
        ''' does not raise an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal p1 As Integer) As Integer
            ' Writes into the shared DeleteCommand's parameter. The value stays there after the
            ' call, and the adapter's own Update later overwrites it from each row it deletes.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(p1,Integer)
            ' The state is captured before opening so the Finally block can restore it. A
            ' connection this call opened is closed again, while one the caller already had open,
            ' for example to run under a transaction, stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The And with Open tests the Open flag of the state, so any state without that flag
            ' leads to an Open call.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs whether ExecuteNonQuery succeeds or throws, so a failed statement does not
                ' leave open a connection that was closed before the call.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one row from explicit values. p1 is the LineID, p2 to p19 are the 18 floating-point
        ''' columns in select-list order, and p20 and p21 are the two text columns. It returns the
        ''' rows affected, 1 on success. Any database error, such as a constraint failure,
        ''' propagates from ExecuteNonQuery after the Finally block has restored the connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal p1 As Integer, ByVal p2 As Double, ByVal p3 As Double, ByVal p4 As Double, ByVal p5 As Double, ByVal p6 As Double, ByVal p7 As Double, ByVal p8 As Double, ByVal p9 As Double, ByVal p10 As Double, ByVal p11 As Double, ByVal p12 As Double, ByVal p13 As Double, ByVal p14 As Double, ByVal p15 As Double, ByVal p16 As Double, ByVal p17 As Double, ByVal p18 As Double, ByVal p19 As Double, ByVal p20 As String, ByVal p21 As String) As Integer
            ' Values are assigned by position, so Parameters(0) is @p1 and so on. Reordering the
            ' parameters in InitAdapter would shift every value here without any error.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(p1,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(p2,Double)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(p3,Double)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(p4,Double)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(p5,Double)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(p6,Double)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(p7,Double)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(p8,Double)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(p9,Double)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(p10,Double)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(p11,Double)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(p12,Double)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(p13,Double)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(p14,Double)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(p15,Double)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(p16,Double)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(p17,Double)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(p18,Double)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(p19,Double)
            ' Only the two strings can be Nothing. The Double and Integer arguments are value
            ' types, so this method cannot write a database null into the numeric columns.
            If (p20 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(p21,String)
            End If
            ' Uses the same open-if-needed, close-only-if-opened-here handling as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Rewrites all 21 columns of the row whose LineID equals p22 and sets LineID itself to p1.
        ''' For example, Update(12, ..., 8) moves the row keyed 8 to key 12. It returns the rows
        ''' affected, which is 0 when no row has LineID p22.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p1 As Integer, ByVal p2 As Double, ByVal p3 As Double, ByVal p4 As Double, ByVal p5 As Double, ByVal p6 As Double, ByVal p7 As Double, ByVal p8 As Double, ByVal p9 As Double, ByVal p10 As Double, ByVal p11 As Double, ByVal p12 As Double, ByVal p13 As Double, ByVal p14 As Double, ByVal p15 As Double, ByVal p16 As Double, ByVal p17 As Double, ByVal p18 As Double, ByVal p19 As Double, ByVal p20 As String, ByVal p21 As String, ByVal p22 As Integer) As Integer
            ' Parameters(0) to (20) fill the SET list and Parameters(21) the WHERE key, in the
            ' order InitAdapter added them.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(p1,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(p2,Double)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(p3,Double)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(p4,Double)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(p5,Double)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(p6,Double)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(p7,Double)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(p8,Double)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(p9,Double)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(p10,Double)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(p11,Double)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(p12,Double)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(p13,Double)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(p14,Double)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(p15,Double)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(p16,Double)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(p17,Double)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(p18,Double)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(p19,Double)
            ' As in Insert, a Nothing string becomes DBNull, so the text column is set to a
            ' database null.
            If (p20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(p20,String)
            End If
            If (p21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(p21,String)
            End If
            ' The key goes last because @p22 was added last. It is compared with LineID as the row
            ' currently stands in the database.
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(p22,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only a connection this call opened, even when the UPDATE throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' A shorter form with no separate new key. It forwards p22 as both the new LineID and the
        ''' WHERE key, so the row keeps its LineID and only the other 20 columns change. Calling it
        ''' with p22 = 5 updates the row whose LineID is 5 and leaves that key at 5.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal p2 As Double, ByVal p3 As Double, ByVal p4 As Double, ByVal p5 As Double, ByVal p6 As Double, ByVal p7 As Double, ByVal p8 As Double, ByVal p9 As Double, ByVal p10 As Double, ByVal p11 As Double, ByVal p12 As Double, ByVal p13 As Double, ByVal p14 As Double, ByVal p15 As Double, ByVal p16 As Double, ByVal p17 As Double, ByVal p18 As Double, ByVal p19 As Double, ByVal p20 As String, ByVal p21 As String, ByVal p22 As Integer) As Integer
            Return Me.Update(p22, p2, p3, p4, p5, p6, p7, p8, p9, p10, p11, p12, p13, p14, p15, p16, p17, p18, p19, p20, p21, p22)
        End Function
    End Class
    
End Namespace
