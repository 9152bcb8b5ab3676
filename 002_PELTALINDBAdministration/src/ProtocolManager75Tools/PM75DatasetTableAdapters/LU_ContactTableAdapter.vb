' Reads, inserts, updates and deletes rows of the dbo.LU_Contact table, moving them between SQL
' Server and the LU_ContactDataTable of PM75Dataset. The adapter, its commands and one shared
' connection are each built the first time they are needed, and later reads reuse them. Fill and
' GetData run the single SELECT held in CommandCollection. The Update overloads that take a table,
' data set or rows hand the work to the SqlDataAdapter, which picks the insert, update or delete
' command from each row's state. Insert, Delete and the value-based Update fill those same
' commands' parameters by position and run them directly.
Namespace ProtocolManager75Tools.PM75DatasetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LU_ContactTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first use by the Adapter property. It holds the delete, insert and update
        ''' commands and the table mapping that every Update overload and the direct Insert, Update
        ''' and Delete methods rely on.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Created on first use by the Connection property from the application settings. The same
        ''' object is handed to every command, so opening it once lets several calls share it.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the SELECT commands used for reading. It has one element in this class, and Fill
        ''' and GetData both use index 0.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backs ClearBeforeFill. The constructor sets it to true, so a default Fill replaces the
        ''' table's contents instead of keeping them.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Builds no database objects here. The adapter, connection and commands are deferred until
        ''' a property first reads them, so constructing the component opens nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Creates the adapter on first access, so every member that goes through this property
        ''' sees a fully configured adapter. Code inside the class that read _adapter directly
        ''' before this would find Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Read lazily: the first get builds a SqlConnection from the settings. Setting it points
        ''' every command that already exists or that the setter triggers at the new connection.
        ''' This lets a caller share one connection, and a transaction on it, across several
        ''' adapters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored first on purpose. If reading Me.Adapter or
                ' Me.CommandCollection below builds those objects for the first time, their Init
                ' methods read Me.Connection and so pick up this new value too.
                Me._connection = value
                ' Each command is checked for Nothing before it is repointed. A command the
                ' adapter lacks is skipped rather than causing a null reference.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Walks the SELECT commands by index and gives each non-empty slot the new
                ' connection, so Fill and GetData also use it.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the SELECT command array on first access. Fill and GetData index it directly, so
        ''' it must be non-empty before they run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When true, Fill empties the target table before loading. When false, the table's
        ''' existing rows are not removed first. GetData ignores this setting because it always
        ''' fills a new table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Configures the adapter with a column mapping and three parameterized commands.
        ''' Parameters are added in a fixed order, and Insert, Update and Delete later set them by
        ''' index. Inserting, removing or reordering an Add call here shifts those indexes and makes
        ''' those methods write values into the wrong parameters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The adapter names the first result set "Table". This mapping routes it into the data
            ' set's LU_Contact table, and each column maps to the column of the same name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LU_Contact"
            tableMapping.ColumnMappings.Add("Contact_GUID", "Contact_GUID")
            tableMapping.ColumnMappings.Add("Contact_Name", "Contact_Name")
            tableMapping.ColumnMappings.Add("Contact_Title", "Contact_Title")
            tableMapping.ColumnMappings.Add("Contact_Email", "Contact_Email")
            tableMapping.ColumnMappings.Add("Contact_Phone", "Contact_Phone")
            tableMapping.ColumnMappings.Add("Contact_Address", "Contact_Address")
            tableMapping.ColumnMappings.Add("Contact_URL", "Contact_URL")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Both the delete and the update command use optimistic concurrency. A row is affected
            ' only if every column still holds the value it had when it was read.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable column is matched through a flag and a value. Example: an original
            ' name of Nothing gives @IsNull_Contact_Name = 1 and a DBNull value, so the test
            ' reduces to Contact_Name IS NULL. The second half compares with NULL and is never
            ' true. An original name of "Office" gives flag 0, so only Contact_Name = 'Office' can
            ' match. Without the flag, a row whose name was NULL could never be deleted, because
            ' NULL = NULL is not true in SQL.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[LU_Contact] WHERE (([Contact_GUID] = @Original_Contact_GUID) A"& _ 
                "ND ((@IsNull_Contact_Name = 1 AND [Contact_Name] IS NULL) OR ([Contact_Name] = @"& _ 
                "Original_Contact_Name)) AND ((@IsNull_Contact_Title = 1 AND [Contact_Title] IS N"& _ 
                "ULL) OR ([Contact_Title] = @Original_Contact_Title)) AND ((@IsNull_Contact_Email"& _ 
                " = 1 AND [Contact_Email] IS NULL) OR ([Contact_Email] = @Original_Contact_Email)"& _ 
                ") AND ((@IsNull_Contact_Phone = 1 AND [Contact_Phone] IS NULL) OR ([Contact_Phon"& _ 
                "e] = @Original_Contact_Phone)) AND ((@IsNull_Contact_Address = 1 AND [Contact_Ad"& _ 
                "dress] IS NULL) OR ([Contact_Address] = @Original_Contact_Address)) AND ((@IsNul"& _ 
                "l_Contact_URL = 1 AND [Contact_URL] IS NULL) OR ([Contact_URL] = @Original_Conta"& _ 
                "ct_URL)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' This parameter is index 0. After it, each nullable column gets a flag at an odd
            ' index and its original value at the next even index, from (1, 2) for the name
            ' through (11, 12) for the URL.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true argument before Nothing sets SourceColumnNullMapping. During an adapter
            ' Update, that makes the parameter receive 1 when the row's original value is null and
            ' 0 otherwise, instead of the column value itself. The Delete method sets the same
            ' flags by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Title", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_URL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_URL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert command takes the current value of each of the seven columns, at
            ' parameter indexes 0 to 6 in column order.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT reads the new row back by its GUID. During an adapter Update,
            ' that result can refresh the DataRow with what the server stored. When Insert calls
            ' ExecuteNonQuery, the SELECT's rows are discarded.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[LU_Contact] ([Contact_GUID], [Contact_Name], [Contact_Title], "& _ 
                "[Contact_Email], [Contact_Phone], [Contact_Address], [Contact_URL]) VALUES (@Con"& _ 
                "tact_GUID, @Contact_Name, @Contact_Title, @Contact_Email, @Contact_Phone, @Conta"& _ 
                "ct_Address, @Contact_URL);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Contact_GUID, Contact_Name, Contact_Titl"& _ 
                "e, Contact_Email, Contact_Phone, Contact_Address, Contact_URL FROM LU_Contact WH"& _ 
                "ERE (Contact_GUID = @Contact_GUID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' DataRowVersion.Current binds the row's edited values. The delete command's Original
            ' bindings instead use the values as they were loaded, which is what the concurrency
            ' check needs.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_URL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update command carries both sets of values: the new ones to write and the
            ' original ones used to find the unchanged row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The SET list also writes Contact_GUID, so the key itself can change. The WHERE
            ' matches on @Original_Contact_GUID plus every original column, using the same flag
            ' scheme as the delete. The trailing SELECT then looks the row up by the new
            ' @Contact_GUID, so the refresh still finds it after a key change.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[LU_Contact] SET [Contact_GUID] = @Contact_GUID, [Contact_Name] = @C"& _ 
                "ontact_Name, [Contact_Title] = @Contact_Title, [Contact_Email] = @Contact_Email,"& _ 
                " [Contact_Phone] = @Contact_Phone, [Contact_Address] = @Contact_Address, [Contac"& _ 
                "t_URL] = @Contact_URL WHERE (([Contact_GUID] = @Original_Contact_GUID) AND ((@Is"& _ 
                "Null_Contact_Name = 1 AND [Contact_Name] IS NULL) OR ([Contact_Name] = @Original"& _ 
                "_Contact_Name)) AND ((@IsNull_Contact_Title = 1 AND [Contact_Title] IS NULL) OR "& _ 
                "([Contact_Title] = @Original_Contact_Title)) AND ((@IsNull_Contact_Email = 1 AND"& _ 
                " [Contact_Email] IS NULL) OR ([Contact_Email] = @Original_Contact_Email)) AND (("& _ 
                "@IsNull_Contact_Phone = 1 AND [Contact_Phone] IS NULL) OR ([Contact_Phone] = @Or"& _ 
                "iginal_Contact_Phone)) AND ((@IsNull_Contact_Address = 1 AND [Contact_Address] I"& _ 
                "S NULL) OR ([Contact_Address] = @Original_Contact_Address)) AND ((@IsNull_Contact"& _ 
                "_URL = 1 AND [Contact_URL] IS NULL) OR ([Contact_URL] = @Original_Contact_URL)))"& _ 
                ";"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Contact_GUID, Contact_Name, Contact_Title, Contact_Email, Cont"& _ 
                "act_Phone, Contact_Address, Contact_URL FROM LU_Contact WHERE (Contact_GUID = @C"& _ 
                "ontact_GUID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 6 hold the new values in column order, matching the SET list.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contact_URL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 7 is the original GUID. Indexes 8 to 19 then repeat the delete command's flag
            ' and value pairs, shifted by 7: (8, 9) for the name through (18, 19) for the URL.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_GUID", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Name", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Name", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Name", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Title", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Title", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Title", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Email", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Phone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Phone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Phone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_Address", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contact_URL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contact_URL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contact_URL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Creates the shared connection without opening it. Each command method opens and closes
        ''' it as needed, and the adapter does the same during Fill and Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string comes from the application settings entry
            ' PM_PointSevenFiveConnectionString. Changing that setting redirects every command of
            ' this adapter.
            Me._connection.ConnectionString = My.MySettings.Default.PM_PointSevenFiveConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' In Visual Basic, (0) is the upper bound, so this array has exactly one slot. Adding
            ' a second query would mean raising the bound and filling the new slot.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every row and all seven columns with no filter or ordering. The order of rows
            ' in the filled table is whatever the server returns.
            Me._commandCollection(0).CommandText = "SELECT Contact_GUID, Contact_Name, Contact_Title, Contact_Email, Contact_Phone, C"& _ 
                "ontact_Address, Contact_URL FROM dbo.LU_Contact"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads all LU_Contact rows into the caller's table and returns the number of rows the
        ''' adapter reported loading. A null dataTable fails when Clear or Fill touches it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As PM75Dataset.LU_ContactDataTable) As Integer
            ' The SELECT command is assigned on every call rather than once. This keeps the
            ' adapter's SelectCommand pointing at index 0 even if other code changed it in
            ' between.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With the default of true, a second Fill replaces the earlier rows instead of
            ' stacking the same contacts again.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection itself if it is closed and restores the closed
            ' state afterwards, so no explicit Open is needed here.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a fresh table holding every LU_Contact row. Because the table is new, there is
        ''' nothing to clear, and the row count from Fill is not returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As PM75Dataset.LU_ContactDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As PM75Dataset.LU_ContactDataTable = New PM75Dataset.LU_ContactDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every pending change in the table to the server. Each row's RowState chooses the
        ''' insert, update or delete command set up in InitAdapter. Returns the number of rows the
        ''' adapter reports as updated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As PM75Dataset.LU_ContactDataTable) As Integer
            ' A modified or deleted row whose concurrency WHERE matches nothing affects zero rows.
            ' The adapter treats that as a concurrency violation and, unless ContinueUpdateOnError
            ' is set, throws DBConcurrencyException and stops there.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves only the LU_Contact table of the data set. The name "LU_Contact" is the table the
        ''' adapter looks up and writes back, and other tables in the set are not touched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As PM75Dataset) As Integer
            Return Me.Adapter.Update(dataSet, "LU_Contact")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array, so it follows exactly the same path as the
        ''' array overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Sends only the given rows, in array order. Unchanged rows are skipped by the adapter,
        ''' and each changed row is handled according to its RowState.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one row by matching its key and all six original column values. A Nothing string
        ''' means the column was NULL. Returns the affected row count: 0 when no row matched, for
        ''' example because it was already changed or removed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Contact_GUID As System.Guid, ByVal Original_Contact_Name As String, ByVal Original_Contact_Title As String, ByVal Original_Contact_Email As String, ByVal Original_Contact_Phone As String, ByVal Original_Contact_Address As String, ByVal Original_Contact_URL As String) As Integer
            ' The GUID is a value type and cannot be Nothing, so it is assigned directly with no
            ' flag.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Contact_GUID,System.Guid)
            ' Nothing sets the flag to 1 and the value to DBNull, so the SQL tests IS NULL. Any
            ' other string, including an empty one, sets the flag to 0 and compares for equality.
            ' The five blocks below repeat this for the later columns.
            If (Original_Contact_Name Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Contact_Name,String)
            End If
            If (Original_Contact_Title Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Contact_Title,String)
            End If
            If (Original_Contact_Email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Contact_Email,String)
            End If
            If (Original_Contact_Phone Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Contact_Phone,String)
            End If
            If (Original_Contact_Address Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Contact_Address,String)
            End If
            If (Original_Contact_URL Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Contact_URL,String)
            End If
            ' The state is recorded before anything is opened, so the Finally block can tell
            ' whether this method or the caller opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags value, so the Open bit is masked out. The connection is
            ' opened only when that bit is missing, which leaves a caller's already-open
            ' connection, and any transaction on it, alone.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' The connection is closed only if it was Closed on entry. A connection the caller
                ' opened stays open, and the Finally block runs even when ExecuteNonQuery throws.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one row directly, without a DataTable. Nothing for a string column is stored as
        ''' SQL NULL, and the GUID is written exactly as passed. Returns the number of rows
        ''' inserted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Contact_GUID As System.Guid, ByVal Contact_Name As String, ByVal Contact_Title As String, ByVal Contact_Email As String, ByVal Contact_Phone As String, ByVal Contact_Address As String, ByVal Contact_URL As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Contact_GUID,System.Guid)
            ' Nothing becomes DBNull.Value, which is sent as SQL NULL. A parameter left as Nothing
            ' would not be sent as a value at all. Unlike Delete, there is no flag here because
            ' nothing is being compared.
            If (Contact_Name Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Contact_Name,String)
            End If
            If (Contact_Title Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Contact_Title,String)
            End If
            If (Contact_Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Contact_Email,String)
            End If
            If (Contact_Phone Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Contact_Phone,String)
            End If
            If (Contact_Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Contact_Address,String)
            End If
            If (Contact_URL Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Contact_URL,String)
            End If
            ' Connection handling follows the same open-if-closed and
            ' close-only-if-closed-on-entry pattern as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery counts the rows changed by the INSERT. The SELECT that follows
                ' it adds nothing to that count, and its result set is dropped.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Updates one row directly: the first seven arguments are written, and the last seven must
        ''' match the row as it was read. Returns 0 when the concurrency WHERE matches nothing. This
        ''' method does not raise an error in that case, so callers must check the result.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Contact_GUID As System.Guid, ByVal Contact_Name As String, ByVal Contact_Title As String, ByVal Contact_Email As String, ByVal Contact_Phone As String, ByVal Contact_Address As String, ByVal Contact_URL As String, ByVal Original_Contact_GUID As System.Guid, ByVal Original_Contact_Name As String, ByVal Original_Contact_Title As String, ByVal Original_Contact_Email As String, ByVal Original_Contact_Phone As String, ByVal Original_Contact_Address As String, ByVal Original_Contact_URL As String) As Integer
            ' The new values go to indexes 0 to 6. Nothing becomes DBNull here in the same way as
            ' in Insert.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Contact_GUID,System.Guid)
            If (Contact_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Contact_Name,String)
            End If
            If (Contact_Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Contact_Title,String)
            End If
            If (Contact_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Contact_Email,String)
            End If
            If (Contact_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Contact_Phone,String)
            End If
            If (Contact_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Contact_Address,String)
            End If
            If (Contact_URL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Contact_URL,String)
            End If
            ' The original GUID goes to index 7. The flag and value pairs for the original columns
            ' follow at 8 to 19, using the same Nothing rule as Delete. For example, an original
            ' URL of Nothing sets index 18 to 1 and index 19 to DBNull.
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Contact_GUID,System.Guid)
            If (Original_Contact_Name Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Contact_Name,String)
            End If
            If (Original_Contact_Title Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Contact_Title,String)
            End If
            If (Original_Contact_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Contact_Email,String)
            End If
            If (Original_Contact_Phone Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Contact_Phone,String)
            End If
            If (Original_Contact_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Contact_Address,String)
            End If
            If (Original_Contact_URL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Contact_URL,String)
            End If
            ' The connection is opened only if needed and closed only if it was closed on entry,
            ' as in Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The result is the UPDATE's affected row count. The trailing SELECT's rows are
                ' read by nothing here.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' A shortcut for the usual case where the key does not change: the caller gives only the
        ''' new non-key values plus the originals.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Contact_Name As String, ByVal Contact_Title As String, ByVal Contact_Email As String, ByVal Contact_Phone As String, ByVal Contact_Address As String, ByVal Contact_URL As String, ByVal Original_Contact_GUID As System.Guid, ByVal Original_Contact_Name As String, ByVal Original_Contact_Title As String, ByVal Original_Contact_Email As String, ByVal Original_Contact_Phone As String, ByVal Original_Contact_Address As String, ByVal Original_Contact_URL As String) As Integer
            ' Original_Contact_GUID is passed twice, as the new GUID and as the original one. SET
            ' therefore rewrites the key with its own value, and the trailing SELECT finds the row
            ' by that same key.
            Return Me.Update(Original_Contact_GUID, Contact_Name, Contact_Title, Contact_Email, Contact_Phone, Contact_Address, Contact_URL, Original_Contact_GUID, Original_Contact_Name, Original_Contact_Title, Original_Contact_Email, Original_Contact_Phone, Original_Contact_Address, Original_Contact_URL)
        End Function
    End Class
    
End Namespace
