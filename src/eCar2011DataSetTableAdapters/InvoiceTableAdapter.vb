Namespace eCar2011DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class InvoiceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Reached only through the Adapter property, which builds it lazily.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command of this instance. Replacing it through the Connection property
        ''' rewires all of them.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Set only through the Transaction property, which also enlists every command.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' The 16 direct query commands, built lazily and addressed by fixed index.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' True from the constructor, so Fill methods empty the table before loading unless a
        ''' caller turns this off.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Leaves the connection, the adapter and the command array as Nothing, and each is built
        ''' by its property on first read. A caller can assign Connection straight after
        ''' construction, and the configured connection string is then never read. The setter stores
        ''' the new connection before it reads Adapter and CommandCollection, and the builders those
        ''' reads trigger pick up that stored connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            ' _clearBeforeFill starts False like any Boolean field, so the assignment below is
            ' what turns clearing on for a new instance.
            MyBase.New
            ' Default: a Fill replaces the table's rows instead of adding to them.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Protected Friend, so code in this assembly or in a subclass can reach the underlying
        ''' SqlDataAdapter, for example to set ContinueUpdateOnError before calling Update. Every
        ''' method here that runs an adapter command goes through this getter and not through the
        ''' field. That is what keeps those methods from ever meeting an adapter, or an adapter
        ''' command, that is still Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Built on first use. Reading this property is the only path to the adapter, so
                ' its commands always exist once it returns.
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter reads Me.Connection for each of its three commands. The first
                    ' read of Adapter can therefore also create the connection from application
                    ' settings as a side effect, when nothing has assigned one yet.
                    Me.InitAdapter
                End If
                ' Later reads return the same object. Changes a caller makes to the adapter or to
                ' its commands last for the life of this instance, because nothing here rebuilds
                ' them.
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can read or replace the connection. The lazy
        ''' builders of the adapter and of the command array also read it through this getter, which
        ''' is how every command ends up sharing one SqlConnection object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Created on first use from application settings. A connection assigned earlier
                ' through the setter is kept as is.
                If (Me._connection Is Nothing) Then
                    ' InitConnection copies the connection string from settings at this moment
                    ' only. Nothing reads the setting again afterwards, so a later change to it
                    ' does not reach an instance whose connection already exists.
                    Me.InitConnection
                End If
                ' The same object is returned each time, so a caller can open it once and run
                ' several methods against it. The query methods note the state they find and close
                ' the connection afterwards only when they opened it themselves.
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are read on the next
                ' lines. If either is still unbuilt, reading it runs its initializer, and that
                ' initializer reads Me.Connection and so already picks up the new value.
                Me._connection = value
                ' SelectCommand is not reassigned here. It is always one of the CommandCollection
                ' entries, and the loop below already rewires those. After InitAdapter these three
                ' commands always exist, so the Nothing checks only matter while a subclass or
                ' caller has removed one.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' Only the command's Connection changes. Its text, its parameters and its
                    ' Transaction property are left as they were.
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    ' The delete, insert and update commands all receive the same connection. A
                    ' DataAdapter.Update that mixes added, changed and deleted rows therefore runs
                    ' every one of its statements on it.
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The loop visits all 16 slots. One of them may currently serve as the adapter's
                ' SelectCommand, so the next Fill or GetData call runs on the new connection
                ' without a separate assignment.
                Dim i As Integer = 0
                ' If the array was still unbuilt, this first read of CommandCollection builds it
                ' on the new connection already. The assignments in the loop body then only repeat
                ' the value each command already holds.
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' CType only restates the element type the array already has, so no
                        ' conversion takes place.
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Friend like Connection. Nothing here begins, commits or rolls back a transaction. The
        ''' property only attaches an existing SqlTransaction to the commands, so the caller keeps
        ''' charge of its lifetime and must end it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                ' Nothing means the commands run outside any transaction, each statement
                ' committing on its own.
                Return Me._transaction
            End Get
            Set
                ' Enlists every command, both the CommandCollection entries and the adapter's
                ' Insert, Update and Delete, so direct query methods and DataAdapter.Update run
                ' inside the same transaction. The connection is not changed here. SqlClient
                ' refuses to run a command whose transaction belongs to another connection, so
                ' assign Connection to the transaction's connection before setting this.
                Me._transaction = value
                ' Reading CommandCollection in the loop builds the array on first use, so
                ' enlisting works even before any query method has run.
                Dim i As Integer = 0
                ' Assigning Nothing walks the same path and detaches every command again. That
                ' matters once the transaction has been committed or rolled back, because
                ' SqlClient refuses to run a command that still points at a completed transaction.
                Do While (i < Me.CommandCollection.Length)
                    ' No Nothing check is needed here, because every slot is filled by
                    ' InitCommandCollection.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds it when missing, so it is never Nothing at this point.
                ' The checks only matter for the individual commands.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' SqlClient rejects a command on a connection with a pending local transaction
                    ' unless that command's Transaction is set. Leaving out any of these three
                    ' assignments would make that command fail rather than run outside the
                    ' transaction.
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    ' The insert command serves Insert(...) and the added rows sent through
                    ' DataAdapter.Update.
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    ' The update command serves the Update(...) overloads with explicit values and
                    ' the modified rows sent through DataAdapter.Update.
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so only this class and its subclasses index the raw commands. The public
        ''' methods pick their slot by a fixed number, and the meaning of each slot is listed with
        ''' InitCommandCollection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built on first use, after Connection, so every command starts on the current
                ' connection.
                If (Me._commandCollection Is Nothing) Then
                    ' InitCommandCollection reads Me.Connection for every slot. This call can
                    ' therefore also create the connection from settings when nothing has done so
                    ' yet.
                    Me.InitCommandCollection
                End If
                ' The commands keep their last parameter values between calls. Each public method
                ' overwrites every parameter of its slot before running, so no value from an
                ' earlier call carries into the next one.
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Read only by the Fill methods. The GetData methods always build a new table, so this
        ''' setting never affects them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter once: a table mapping, then the Delete, Insert and Update commands
        ''' with their parameter lists. The positional indexes used by Delete(...), Insert(...) and
        ''' the full Update(...) overload come from the order of the Parameters.Add calls here.
        ''' These lists and those methods therefore have to change together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            ' Built on the first read of Adapter. It holds the table mapping and the Insert,
            ' Update and Delete commands. SelectCommand stays unset until a Fill or GetData method
            ' assigns one.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' Only this one mapping is ever added to the adapter.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' A SELECT result arrives as source table "Table" and this mapping routes it into the
            ' Invoice DataTable. Columns are matched by name, not position, so the differing
            ' column orders of the queries below all load the same way.
            tableMapping.SourceTable = "Table"
            ' DataSetTable names the typed table. Fill loads rows into the Invoice table through
            ' this entry, and DataAdapter.Update finds the columns of that table through the same
            ' entry.
            tableMapping.DataSetTable = "Invoice"
            ' Each pair names the source column first and the DataSet column second. Every pair
            ' but the last uses the same name on both sides, so these columns appear in the typed
            ' table under their database names.
            tableMapping.ColumnMappings.Add("InvoiceID", "InvoiceID")
            tableMapping.ColumnMappings.Add("AgreementNr", "AgreementNr")
            tableMapping.ColumnMappings.Add("InvoiceNr", "InvoiceNr")
            tableMapping.ColumnMappings.Add("Billto", "Billto")
            tableMapping.ColumnMappings.Add("Address", "Address")
            tableMapping.ColumnMappings.Add("Cell", "Cell")
            tableMapping.ColumnMappings.Add("Email", "Email")
            tableMapping.ColumnMappings.Add("DateOn", "DateOn")
            tableMapping.ColumnMappings.Add("Descri", "Descri")
            tableMapping.ColumnMappings.Add("Amount", "Amount")
            tableMapping.ColumnMappings.Add("Payment", "Payment")
            tableMapping.ColumnMappings.Add("SubTotal", "SubTotal")
            tableMapping.ColumnMappings.Add("Charges", "Charges")
            tableMapping.ColumnMappings.Add("Others", "Others")
            tableMapping.ColumnMappings.Add("Taxes", "Taxes")
            tableMapping.ColumnMappings.Add("AmountDue", "AmountDue")
            tableMapping.ColumnMappings.Add("Deposit", "Deposit")
            tableMapping.ColumnMappings.Add("BalanceDue", "BalanceDue")
            tableMapping.ColumnMappings.Add("ETHCharges", "ETHCharges")
            tableMapping.ColumnMappings.Add("EFuelCharges", "EFuelCharges")
            tableMapping.ColumnMappings.Add("EMCharges", "EMCharges")
            ' The source column Payments lands in the DataSet column named Payments1. Typed-row
            ' code reads it under that name, while every SQL text in this class says Payments.
            tableMapping.ColumnMappings.Add("Payments", "Payments1")
            ' Update uses this mapping too. A parameter's SourceColumn names the database column,
            ' and the adapter translates it through these pairs to find the DataRow column. That
            ' is why the parameters whose SourceColumn is Payments read the DataSet column
            ' Payments1 when rows are saved.
            Me._adapter.TableMappings.Add(tableMapping)
            ' Created once. Every Delete(...) call and every deleted row sent through
            ' DataAdapter.Update reuse this command and overwrite its parameter values.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading the Connection property creates the connection from settings when none was
            ' assigned, so all adapter commands share one connection object.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Optimistic concurrency: the row is deleted only if InvoiceID and every other column
            ' still hold the values read earlier. Each column is tested as a pair because [Col] =
            ' NULL is never true in SQL. When the @IsNull_ flag is 1, the original value was null
            ' and the IS NULL branch makes the match. If any column changed on the server in
            ' between, no row matches and zero rows are affected. DataAdapter.Update reports that
            ' as a DBConcurrencyException.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Invoice] WHERE (([InvoiceID] = @Original_InvoiceID) AND ((@IsNull_Ag"& _ 
                "reementNr = 1 AND [AgreementNr] IS NULL) OR ([AgreementNr] = @Original_Agreement"& _ 
                "Nr)) AND ((@IsNull_InvoiceNr = 1 AND [InvoiceNr] IS NULL) OR ([InvoiceNr] = @Ori"& _ 
                "ginal_InvoiceNr)) AND ((@IsNull_Billto = 1 AND [Billto] IS NULL) OR ([Billto] = "& _ 
                "@Original_Billto)) AND ((@IsNull_Address = 1 AND [Address] IS NULL) OR ([Address"& _ 
                "] = @Original_Address)) AND ((@IsNull_Cell = 1 AND [Cell] IS NULL) OR ([Cell] = "& _ 
                "@Original_Cell)) AND ((@IsNull_Email = 1 AND [Email] IS NULL) OR ([Email] = @Ori"& _ 
                "ginal_Email)) AND ((@IsNull_DateOn = 1 AND [DateOn] IS NULL) OR ([DateOn] = @Ori"& _ 
                "ginal_DateOn)) AND ((@IsNull_Descri = 1 AND [Descri] IS NULL) OR ([Descri] = @Or"& _ 
                "iginal_Descri)) AND ((@IsNull_Amount = 1 AND [Amount] IS NULL) OR ([Amount] = @O"& _ 
                "riginal_Amount)) AND ((@IsNull_Payment = 1 AND [Payment] IS NULL) OR ([Payment] "& _ 
                "= @Original_Payment)) AND ((@IsNull_SubTotal = 1 AND [SubTotal] IS NULL) OR ([Su"& _ 
                "bTotal] = @Original_SubTotal)) AND ((@IsNull_Charges = 1 AND [Charges] IS NULL) "& _ 
                "OR ([Charges] = @Original_Charges)) AND ((@IsNull_Others = 1 AND [Others] IS NULL"& _ 
                ") OR ([Others] = @Original_Others)) AND ((@IsNull_ETHCharges = 1 AND [ETHCharges"& _ 
                "] IS NULL) OR ([ETHCharges] = @Original_ETHCharges)) AND ((@IsNull_EFuelCharges "& _ 
                "= 1 AND [EFuelCharges] IS NULL) OR ([EFuelCharges] = @Original_EFuelCharges)) AN"& _ 
                "D ((@IsNull_EMCharges = 1 AND [EMCharges] IS NULL) OR ([EMCharges] = @Original_E"& _ 
                "MCharges)) AND ((@IsNull_Taxes = 1 AND [Taxes] IS NULL) OR ([Taxes] = @Original_"& _ 
                "Taxes)) AND ((@IsNull_AmountDue = 1 AND [AmountDue] IS NULL) OR ([AmountDue] = @"& _ 
                "Original_AmountDue)) AND ((@IsNull_Deposit = 1 AND [Deposit] IS NULL) OR ([Depos"& _ 
                "it] = @Original_Deposit)) AND ((@IsNull_Payments = 1 AND [Payments] IS NULL) OR "& _ 
                "([Payments] = @Original_Payments)) AND ((@IsNull_BalanceDue = 1 AND [BalanceDue]"& _ 
                " IS NULL) OR ([BalanceDue] = @Original_BalanceDue)))"
            ' Text is already the default CommandType, so this line only makes the choice
            ' explicit.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' This parameter order fixes the positional indexes that Delete(...) writes to. Index
            ' 0 is InvoiceID. Each further column then takes a pair, flag first and value second,
            ' in the order of the WHERE clause. Column k after InvoiceID uses indexes 2k-1 and 2k,
            ' so DateOn, the seventh, uses 13 and 14, and BalanceDue, the twenty-first, uses 41
            ' and 42. Inserting or moving one parameter shifts every later index, and Delete(...)
            ' would then fill the wrong slots.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceID", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "InvoiceID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The true sourceColumnNullMapping argument tells the adapter to fill this Int flag
            ' itself from the Original row version: 1 when the original AgreementNr was null, 0
            ' otherwise. Every @IsNull_ parameter below behaves the same way, so rows sent through
            ' DataAdapter.Update need no manual flag handling.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgreementNr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Size 0 lets SqlClient size the VarChar from each value it is given. These adapter
            ' parameters therefore do not cut long text, unlike the 50-character parameters of the
            ' command collection.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgreementNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' InvoiceNr is column 2 after InvoiceID, so its flag and value take indexes 3 and 4,
            ' following the layout rule above.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InvoiceNr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Compared with plain equality. SQL Server pads varchar values with spaces before an =
            ' comparison, so an original 'A1 ' and a stored 'A1' count as equal here.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Billto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Billto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Cell", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cell", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' SmallDateTime keeps whole minutes only. Any seconds in the Date passed for the
            ' original DateOn do not reach the comparison as given.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descri", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descri", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Amount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Money carries four decimal places. A decimal with more digits is not sent unchanged,
            ' so this pair, and every money pair below it, compares the value as converted to that
            ' type.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Amount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Payment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Payment, singular, is a VarChar compared as text. Payments, plural, is the money
            ' total, so keep the two apart when editing the pairs.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' SubTotal is column 11 after InvoiceID, so its flag and value sit at indexes 21 and
            ' 22, the ones Delete(...) writes for it.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Charges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Charges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Others", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' From here the list follows the WHERE clause, which puts ETHCharges, EFuelCharges and
            ' EMCharges before Taxes. The column mappings list them in a different place, but the
            ' two orders are independent, since mappings go by name and parameters by position.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ETHCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ETHCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EFuelCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EFuelCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EMCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Taxes is column 17 after InvoiceID, so it takes indexes 33 and 34.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Taxes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Taxes", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AmountDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Deposit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' SourceColumn Payments is the database name. Through the Payments to Payments1
            ' mapping, the adapter reads this flag, and the value on the next line, from the
            ' DataSet column Payments1.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Payments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payments", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BalanceDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' With this pair the list holds 43 parameters at indexes 0 to 42: one key plus 21 flag
            ' and value pairs.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BalanceDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Created once, like the delete. Insert(...) and the added rows sent through
            ' DataAdapter.Update share this command and overwrite its values each time.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Read through the property, so this is the same connection object the delete uses and
            ' never a second one.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' Two statements in one batch. The INSERT leaves InvoiceID to the server, and the
            ' SELECT reads the new row back through SCOPE_IDENTITY(). That function only sees
            ' identities created in this scope, so an insert done by a trigger in another table
            ' does not disturb it. When DataAdapter.Update runs this command, the returned row is
            ' copied into the DataRow, which is how an added row receives its InvoiceID. The ORDER
            ' BY has no effect on a single row.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Invoice] ([AgreementNr], [InvoiceNr], [Billto], [Address], [Cell], ["& _ 
                "Email], [DateOn], [Descri], [Amount], [Payment], [SubTotal], [Charges], [Others]"& _ 
                ", [ETHCharges], [EFuelCharges], [EMCharges], [Taxes], [AmountDue], [Deposit], [P"& _ 
                "ayments], [BalanceDue]) VALUES (@AgreementNr, @InvoiceNr, @Billto, @Address, @Ce"& _ 
                "ll, @Email, @DateOn, @Descri, @Amount, @Payment, @SubTotal, @Charges, @Others, @"& _ 
                "ETHCharges, @EFuelCharges, @EMCharges, @Taxes, @AmountDue, @Deposit, @Payments, "& _ 
                "@BalanceDue);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT InvoiceID, AgreementNr, InvoiceNr,"& _ 
                " Billto, Address, Cell, Email, DateOn, Descri, Amount, Payment, SubTotal, Charges"& _ 
                ", Others, ETHCharges, EFuelCharges, EMCharges, Taxes, AmountDue, Deposit, Paymen"& _ 
                "ts, BalanceDue FROM Invoice WHERE (InvoiceID = SCOPE_IDENTITY()) ORDER BY DateOn"& _ 
                " DESC"
            ' Text, the default, set explicitly.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current row version, because an added row has no Original
            ' version to read. Their order, indexes 0 to 20, is the order Insert(...) writes.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cell", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DateOn goes as SmallDateTime, whose range runs from 1900-01-01 to 2079-06-06. A Date
            ' outside it, such as the default Date value in year 1, makes the insert fail.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Payment is the text column. Its money-typed counterpart Payments comes near the end
            ' of the list.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' When the adapter drives this command, the value comes from the DataSet column
            ' Payments1 through the column mapping.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The last of 21 parameters. Index 20 is where Insert(...) writes BalanceDue.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Created once. The full Update(...) overload and the modified rows sent through
            ' DataAdapter.Update share this command.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Same shared connection as the delete and insert commands, so one transaction can
            ' cover all three.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET writes every column from the row's current values. WHERE repeats the all-column
            ' original-value check of the delete, so a row edited by someone else since it was
            ' read is left untouched and zero rows are reported. InvoiceID is never in the SET
            ' list, so the key cannot be changed through this command. The trailing SELECT reloads
            ' the row by @InvoiceID so the DataRow picks up what the server stored.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Invoice] SET [AgreementNr] = @AgreementNr, [InvoiceNr] = @InvoiceNr, [Bil"& _ 
                "lto] = @Billto, [Address] = @Address, [Cell] = @Cell, [Email] = @Email, [DateOn]"& _ 
                " = @DateOn, [Descri] = @Descri, [Amount] = @Amount, [Payment] = @Payment, [SubTo"& _ 
                "tal] = @SubTotal, [Charges] = @Charges, [Others] = @Others, [ETHCharges] = @ETHC"& _ 
                "harges, [EFuelCharges] = @EFuelCharges, [EMCharges] = @EMCharges, [Taxes] = @Taxe"& _ 
                "s, [AmountDue] = @AmountDue, [Deposit] = @Deposit, [Payments] = @Payments, [Bala"& _ 
                "nceDue] = @BalanceDue WHERE (([InvoiceID] = @Original_InvoiceID) AND ((@IsNull_Ag"& _ 
                "reementNr = 1 AND [AgreementNr] IS NULL) OR ([AgreementNr] = @Original_Agreement"& _ 
                "Nr)) AND ((@IsNull_InvoiceNr = 1 AND [InvoiceNr] IS NULL) OR ([InvoiceNr] = @Ori"& _ 
                "ginal_InvoiceNr)) AND ((@IsNull_Billto = 1 AND [Billto] IS NULL) OR ([Billto] = "& _ 
                "@Original_Billto)) AND ((@IsNull_Address = 1 AND [Address] IS NULL) OR ([Address"& _ 
                "] = @Original_Address)) AND ((@IsNull_Cell = 1 AND [Cell] IS NULL) OR ([Cell] = "& _ 
                "@Original_Cell)) AND ((@IsNull_Email = 1 AND [Email] IS NULL) OR ([Email] = @Ori"& _ 
                "ginal_Email)) AND ((@IsNull_DateOn = 1 AND [DateOn] IS NULL) OR ([DateOn] = @Ori"& _ 
                "ginal_DateOn)) AND ((@IsNull_Descri = 1 AND [Descri] IS NULL) OR ([Descri] = @Or"& _ 
                "iginal_Descri)) AND ((@IsNull_Amount = 1 AND [Amount] IS NULL) OR ([Amount] = @O"& _ 
                "riginal_Amount)) AND ((@IsNull_Payment = 1 AND [Payment] IS NULL) OR ([Payment] "& _ 
                "= @Original_Payment)) AND ((@IsNull_SubTotal = 1 AND [SubTotal] IS NULL) OR ([Su"& _ 
                "bTotal] = @Original_SubTotal)) AND ((@IsNull_Charges = 1 AND [Charges] IS NULL) "& _ 
                "OR ([Charges] = @Original_Charges)) AND ((@IsNull_Others = 1 AND [Others] IS NUL"& _ 
                "L) OR ([Others] = @Original_Others)) AND ((@IsNull_ETHCharges = 1 AND [ETHCharge"& _ 
                "s] IS NULL) OR ([ETHCharges] = @Original_ETHCharges)) AND ((@IsNull_EFuelCharges"& _ 
                " = 1 AND [EFuelCharges] IS NULL) OR ([EFuelCharges] = @Original_EFuelCharges)) A"& _ 
                "ND ((@IsNull_EMCharges = 1 AND [EMCharges] IS NULL) OR ([EMCharges] = @Original_"& _ 
                "EMCharges)) AND ((@IsNull_Taxes = 1 AND [Taxes] IS NULL) OR ([Taxes] = @Original"& _ 
                "_Taxes)) AND ((@IsNull_AmountDue = 1 AND [AmountDue] IS NULL) OR ([AmountDue] = "& _ 
                "@Origina"& _ 
                "l_AmountDue)) AND ((@IsNull_Deposit = 1 AND [Deposit] IS NULL) OR ([Deposit] = @"& _ 
                "Original_Deposit)) AND ((@IsNull_Payments = 1 AND [Payments] IS NULL) OR ([Payme"& _ 
                "nts] = @Original_Payments)) AND ((@IsNull_BalanceDue = 1 AND [BalanceDue] IS NUL"& _ 
                "L) OR ([BalanceDue] = @Original_BalanceDue)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT InvoiceI"& _ 
                "D, AgreementNr, InvoiceNr, Billto, Address, Cell, Email, DateOn, Descri, Amount,"& _ 
                " Payment, SubTotal, Charges, Others, ETHCharges, EFuelCharges, EMCharges, Taxes, "& _ 
                "AmountDue, Deposit, Payments, BalanceDue FROM Invoice WHERE (InvoiceID = @Invoice"& _ 
                "ID) ORDER BY DateOn DESC"
            ' Text, the default, set explicitly.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Index layout that Update(...) writes to by position. Indexes 0 to 20 are the new
            ' values in SET order, 21 is Original_InvoiceID, and 22 to 63 are the flag/value
            ' pairs. Those pairs follow the delete's order shifted by 21, so the BalanceDue value
            ' sits at 42 + 21 = 63. Index 64 is InvoiceID for the reload. Keep this list and
            ' Update(...) in step.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The new InvoiceNr goes into SET from the Current version, while the WHERE compares
            ' the Original version. An edited invoice number is therefore written, as long as the
            ' rest of the stored row still matches.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cell", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The new DateOn goes as SmallDateTime, so the same 1900 to 2079 range applies as for
            ' the insert.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The new Payments value at index 19. When the adapter drives the command, it is read
            ' from Payments1 through the mapping.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Original version, so during DataAdapter.Update the WHERE looks for the row by the
            ' key it was read with, even if the DataRow's key was changed locally.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceID", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "InvoiceID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' From here to index 63 each flag again uses sourceColumnNullMapping. Rows sent
            ' through DataAdapter.Update therefore get their flags set by the adapter, just as for
            ' the delete.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AgreementNr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AgreementNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_InvoiceNr", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Billto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Billto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Address", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Address", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Cell", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cell", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Email", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DateOn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The original DateOn value sits at index 35, which is DateOn's delete index 14 plus
            ' the shift of 21.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateOn", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descri", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descri", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Amount", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Amount", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Payment", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payment", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_SubTotal", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubTotal", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Charges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Charges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Others", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Others", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ETHCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ETHCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EFuelCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EFuelCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_EMCharges", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMCharges", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Taxes", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Taxes", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_AmountDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AmountDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Deposit", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deposit", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Payments", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' The original Payments value sits at index 61, which is its delete index 40 plus 21.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Payments", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BalanceDue", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BalanceDue", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 64, the only parameter after the WHERE block. It reads the Current version, so
            ' the reload finds the row by the key the DataRow holds when the command runs.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceID", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "InvoiceID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Called only from the Connection getter, and only while no connection exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            ' Only created, not opened. Each method opens it when needed and closes it again if it
            ' was closed before.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The setting's value is copied into the new connection and is not kept in step with
            ' the setting afterwards.
            Me._connection.ConnectionString = My.MySettings.Default.eCar2011ConnectionString
        End Sub
        
        ''' <summary>
        ''' Called only from the CommandCollection getter. Slots 0 and 2 to 6 are selects run
        ''' through the adapter's SelectCommand. Slots 1 and 7 to 15 are run directly with
        ''' ExecuteNonQuery by their methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' The upper bound is 15, so this holds 16 commands at indexes 0 to 15. Each public
            ' method reads its command by fixed index. 0 serves Fill/GetData, 1 DeleteQuery, 2
            ' FillByAgreementNr/GetDataBy2, 3 FillByBillto/GetDataBy9, 4 FillByCell/GetDataBy8, 5
            ' FillByDate/GetDataBy13 and 6 FillByInvoiceNr/GetDataBy7. 7 serves InsertQuery, 8
            ' UpdatePayment, 9 UpdatePaymentCancel, 10 UpdateQuery, 11 UpdateQueryCancel, 12
            ' UpdateQueryInvo, 13 UpdateQueryPayment1, 14 UpdateQuerySubTotal and 15
            ' UpdateSubTotal1. Moving a slot breaks the method that uses it.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(15) {}
            ' Slot 0 has no parameters, so Fill and GetData run it exactly as built.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The command uses the same shared connection as the adapter commands, which is what
            ' lets the Connection and Transaction setters rewire everything in one place.
            Me._commandCollection(0).Connection = Me.Connection
            ' All invoices, newest DateOn first. This is the same column set and order as the
            ' refresh selects of the insert and update.
            Me._commandCollection(0).CommandText = "SELECT        InvoiceID, AgreementNr, InvoiceNr, Billto, Address, Cell, Email, Da"& _ 
                "teOn, Descri, Amount, Payment, SubTotal, Charges, Others, ETHCharges, EFuelCharge"& _ 
                "s, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " EMCharges, Taxes, AmountDue, Deposit, Payments, BalanceDue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           "& _ 
                " Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY DateOn DESC"
            ' Text, the default, set explicitly.
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Slot 1, used only by DeleteQuery.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            ' Same shared connection, so the Connection and Transaction setters reach this slot
            ' through their loops.
            Me._commandCollection(1).Connection = Me.Connection
            ' Deletes by key alone, with none of the original-value checks of the adapter's
            ' DeleteCommand. The row goes even if someone else edited it after it was read.
            Me._commandCollection(1).CommandText = "DELETE FROM Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceID = @Original_InvoiceID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Precision 18 and scale 0 describe a whole-number decimal, like the key parameters of
            ' the adapter commands. The Original row version named here plays no part, because
            ' DeleteQuery assigns the value directly.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceID", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "InvoiceID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 2, used by FillByAgreementNr and GetDataBy2.
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            ' This lookup has no ORDER BY, so rows come back in whatever order the server picks,
            ' unlike the other lookups, which sort newest first.
            Me._commandCollection(2).CommandText = "SELECT Address, AgreementNr, Amount, AmountDue, BalanceDue, Billto, Cell, Charges,"& _ 
                " DateOn, Deposit, Descri, EFuelCharges, EMCharges, ETHCharges, Email, InvoiceID,"& _ 
                " InvoiceNr, Others, Payment, Payments, SubTotal, Taxes FROM Invoice WHERE (Agree"& _ 
                "mentNr = @AgreementNr)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            ' Size 50 means a longer value is cut to 50 characters before it is sent, so it is
            ' searched in its truncated form. The same holds for every 50-character parameter in
            ' this collection.
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 3, used by FillByBillto and GetDataBy9.
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            ' Substring match anywhere in Billto. A null @Billto makes the concatenated pattern
            ' null under the default CONCAT_NULL_YIELDS_NULL setting, and a null pattern matches
            ' nothing. An empty string gives '%%', which matches every non-null Billto. Any % or _
            ' inside the value acts as a wildcard, not as a literal character.
            Me._commandCollection(3).CommandText = "SELECT        Address, AgreementNr, Amount, AmountDue, BalanceDue, Billto, Cell"& _ 
                ", Charges, DateOn, Deposit, Descri, EFuelCharges, EMCharges, ETHCharges, Email, I"& _ 
                "nvoiceID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inv"& _ 
                "oiceNr, Others, Payment, Payments, SubTotal, Taxes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Billto LIKE '%' + @Billto + '%')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER "& _ 
                "BY DateOn DESC"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            ' Truncation happens before the value is placed in the pattern. A 60-character search
            ' text therefore shrinks to its first 50 characters, and the search can match more
            ' rows than the full text would.
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billto", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 4, used by FillByCell and GetDataBy8.
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            ' Exact match on Cell, so a number stored with different spacing or punctuation does
            ' not match.
            Me._commandCollection(4).CommandText = "SELECT        Address, AgreementNr, Amount, AmountDue, BalanceDue, Billto, Cell"& _ 
                ", Charges, DateOn, Deposit, Descri, EFuelCharges, EMCharges, ETHCharges, Email, I"& _ 
                "nvoiceID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inv"& _ 
                "oiceNr, Others, Payment, Payments, SubTotal, Taxes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (Cell = @Cell)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY DateOn DESC"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            ' Because = on varchar ignores trailing spaces, a stored '123 ' still matches a search
            ' for '123'. Leading spaces do count.
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cell", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 5, used by FillByDate and GetDataBy13.
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            ' Both bounds are inclusive. When D2 carries a midnight time, invoices later on that
            ' day fall outside the range, so pass the end of the day or the next midnight to
            ' include it. If either bound is null, the comparison is unknown for every row and the
            ' result is empty.
            Me._commandCollection(5).CommandText = "SELECT        InvoiceID, AgreementNr, InvoiceNr, Billto, Address, Cell, Email, Da"& _ 
                "teOn, Descri, Amount, Payment, SubTotal, Charges, Others, ETHCharges, EFuelCharge"& _ 
                "s, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " EMCharges, Taxes, AmountDue, Deposit, Payments, BalanceDue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM           "& _ 
                " Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (DateOn >= @D1) AND (DateOn <= @D2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"OR"& _ 
                "DER BY DateOn DESC"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            ' @D1 sits at index 0 and @D2 at index 1, the order FillByDate and GetDataBy13 write.
            ' Size 4 matches the storage width of smalldatetime. The DateOn source column and row
            ' version are never consulted, since both methods assign the values directly.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Example: D1 = 1 March 00:00 and D2 = 31 March 00:00 include an invoice dated 31
            ' March 00:00 but not one dated 31 March 14:30. A D1 later than D2 returns an empty
            ' table, since no DateOn can satisfy both tests.
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 6, used by FillByInvoiceNr and GetDataBy7.
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            ' Exact match on InvoiceNr. More than one row can come back if invoice numbers repeat.
            Me._commandCollection(6).CommandText = "SELECT        Address, AgreementNr, Amount, AmountDue, BalanceDue, Billto, Cell"& _ 
                ", Charges, DateOn, Deposit, Descri, EFuelCharges, EMCharges, ETHCharges, Email, I"& _ 
                "nvoiceID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inv"& _ 
                "oiceNr, Others, Payment, Payments, SubTotal, Taxes"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            "& _ 
                "Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (InvoiceNr = @InvoiceNr)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "DateOn DESC"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 7, used only by InsertQuery.
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            ' This insert does not read the identity back, so the new InvoiceID stays unknown to
            ' the caller. The column order differs from the adapter's insert: Taxes, AmountDue,
            ' Deposit, Payments and BalanceDue come before ETHCharges, EFuelCharges and EMCharges.
            ' InsertQuery's parameter indexes follow this order, not the order used by
            ' Insert(...).
            Me._commandCollection(7).CommandText = "INSERT INTO Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (AgreementNr, InvoiceNr, Billt"& _ 
                "o, Address, Cell, Email, DateOn, Descri, Amount, Payment, SubTotal, Charges, Othe"& _ 
                "rs, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Taxes, AmountDue, Deposit, Payments, BalanceDue, ETHCharges, EF"& _ 
                "uelCharges, EMCharges)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   "& _ 
                " (@AgreementNr,@InvoiceNr,@Billto,@Address,@Cell,@Email,@DateOn,@Descri,@Amount,"& _ 
                "@Payment,@SubTotal,@Charges,@Others,@Taxes,@AmountDue,@Deposit,@Payments,@Balanc"& _ 
                "eDue,@ETHCharges,@EFuelCharges,@EMCharges)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            ' Index 0. Indexes 0 to 12 line up with the adapter's insert, and the two lists part
            ' ways at index 13.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billto", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cell", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Taxes takes index 13 here, where the adapter's insert holds ETHCharges. InsertQuery
            ' writes Taxes to 13, so the two insert methods cannot share one index table.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposit", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' @Payments is VarChar(50) here, unlike the Money parameter of the adapter's insert.
            ' The server converts the text to the column's type, and text it cannot convert makes
            ' the whole insert fail.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BalanceDue sits at index 17, followed by the three E charge columns at 18 to 20.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' EMCharges at index 20 closes the list. That makes 21 parameters, as in the adapter's
            ' insert, but in a different order.
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 8, used only by UpdatePayment.
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            ' Records a payment p on every row whose InvoiceNr matches. The match is not on the
            ' key, so all rows sharing that number change together. Payments and AmountDue grow by
            ' p and BalanceDue shrinks by p. Example: Payments 100, BalanceDue 300, AmountDue 400
            ' and p = 50 give 150, 250 and 450. The statement reads and writes in one step, so two
            ' concurrent payments both count.
            Me._commandCollection(8).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Payments = Payments + @Paymen"& _ 
                "ts, BalanceDue = BalanceDue - @Payments, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                AmountDue "& _ 
                "= AmountDue + @Payments"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Original_Invoice"& _ 
                "Nr)"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            ' One value at index 0 is used in all three SET terms, so all three columns move by
            ' the same amount in one statement.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1. The Original row version named here plays no part, because UpdatePayment
            ' assigns the value directly.
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 9, used only by UpdatePaymentCancel.
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            ' Exact inverse of slot 8 for the same p. Continuing the example, p = 50 turns 150,
            ' 250, 450 back into 100, 300, 400. Running it with an amount that was never recorded
            ' still subtracts, and nothing here stops Payments from going below zero.
            Me._commandCollection(9).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Payments = Payments - @Paymen"& _ 
                "ts, BalanceDue = BalanceDue + @Payments, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                AmountDue "& _ 
                "= AmountDue - @Payments"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Original_Invoice"& _ 
                "Nr)"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            ' Index 0, the amount to take back, again used in all three SET terms.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1, the invoice number that every changed row shares.
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 10, used only by UpdateQuery.
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            ' Overwrites every column except InvoiceID in all rows whose InvoiceNr equals
            ' @Original_InvoiceNr. There is no check of the values read earlier. SET uses
            ' @InvoiceNr while WHERE uses @Original_InvoiceNr, so this can also rename the invoice
            ' number.
            Me._commandCollection(10).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         AgreementNr = @AgreementNr, Inv"& _ 
                "oiceNr = @InvoiceNr, Billto = @Billto, Address = @Address, Cell = @Cell, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "             Email = @Email, DateOn = @DateOn, Descri = @Descri, Amount = @Amount, "& _ 
                "Payment = @Payment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                SubTotal = @SubTotal, Charges = "& _ 
                "@Charges, Others = @Others, ETHCharges = @ETHCharges, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "EFuelCharges = @EFuelCharges, EMCharges = @EMCharges, Taxes = @Taxes, AmountDue ="& _ 
                " @AmountDue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Deposit = @Deposit, Payments = @Paymen"& _ 
                "ts, BalanceDue = @BalanceDue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Original_Invoice"& _ 
                "Nr)"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 20 follow the SET list, which puts the three E charges before Taxes, as
            ' the adapter's update does.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1 holds the new invoice number written by SET. The WHERE uses index 21, so the
            ' two values can differ.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Billto", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Billto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Address", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Address", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cell", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Cell", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateOn", Global.System.Data.SqlDbType.SmallDateTime, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DateOn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descri", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Descri", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Deposit at index 18 is overwritten here. Every other update slot in the collection
            ' leaves Deposit alone.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deposit", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Deposit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' As in slot 7, @Payments is text that the server converts when it writes the column.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BalanceDue at index 20 is written as passed, not computed from the other values.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 21, the last parameter, chooses the rows to overwrite.
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 11, used only by UpdateQueryCancel.
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            ' Reverses only Payments and BalanceDue, and AmountDue stays as it is. Example:
            ' Payments 150, BalanceDue 250 and p = 50 give 100 and 300. After slot 13 has zeroed
            ' the balance, this restores Payments but not the earlier balance. Payments 220,
            ' BalanceDue 0 and p = 120 give 100 and 120.
            Me._commandCollection(11).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Payments = Payments - @Paymen"& _ 
                "ts, BalanceDue = BalanceDue + @Payments"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Or"& _ 
                "iginal_InvoiceNr)"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            ' Index 0. The same amount moves Payments down and BalanceDue up.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1, the invoice number to match.
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 12, used only by UpdateQueryInvo.
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            ' Keyed on AgreementNr, so every invoice of that agreement receives the same amounts,
            ' charges, taxes and balances. Payments, Deposit and the descriptive columns are not
            ' touched.
            Me._commandCollection(12).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Amount = @Amount, SubTotal = @"& _ 
                "SubTotal, Charges = @Charges, Others = @Others, ETHCharges = @ETHCharges, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "             EFuelCharges = @EFuelCharges, EMCharges = @EMCharges, Taxes = @Taxes, A"& _ 
                "mountDue = @AmountDue, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                BalanceDue = @BalanceDue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE   (AgreementNr = @AgreementNr)"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 9 follow the SET list, and the agreement number comes last at index 10.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Amount", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Amount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AmountDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "AmountDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BalanceDue at index 9 is written as passed to every matching invoice.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Marked to read the Original row version. That only matters if the command is bound
            ' to a DataRow; UpdateQueryInvo assigns the value directly.
            Me._commandCollection(12).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AgreementNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "AgreementNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 13, used only by UpdateQueryPayment1.
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            ' Adds p to Payments and sets BalanceDue to 0 whatever p is. Payments 100 and
            ' BalanceDue 300 with p = 300 give 400 and 0. With p = 120 they give 220, and
            ' BalanceDue is still 0.
            Me._commandCollection(13).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Payments = Payments + @Paymen"& _ 
                "ts, BalanceDue = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Original_InvoiceNr)"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            ' Index 0 is added to Payments. BalanceDue is set to the constant 0 and does not use
            ' this value.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payments", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Payments", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 1, the invoice number to match.
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 14, used only by UpdateQuerySubTotal.
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            ' Replaces the charge columns, Taxes, SubTotal and Payment, and leaves AmountDue and
            ' BalanceDue as stored. Any balance derived from these charges has to be written by
            ' another call, such as slot 15.
            Me._commandCollection(14).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Charges = @Charges, Others = @"& _ 
                "Others, ETHCharges = @ETHCharges, EFuelCharges = @EFuelCharges, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "             EMCharges = @EMCharges, Taxes = @Taxes, SubTotal = @SubTotal, Payment ="& _ 
                " @Payment"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (InvoiceNr = @Original_InvoiceNr)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 7 follow the SET list, with the invoice number at index 8.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Payment is the text column, not the money column Payments, and goes as VarChar(50).
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 8, the last parameter of this slot. Slot 15 moves the same parameter to index
            ' 9.
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Slot 15, used only by UpdateSubTotal1.
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            ' Same columns as slot 14, plus BalanceDue taken as passed in. The statement does not
            ' compute the balance from the other values.
            Me._commandCollection(15).CommandText = "UPDATE  Invoice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Charges = @Charges, Others = @"& _ 
                "Others, ETHCharges = @ETHCharges, EFuelCharges = @EFuelCharges, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "             EMCharges = @EMCharges, Taxes = @Taxes, SubTotal = @SubTotal, Payment ="& _ 
                " @Payment, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                BalanceDue = @BalanceDue"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E   (InvoiceNr = @Original_InvoiceNr)"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Charges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Charges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Others", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Others", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ETHCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ETHCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EFuelCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EFuelCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMCharges", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EMCharges", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Taxes", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Taxes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTotal", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTotal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Payment", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "Payment", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' BalanceDue at index 8 is the only addition to slot 14's list, and it pushes the
            ' invoice number to index 9.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BalanceDue", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "BalanceDue", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Index 9, the invoice number to match.
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNr", Global.System.Data.SqlDbType.VarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNr", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Marked as the default Fill method for data-bound designers. It loads every invoice
        ''' through slot 0, which has no parameters to set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As eCar2011DataSet.InvoiceDataTable) As Integer
            ' The adapter has one SelectCommand, so every Fill and GetData method swaps in its own
            ' command and parameter values before running. Calls on one instance must not overlap,
            ' or one call can run with another's command or parameters.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With ClearBeforeFill set to false, rows already in the table stay, and the fetched
            ' rows are added to or merged with them.
            If (Me.ClearBeforeFill = true) Then
                ' Clear removes rows without marking them Deleted. A later Update therefore sends
                ' no DELETE for them, and unsaved edits in the table are lost.
                dataTable.Clear
            End If
            ' Fill opens the connection when it is closed and closes it again afterwards, and an
            ' already open connection stays open. The result is the number of rows loaded, 0 when
            ' nothing matched.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Marked as the default Select method for data-bound designers. It returns all invoices,
        ''' newest first, in a table of its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As eCar2011DataSet.InvoiceDataTable
            ' Returns a new table, so ClearBeforeFill has no effect here. The caller owns the
            ' returned table.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The new table belongs to no DataSet, so relations defined on a DataSet do not reach
            ' it.
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            ' The row count that Fill returns is dropped here. The caller can read it from the
            ' returned table's Rows.Count.
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByAgreementNr(ByVal dataTable As eCar2011DataSet.InvoiceDataTable, ByVal AgreementNr As String) As Integer
            ' SelectCommand stays set to slot 2 after this call until another Fill or GetData
            ' method replaces it. DataAdapter.Update does not use SelectCommand, so this choice
            ' has no effect on saving.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Nothing becomes DBNull, and AgreementNr = NULL is never true, so a missing agreement
            ' number yields an empty table, not all rows.
            If (AgreementNr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AgreementNr,String)
            End If
            ' With ClearBeforeFill off, calling this for two agreements in turn leaves the
            ' invoices of both agreements in the table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy2(ByVal AgreementNr As String) As eCar2011DataSet.InvoiceDataTable
            ' Same slot and same parameter handling as FillByAgreementNr. The differences are the
            ' fresh table and the dropped count.
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            ' Same null rule as FillByAgreementNr: a Nothing number returns an empty table.
            If (AgreementNr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(AgreementNr,String)
            End If
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByBillto(ByVal dataTable As eCar2011DataSet.InvoiceDataTable, ByVal Billto As String) As Integer
            ' Example: Billto 'Smith' becomes the pattern '%Smith%' and matches 'J Smith Ltd' as
            ' well as 'Smithers'.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Nothing yields no rows; see the LIKE pattern in slot 3. An empty string returns
            ' every invoice with a non-null Billto.
            If (Billto Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Billto,String)
            End If
            ' Clearing happens after the parameter is set but before the query runs. If the query
            ' throws, the table is already empty.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy9(ByVal Billto As String) As eCar2011DataSet.InvoiceDataTable
            ' Same slot as FillByBillto. Example: 'Ltd' returns every invoice whose Billto
            ' contains that text anywhere.
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            ' Same pattern rules as FillByBillto. The table is always new, so ClearBeforeFill
            ' plays no part.
            If (Billto Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Billto,String)
            End If
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCell(ByVal dataTable As eCar2011DataSet.InvoiceDataTable, ByVal Cell As String) As Integer
            ' Slot 4 compares the whole Cell value. A fragment of a number finds nothing, unlike
            ' the Billto search.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Nothing becomes DBNull, and equality with null matches no row.
            If (Cell Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cell,String)
            End If
            ' With clearing on, a search that matches no row leaves the table empty and returns 0.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy8(ByVal Cell As String) As eCar2011DataSet.InvoiceDataTable
            ' Same slot as FillByCell, returned in a table of its own.
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            ' Same null rule as FillByCell.
            If (Cell Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Cell,String)
            End If
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDate(ByVal dataTable As eCar2011DataSet.InvoiceDataTable, ByVal D1 As Global.System.Nullable(Of Date), ByVal D2 As Global.System.Nullable(Of Date)) As Integer
            ' Slot 5, the inclusive date range.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            ' Either bound missing makes the range test unknown for every row, so the result is
            ' empty.
            If (D1.HasValue = true) Then
                ' A Date outside the SmallDateTime range, 1900-01-01 to 2079-06-06, makes the
                ' query fail instead of returning rows.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                ' D2 goes to index 1, the upper bound.
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' If either Date was out of range, the query fails after this clear has already
            ' emptied the table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy13(ByVal D1 As Global.System.Nullable(Of Date), ByVal D2 As Global.System.Nullable(Of Date)) As eCar2011DataSet.InvoiceDataTable
            ' Same slot as FillByDate. A missing bound gives an empty table here too.
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            ' Same bound rules as FillByDate, on a fresh table.
            If (D1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByInvoiceNr(ByVal dataTable As eCar2011DataSet.InvoiceDataTable, ByVal InvoiceNr As String) As Integer
            ' Slot 6, the exact invoice-number lookup.
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            ' Nothing becomes DBNull and matches no invoice.
            If (InvoiceNr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(InvoiceNr,String)
            End If
            ' With clearing off, looking up two invoice numbers in turn keeps the rows of both.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy7(ByVal InvoiceNr As String) As eCar2011DataSet.InvoiceDataTable
            ' Same slot as FillByInvoiceNr, returned in a table of its own.
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            ' Same null rule as FillByInvoiceNr.
            If (InvoiceNr Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(InvoiceNr,String)
            End If
            Dim dataTable As eCar2011DataSet.InvoiceDataTable = New eCar2011DataSet.InvoiceDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Each changed row runs one command on the shared connection. If the connection is closed,
        ''' the adapter opens it for the call and closes it again afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As eCar2011DataSet.InvoiceDataTable) As Integer
            ' Sends each Added, Modified and Deleted row through the matching Insert, Update or
            ' Delete command and returns the number of rows handled. Unchanged rows are skipped. A
            ' row whose original values no longer match raises DBConcurrencyException and stops
            ' the batch, unless ContinueUpdateOnError is set on the adapter.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As eCar2011DataSet) As Integer
            ' Works through the table mapped as "Invoice" in the data set. Other tables in the set
            ' are not sent.
            Return Me.Adapter.Update(dataSet, "Invoice")
        End Function
        
        ''' <summary>
        ''' An Unchanged row sends nothing, and the result is then 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in an array so it goes through the same row-based update path.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' The rows are sent in array order. An empty array returns 0 without running any command.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Only the given rows are sent, each by its RowState. Unchanged rows are skipped.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one invoice through the adapter's concurrency-checked DeleteCommand. Pass every
        ''' original value as last read. A Nothing string or an empty Nullable stands for a null
        ''' column. The result is the number of rows removed. It is 0, with no exception, when the
        ''' key is gone or any column differs from the passed value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_InvoiceID As Decimal, ByVal Original_AgreementNr As String, ByVal Original_InvoiceNr As String, ByVal Original_Billto As String, ByVal Original_Address As String, ByVal Original_Cell As String, ByVal Original_Email As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Descri As String, ByVal Original_Amount As Global.System.Nullable(Of Decimal), ByVal Original_Payment As String, ByVal Original_SubTotal As Global.System.Nullable(Of Decimal), ByVal Original_Charges As Global.System.Nullable(Of Decimal), ByVal Original_Others As Global.System.Nullable(Of Decimal), ByVal Original_ETHCharges As Global.System.Nullable(Of Decimal), ByVal Original_EFuelCharges As Global.System.Nullable(Of Decimal), ByVal Original_EMCharges As Global.System.Nullable(Of Decimal), ByVal Original_Taxes As Global.System.Nullable(Of Decimal), ByVal Original_AmountDue As Global.System.Nullable(Of Decimal), ByVal Original_Deposit As Global.System.Nullable(Of Decimal), ByVal Original_Payments As Global.System.Nullable(Of Decimal), ByVal Original_BalanceDue As Global.System.Nullable(Of Decimal)) As Integer
            ' The key has no flag. It is a non-nullable Decimal, so index 0 is always compared by
            ' value.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_InvoiceID,Decimal)
            ' Nothing stands for a null AgreementNr. A DataRow is not involved, so the adapter's
            ' automatic flag mapping does not apply and this method sets each flag itself.
            If (Original_AgreementNr Is Nothing) Then
                ' Flag 1 selects the IS NULL branch of the pair. The value is DBNull, so the
                ' equality branch cannot match as well.
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                ' Any string that is not Nothing takes this branch. The row then matches only
                ' where AgreementNr holds an equal non-null value.
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_AgreementNr,String)
            End If
            ' InvoiceNr pair at indexes 3 and 4.
            If (Original_InvoiceNr Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_InvoiceNr,String)
            End If
            If (Original_Billto Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Billto,String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Address,String)
            End If
            If (Original_Cell Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Cell,String)
            End If
            ' Email pair at indexes 11 and 12.
            If (Original_Email Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Email,String)
            End If
            ' The nullable parameters test HasValue, so the 0/1 order appears flipped compared
            ' with the string checks above. The meaning is the same: 0 means compare the value, 1
            ' means expect null.
            If (Original_DateOn.HasValue = true) Then
                ' A present DateOn sets flag 0 at index 13 and sends the date at 14.
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_DateOn.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Descri Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descri,String)
            End If
            ' A value of 0 still has HasValue true. It matches a stored 0 but not a null Amount.
            If (Original_Amount.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Amount.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' The text column Payment uses indexes 19 and 20. The money column Payments uses 39
            ' and 40.
            If (Original_Payment Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Payment,String)
            End If
            If (Original_SubTotal.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_SubTotal.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_Charges.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Charges.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_Others.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Others.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_ETHCharges.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_ETHCharges.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_EFuelCharges.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_EFuelCharges.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_EMCharges.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_EMCharges.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_Taxes.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Taxes.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountDue.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_AmountDue.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_Deposit.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Deposit.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            ' The Decimal goes into the Money parameter at index 40.
            If (Original_Payments.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Payments.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            ' The last pair, at 41 and 42. After it, all 43 parameters hold values from this call.
            If (Original_BalanceDue.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_BalanceDue.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            ' Remembered so the Finally block closes only a connection this method opened. A
            ' connection the caller opened, for example to run a transaction, stays open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flag set, so Open is tested with And rather than plain
            ' equality.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Required here. ExecuteNonQuery does not open a closed connection the way
                ' DataAdapter.Fill does, and it raises an exception instead.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' A database error surfaces here as a SqlException, and the Finally block below
                ' still runs before it reaches the caller.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Runs both after success and after an exception, so a failing statement does not
                ' leave the connection open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' With connection pooling, which SqlClient uses by default, Close returns the
                    ' physical connection to the pool rather than ending it.
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Inserts one invoice through the adapter's InsertCommand. ExecuteNonQuery discards the
        ''' trailing SELECT, so the new InvoiceID is not returned. The result is the number of rows
        ''' inserted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal AgreementNr As String, ByVal InvoiceNr As String, ByVal Billto As String, ByVal Address As String, ByVal Cell As String, ByVal Email As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Descri As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Deposit As Global.System.Nullable(Of Decimal), ByVal Payments As Global.System.Nullable(Of Decimal), ByVal BalanceDue As Global.System.Nullable(Of Decimal)) As Integer
            ' Each value goes to the index its parameter received in InitAdapter, 0 to 20. Nothing
            ' or an empty Nullable is sent as DBNull, so that column is stored as NULL.
            If (AgreementNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(AgreementNr,String)
            End If
            ' A null invoice number is stored as NULL. Later lookups and payment updates by
            ' InvoiceNr can never find such a row.
            If (InvoiceNr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(InvoiceNr,String)
            End If
            If (Billto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Billto,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Address,String)
            End If
            If (Cell Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cell,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Email,String)
            End If
            ' A DateOn outside 1900-01-01 to 2079-06-06, such as an unset Date, makes the insert
            ' fail.
            If (DateOn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DateOn.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Descri Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descri,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Payment,String)
            End If
            If (SubTotal.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SubTotal.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Charges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Charges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Others.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(ETHCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(EFuelCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EMCharges.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Taxes.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AmountDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Deposit.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Deposit.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' A row inserted with Payments NULL stays NULL after UpdatePayment, because NULL plus
            ' an amount is NULL. A Payments of 0 starts a total that later payments can add to.
            If (Payments.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(Payments.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' The same holds for BalanceDue: slot 8 subtracts from it, and a NULL stays NULL.
            If (BalanceDue.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BalanceDue.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' Captured before opening, so the Finally block can tell whether this method opened
            ' the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' ExecuteNonQuery needs an open connection.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' The count covers the INSERT only. The SELECT in the same batch adds nothing to
                ' it.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Closed only when it was closed on entry, so a caller's open connection or
                    ' transaction survives the call.
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Runs the adapter's concurrency-checked update with explicit new and original values. The
        ''' reload SELECT is discarded by ExecuteNonQuery. When the row changed since it was read,
        ''' the result is 0, and unlike DataAdapter.Update no exception is raised, so the caller has
        ''' to test it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AgreementNr As String, ByVal InvoiceNr As String, ByVal Billto As String, ByVal Address As String, ByVal Cell As String, ByVal Email As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Descri As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Deposit As Global.System.Nullable(Of Decimal), ByVal Payments As Global.System.Nullable(Of Decimal), ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceID As Decimal, ByVal Original_AgreementNr As String, ByVal Original_InvoiceNr As String, ByVal Original_Billto As String, ByVal Original_Address As String, ByVal Original_Cell As String, ByVal Original_Email As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Descri As String, ByVal Original_Amount As Global.System.Nullable(Of Decimal), ByVal Original_Payment As String, ByVal Original_SubTotal As Global.System.Nullable(Of Decimal), ByVal Original_Charges As Global.System.Nullable(Of Decimal), ByVal Original_Others As Global.System.Nullable(Of Decimal), ByVal Original_ETHCharges As Global.System.Nullable(Of Decimal), ByVal Original_EFuelCharges As Global.System.Nullable(Of Decimal), ByVal Original_EMCharges As Global.System.Nullable(Of Decimal), ByVal Original_Taxes As Global.System.Nullable(Of Decimal), ByVal Original_AmountDue As Global.System.Nullable(Of Decimal), ByVal Original_Deposit As Global.System.Nullable(Of Decimal), ByVal Original_Payments As Global.System.Nullable(Of Decimal), ByVal Original_BalanceDue As Global.System.Nullable(Of Decimal), ByVal InvoiceID As Decimal) As Integer
            ' Indexes 0 to 20 carry the new values in SET order. Nothing or an empty Nullable
            ' writes NULL into that column.
            If (AgreementNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(AgreementNr,String)
            End If
            ' Passing an InvoiceNr that differs from Original_InvoiceNr renames the invoice, as
            ' long as the WHERE still matches.
            If (InvoiceNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(InvoiceNr,String)
            End If
            If (Billto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Billto,String)
            End If
            If (Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Address,String)
            End If
            If (Cell Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cell,String)
            End If
            If (Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Email,String)
            End If
            If (DateOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DateOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Descri Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descri,String)
            End If
            If (Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Payment,String)
            End If
            If (SubTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(SubTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Charges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Charges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Others.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(ETHCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(EFuelCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EMCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Taxes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AmountDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Payments.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Payments.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            ' BalanceDue at index 20 is written as passed. Nothing here derives it from the
            ' amounts.
            If (BalanceDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(BalanceDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' From index 21 onward the parameters belong to the WHERE clause. The new-value block
            ' ends at 20.
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_InvoiceID,Decimal)
            ' The flag and value pairs begin at index 22 and follow the same null rule as
            ' Delete(...).
            If (Original_AgreementNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_AgreementNr,String)
            End If
            If (Original_InvoiceNr Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_InvoiceNr,String)
            End If
            If (Original_Billto Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Billto,String)
            End If
            If (Original_Address Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Address,String)
            End If
            If (Original_Cell Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Cell,String)
            End If
            If (Original_Email Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Email,String)
            End If
            ' DateOn pair at 34 and 35, the delete's 13 and 14 shifted by 21.
            If (Original_DateOn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_DateOn.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_Descri Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Descri,String)
            End If
            If (Original_Amount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Amount.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_Payment Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Payment,String)
            End If
            If (Original_SubTotal.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_SubTotal.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_Charges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Charges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_Others.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Others.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_ETHCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_ETHCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_EFuelCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_EFuelCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_EMCharges.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_EMCharges.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            ' Example: the row was read with Taxes 10, and another user has since stored 12.
            ' Passing 10 here makes the WHERE fail, so the call writes nothing and returns 0.
            If (Original_Taxes.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Taxes.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_AmountDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_AmountDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_Deposit.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Deposit.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_Payments.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Payments.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            ' The last pair, at 62 and 63.
            If (Original_BalanceDue.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_BalanceDue.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            ' InvoiceID only feeds the reload SELECT. It is never written to the row.
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(InvoiceID,Decimal)
            ' Captured before opening, as in Delete(...).
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' ExecuteNonQuery needs the connection open.
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count is 0 when the original-value check fails. The reload SELECT does not
                ' change it.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Closes only a connection this call opened.
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Same as the full overload with the key reused. Original_InvoiceID is passed again as
        ''' InvoiceID, so the reload selects the row just updated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal AgreementNr As String, ByVal InvoiceNr As String, ByVal Billto As String, ByVal Address As String, ByVal Cell As String, ByVal Email As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Descri As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Deposit As Global.System.Nullable(Of Decimal), ByVal Payments As Global.System.Nullable(Of Decimal), ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceID As Decimal, ByVal Original_AgreementNr As String, ByVal Original_InvoiceNr As String, ByVal Original_Billto As String, ByVal Original_Address As String, ByVal Original_Cell As String, ByVal Original_Email As String, ByVal Original_DateOn As Global.System.Nullable(Of Date), ByVal Original_Descri As String, ByVal Original_Amount As Global.System.Nullable(Of Decimal), ByVal Original_Payment As String, ByVal Original_SubTotal As Global.System.Nullable(Of Decimal), ByVal Original_Charges As Global.System.Nullable(Of Decimal), ByVal Original_Others As Global.System.Nullable(Of Decimal), ByVal Original_ETHCharges As Global.System.Nullable(Of Decimal), ByVal Original_EFuelCharges As Global.System.Nullable(Of Decimal), ByVal Original_EMCharges As Global.System.Nullable(Of Decimal), ByVal Original_Taxes As Global.System.Nullable(Of Decimal), ByVal Original_AmountDue As Global.System.Nullable(Of Decimal), ByVal Original_Deposit As Global.System.Nullable(Of Decimal), ByVal Original_Payments As Global.System.Nullable(Of Decimal), ByVal Original_BalanceDue As Global.System.Nullable(Of Decimal)) As Integer
            ' Original_InvoiceID fills both index 21 and index 64. The SET list never writes
            ' InvoiceID, so after a successful update the row still carries that key, and the
            ' reload looks up the same row.
            Return Me.Update(AgreementNr, InvoiceNr, Billto, Address, Cell, Email, DateOn, Descri, Amount, Payment, SubTotal, Charges, Others, ETHCharges, EFuelCharges, EMCharges, Taxes, AmountDue, Deposit, Payments, BalanceDue, Original_InvoiceID, Original_AgreementNr, Original_InvoiceNr, Original_Billto, Original_Address, Original_Cell, Original_Email, Original_DateOn, Original_Descri, Original_Amount, Original_Payment, Original_SubTotal, Original_Charges, Original_Others, Original_ETHCharges, Original_EFuelCharges, Original_EMCharges, Original_Taxes, Original_AmountDue, Original_Deposit, Original_Payments, Original_BalanceDue, Original_InvoiceID)
        End Function
        
        ''' <summary>
        ''' Deletes by InvoiceID alone through slot 1, with no check of other columns. The result is
        ''' 0 when no such row exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, false)>  _
        Public Overloads Overridable Function DeleteQuery(ByVal Original_InvoiceID As Decimal) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            ' Decimal is a value type, so there is no Nothing case, and every call compares a real
            ' key.
            command.Parameters(0).Value = CType(Original_InvoiceID,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened here because ExecuteNonQuery will not open it.
                command.Connection.Open
            End If
            ' Declared outside the Try so it can be returned after the Finally block has closed
            ' the connection.
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' Closes only a connection this call opened, and runs after an exception too.
                    command.Connection.Close
                End If
            End Try
            ' Returned only after Finally has run, so the connection state is restored before the
            ' caller sees the count.
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Inserts through slot 7. The parameter order differs from Insert(...): Taxes to
        ''' BalanceDue come before the three E charge columns, and Payments is a string. No
        ''' InvoiceID is returned, and the result is the number of rows inserted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
        Public Overloads Overridable Function InsertQuery(ByVal AgreementNr As String, ByVal InvoiceNr As String, ByVal Billto As String, ByVal Address As String, ByVal Cell As String, ByVal Email As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Descri As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Deposit As Global.System.Nullable(Of Decimal), ByVal Payments As String, ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal)) As Integer
            ' Slot 7's indexes differ from the adapter's insert from index 13 on. This method
            ' writes Taxes, AmountDue, Deposit, Payments and BalanceDue before the E charges.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(7)
            If (AgreementNr Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AgreementNr,String)
            End If
            If (InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(InvoiceNr,String)
            End If
            If (Billto Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Billto,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Address,String)
            End If
            If (Cell Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Cell,String)
            End If
            If (Email Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Email,String)
            End If
            If (DateOn.HasValue = true) Then
                command.Parameters(6).Value = CType(DateOn.Value,Date)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Descri Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Descri,String)
            End If
            If (Amount.HasValue = true) Then
                command.Parameters(8).Value = CType(Amount.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Payment Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Payment,String)
            End If
            If (SubTotal.HasValue = true) Then
                command.Parameters(10).Value = CType(SubTotal.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Charges.HasValue = true) Then
                command.Parameters(11).Value = CType(Charges.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                command.Parameters(12).Value = CType(Others.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' Taxes goes to index 13, where Insert(...) puts ETHCharges.
            If (Taxes.HasValue = true) Then
                command.Parameters(13).Value = CType(Taxes.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(14).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Deposit.HasValue = true) Then
                command.Parameters(15).Value = CType(Deposit.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            ' Example: the text "12.50" becomes the amount 12.50 when the server converts it.
            ' Nothing stores NULL.
            If (Payments Is Nothing) Then
                command.Parameters(16).Value = Global.System.DBNull.Value
            Else
                command.Parameters(16).Value = CType(Payments,String)
            End If
            If (BalanceDue.HasValue = true) Then
                command.Parameters(17).Value = CType(BalanceDue.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' ETHCharges goes to index 18, after BalanceDue at 17.
            If (ETHCharges.HasValue = true) Then
                command.Parameters(18).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(19).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(20).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened here because ExecuteNonQuery needs an open connection.
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count covers the one inserted row. No identity is read back.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Records a payment through slot 8 on every row with that InvoiceNr. It adds to Payments
        ''' and AmountDue and subtracts from BalanceDue. Calling it twice records the amount twice.
        ''' The result is the number of rows changed, 0 when the number is unknown.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePayment(ByVal Payments As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 8. The amount goes to index 0 and the invoice number to index 1.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(8)
            ' A null amount is sent as DBNull. Arithmetic with NULL yields NULL, so Payments,
            ' BalanceDue and AmountDue of the matched rows would all become null.
            If (Payments.HasValue = true) Then
                ' A negative amount reverses a payment. p = -50 changes the three columns exactly
                ' as UpdatePaymentCancel with 50 does.
                command.Parameters(0).Value = CType(Payments.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' A null invoice number compares as unknown against every row, so nothing is updated.
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' Opened here because ExecuteNonQuery needs an open connection.
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count exceeds 1 when several rows share the invoice number.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Takes back a payment through slot 9, exactly undoing UpdatePayment for the same amount
        ''' and invoice number. Null handling is the same as in UpdatePayment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdatePaymentCancel(ByVal Payments As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 9, with the same two indexes as UpdatePayment.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(9)
            If (Payments.HasValue = true) Then
                ' Example: two rows sharing one invoice number both lose the amount. With Payments
                ' 100 and 60 and an amount of 50, they become 50 and 10.
                command.Parameters(0).Value = CType(Payments.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count is the number of rows sharing the invoice number, 0 when none does.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Overwrites every column but InvoiceID through slot 10, for all rows whose InvoiceNr
        ''' equals Original_InvoiceNr. There is no concurrency check, so edits made elsewhere since
        ''' the row was read are lost. Passing a different InvoiceNr renames the invoice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuery(ByVal AgreementNr As String, ByVal InvoiceNr As String, ByVal Billto As String, ByVal Address As String, ByVal Cell As String, ByVal Email As String, ByVal DateOn As Global.System.Nullable(Of Date), ByVal Descri As String, ByVal Amount As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal Deposit As Global.System.Nullable(Of Decimal), ByVal Payments As String, ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 10. The new values go to indexes 0 to 20 and the match value to 21.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(10)
            If (AgreementNr Is Nothing) Then
                command.Parameters(0).Value = Global.System.DBNull.Value
            Else
                command.Parameters(0).Value = CType(AgreementNr,String)
            End If
            ' Example: InvoiceNr "B2" with Original_InvoiceNr "B1" turns every row numbered B1
            ' into B2. Passing the same number for both keeps it.
            If (InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(InvoiceNr,String)
            End If
            If (Billto Is Nothing) Then
                command.Parameters(2).Value = Global.System.DBNull.Value
            Else
                command.Parameters(2).Value = CType(Billto,String)
            End If
            If (Address Is Nothing) Then
                command.Parameters(3).Value = Global.System.DBNull.Value
            Else
                command.Parameters(3).Value = CType(Address,String)
            End If
            If (Cell Is Nothing) Then
                command.Parameters(4).Value = Global.System.DBNull.Value
            Else
                command.Parameters(4).Value = CType(Cell,String)
            End If
            If (Email Is Nothing) Then
                command.Parameters(5).Value = Global.System.DBNull.Value
            Else
                command.Parameters(5).Value = CType(Email,String)
            End If
            If (DateOn.HasValue = true) Then
                command.Parameters(6).Value = CType(DateOn.Value,Date)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Descri Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Descri,String)
            End If
            If (Amount.HasValue = true) Then
                command.Parameters(8).Value = CType(Amount.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Payment Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Payment,String)
            End If
            If (SubTotal.HasValue = true) Then
                command.Parameters(10).Value = CType(SubTotal.Value,Decimal)
            Else
                command.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Charges.HasValue = true) Then
                command.Parameters(11).Value = CType(Charges.Value,Decimal)
            Else
                command.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                command.Parameters(12).Value = CType(Others.Value,Decimal)
            Else
                command.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                command.Parameters(13).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(14).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(15).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                command.Parameters(16).Value = CType(Taxes.Value,Decimal)
            Else
                command.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(17).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Deposit.HasValue = true) Then
                command.Parameters(18).Value = CType(Deposit.Value,Decimal)
            Else
                command.Parameters(18).Value = Global.System.DBNull.Value
            End If
            ' Payments here is a string that the server converts, unlike the Decimal Payments of
            ' Update(...).
            If (Payments Is Nothing) Then
                command.Parameters(19).Value = Global.System.DBNull.Value
            Else
                command.Parameters(19).Value = CType(Payments,String)
            End If
            If (BalanceDue.HasValue = true) Then
                command.Parameters(20).Value = CType(BalanceDue.Value,Decimal)
            Else
                command.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' A null Original_InvoiceNr matches no row, so nothing is overwritten.
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(21).Value = Global.System.DBNull.Value
            Else
                command.Parameters(21).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Every row with that number is overwritten, so the count can exceed 1.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Reverses Payments and BalanceDue through slot 11 and leaves AmountDue unchanged.
        ''' Payments 150, BalanceDue 250 and an amount of 50 become 100 and 300.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryCancel(ByVal Payments As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 11. The amount goes to index 0 and the invoice number to index 1.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(11)
            If (Payments.HasValue = true) Then
                ' A null amount turns Payments and BalanceDue of the matched rows into NULL, while
                ' AmountDue keeps its value.
                command.Parameters(0).Value = CType(Payments.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count is the number of rows with that invoice number.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Writes amounts, charges, taxes and balances through slot 12 to every invoice of the
        ''' agreement, not to a single invoice. The result is the number of invoices changed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryInvo(ByVal Amount As Global.System.Nullable(Of Decimal), ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal AmountDue As Global.System.Nullable(Of Decimal), ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal AgreementNr As String) As Integer
            ' Slot 12. The ten money values go to indexes 0 to 9 and the agreement number to 10.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(12)
            If (Amount.HasValue = true) Then
                command.Parameters(0).Value = CType(Amount.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (SubTotal.HasValue = true) Then
                command.Parameters(1).Value = CType(SubTotal.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Charges.HasValue = true) Then
                command.Parameters(2).Value = CType(Charges.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                command.Parameters(3).Value = CType(Others.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                command.Parameters(4).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(5).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(6).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                command.Parameters(7).Value = CType(Taxes.Value,Decimal)
            Else
                command.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AmountDue.HasValue = true) Then
                command.Parameters(8).Value = CType(AmountDue.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            ' BalanceDue at index 9 is the same for all invoices of the agreement.
            If (BalanceDue.HasValue = true) Then
                command.Parameters(9).Value = CType(BalanceDue.Value,Decimal)
            Else
                command.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' A null agreement number matches no row, so nothing changes.
            If (AgreementNr Is Nothing) Then
                command.Parameters(10).Value = Global.System.DBNull.Value
            Else
                command.Parameters(10).Value = CType(AgreementNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' Example: three invoices under one agreement all receive the same ten values, and
                ' the call returns 3.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Adds the amount to Payments through slot 13 and sets BalanceDue to 0, whatever amount is
        ''' passed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQueryPayment1(ByVal Payments As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 13. The amount goes to index 0 and the invoice number to 1.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(13)
            If (Payments.HasValue = true) Then
                ' A null amount sets Payments to NULL, because NULL plus a number is NULL, and
                ' BalanceDue still becomes 0.
                command.Parameters(0).Value = CType(Payments.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(1).Value = Global.System.DBNull.Value
            Else
                command.Parameters(1).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count is the number of rows with that invoice number, 0 when none matches.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Replaces charges, Taxes, SubTotal and Payment through slot 14. AmountDue and BalanceDue
        ''' keep their stored values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateQuerySubTotal(ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal Original_InvoiceNr As String) As Integer
            ' Slot 14. The values go to indexes 0 to 7 and the invoice number to 8.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(14)
            If (Charges.HasValue = true) Then
                command.Parameters(0).Value = CType(Charges.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                command.Parameters(1).Value = CType(Others.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                command.Parameters(2).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(3).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(4).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                command.Parameters(5).Value = CType(Taxes.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SubTotal.HasValue = true) Then
                command.Parameters(6).Value = CType(SubTotal.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            ' Payment is the text column, not the money total Payments.
            If (Payment Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Payment,String)
            End If
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(8).Value = Global.System.DBNull.Value
            Else
                command.Parameters(8).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count is the number of rows with that invoice number.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Same as UpdateQuerySubTotal, plus BalanceDue taken exactly as passed (slot 15).
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, false)>  _
        Public Overloads Overridable Function UpdateSubTotal1(ByVal Charges As Global.System.Nullable(Of Decimal), ByVal Others As Global.System.Nullable(Of Decimal), ByVal ETHCharges As Global.System.Nullable(Of Decimal), ByVal EFuelCharges As Global.System.Nullable(Of Decimal), ByVal EMCharges As Global.System.Nullable(Of Decimal), ByVal Taxes As Global.System.Nullable(Of Decimal), ByVal SubTotal As Global.System.Nullable(Of Decimal), ByVal Payment As String, ByVal BalanceDue As Global.System.Nullable(Of Decimal), ByVal Original_InvoiceNr As String) As Integer
            ' Slot 15. The first eight indexes match UpdateQuerySubTotal, then BalanceDue goes to
            ' 8 and the invoice number to 9.
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(15)
            If (Charges.HasValue = true) Then
                command.Parameters(0).Value = CType(Charges.Value,Decimal)
            Else
                command.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Others.HasValue = true) Then
                command.Parameters(1).Value = CType(Others.Value,Decimal)
            Else
                command.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (ETHCharges.HasValue = true) Then
                command.Parameters(2).Value = CType(ETHCharges.Value,Decimal)
            Else
                command.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (EFuelCharges.HasValue = true) Then
                command.Parameters(3).Value = CType(EFuelCharges.Value,Decimal)
            Else
                command.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (EMCharges.HasValue = true) Then
                command.Parameters(4).Value = CType(EMCharges.Value,Decimal)
            Else
                command.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Taxes.HasValue = true) Then
                command.Parameters(5).Value = CType(Taxes.Value,Decimal)
            Else
                command.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (SubTotal.HasValue = true) Then
                command.Parameters(6).Value = CType(SubTotal.Value,Decimal)
            Else
                command.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Payment Is Nothing) Then
                command.Parameters(7).Value = Global.System.DBNull.Value
            Else
                command.Parameters(7).Value = CType(Payment,String)
            End If
            ' Example: new charges summing to 500 with a BalanceDue of 300 store 300, whatever the
            ' other columns add up to.
            If (BalanceDue.HasValue = true) Then
                command.Parameters(8).Value = CType(BalanceDue.Value,Decimal)
            Else
                command.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_InvoiceNr Is Nothing) Then
                command.Parameters(9).Value = Global.System.DBNull.Value
            Else
                command.Parameters(9).Value = CType(Original_InvoiceNr,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                ' The count is the number of rows with that invoice number, 0 when none matches.
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            ' Returned after the Finally block has restored the connection state.
            Return returnValue
        End Function
    End Class
    
End Namespace
