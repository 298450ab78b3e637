' Presents rows of an HR dataset as typed objects: each column becomes a property that reads and
' writes through the DataRow indexer, using the DataColumn objects held by the row's owning table.
' The getters cast the stored object to the column's .NET type. An empty cell holds DBNull and
' cannot be cast, so reading it raises StrongTypingException. Paired IsXNull and SetXNull methods
' let callers test for that state and set it. The intended order is to test first and read only
' when the test is false. The event argument classes pair a typed row with the DataRowAction that
' was applied to it, so handlers receive both without casting.
Partial Public Class HRMSDataset
    Inherits DataSet
    
    Partial Public Class UserCRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed string view of the EmergencyResPhone cell. Both accessors index the row by the
        ''' DataColumn object taken from tableUserC rather than by column name, so there is no
        ''' per-call name lookup.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyResPhone() As String
            Get
                Try 
                    ' An empty cell holds DBNull, and CType cannot turn DBNull into a String, so
                    ' this line raises InvalidCastException for an empty cell instead of returning
                    ' Nothing or an empty string.
                    Return CType(Me(Me.tableUserC.EmergencyResPhoneColumn),String)
                Catch e As InvalidCastException
                    ' The original cast error is kept as the inner exception. The message names
                    ' both the column and the table, so a caller catching it can tell which field
                    ' was empty. Callers avoid this path by testing IsEmergencyResPhoneNull first.
                    Throw New StrongTypingException("The value for column 'EmergencyResPhone' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer applies the DataColumn's type and constraint
                ' checks and raises the table's column-change events. Because the property is
                ' typed String, the way to empty the cell is SetEmergencyResPhoneNull.
                Me(Me.tableUserC.EmergencyResPhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern for the mobile number. Any code that displays or binds this
        ''' value should branch on IsTelMobileNull, because the getter has no null-returning path.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelMobile() As String
            Get
                Try 
                    ' Worked case: a row added with only Name filled has DBNull here. The cast
                    ' fails, and the caller gets a StrongTypingException whose message mentions
                    ' 'TelMobile' and 'UserC'.
                    Return CType(Me(Me.tableUserC.TelMobileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TelMobile' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.TelMobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String accessor for the emergency mobile column. It works the same way as
        ''' EmergencyResPhone, and the two columns are independent, so either may be empty while the
        ''' other is set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserC.EmergencyMobileColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EmergencyMobile' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.EmergencyMobileColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Remarks is stored as plain text and returned unchanged. No trimming or length check
        ''' happens here, so any limits come from the column definition when the setter runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Remarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserC.RemarksColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Remarks' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.RemarksColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Branch is read and written as text, with no lookup against any list of branches in this
        ''' accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Branch() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserC.BranchColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Branch' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.BranchColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case spelling follows the column name exactly, and the paired methods follow
        ''' it too: IscontactPersonNull and SetcontactPersonNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property contactPerson() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserC.contactPersonColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'contactPerson' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.contactPersonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TicketEligi is typed String, so the getter returns the stored text without parsing it
        ''' into a number or flag. Any interpretation of its content is left to the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TicketEligi() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserC.TicketEligiColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'TicketEligi' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserC.TicketEligiColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal accessor for times. Unboxing DBNull into a Decimal fails, so an empty cell
        ''' raises StrongTypingException rather than yielding 0. A stored 0 and an empty cell
        ''' therefore stay distinguishable only through IstimesNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property times() As Decimal
            Get
                Try 
                    ' Example: a cell holding 1.5 returns 1.5D. A cell holding DBNull throws
                    ' InvalidCastException here, and the catch below turns it into the typed
                    ' error.
                    Return CType(Me(Me.tableUserC.timesColumn),Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'times' in table 'UserC' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Decimal is boxed into the row. Reading it back returns the same value unless
                ' the column's own type converts it on assignment.
                Me(Me.tableUserC.timesColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableUserC.NameColumn)
        End Function
        
        ''' <summary>
        ''' System.Convert.DBNull is the DBNull.Value singleton. Assigning it is the only way the
        ''' typed API can empty a column, since the typed properties cannot carry DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableUserC.NameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableUserC.StatusColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableUserC.StatusColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The method name keeps the column name Joined_Dat exactly as spelled.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJoined_DatNull() As Boolean
            Return Me.IsNull(Me.tableUserC.Joined_DatColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJoined_DatNull()
            ' Writing DBNull goes through the same indexer as a normal set, so it raises the same
            ' column-change events as any other edit.
            Me(Me.tableUserC.Joined_DatColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSponserNull() As Boolean
            Return Me.IsNull(Me.tableUserC.SponserColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSponserNull()
            Me(Me.tableUserC.SponserColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableUserC.DepartmentColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableUserC.DepartmentColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProfessionNull() As Boolean
            Return Me.IsNull(Me.tableUserC.ProfessionColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProfessionNull()
            Me(Me.tableUserC.ProfessionColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNationalityNull() As Boolean
            Return Me.IsNull(Me.tableUserC.NationalityColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNationalityNull()
            Me(Me.tableUserC.NationalityColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The method name mirrors the column name BrthPalce character for character. A search for
        ''' the property by its expected spelling will not find it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBrthPalceNull() As Boolean
            Return Me.IsNull(Me.tableUserC.BrthPalceColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBrthPalceNull()
            Me(Me.tableUserC.BrthPalceColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tableUserC.BirthDateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthDateNull()
            Me(Me.tableUserC.BirthDateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLocalAddressNull() As Boolean
            Return Me.IsNull(Me.tableUserC.LocalAddressColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLocalAddressNull()
            Me(Me.tableUserC.LocalAddressColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermanentAddressNull() As Boolean
            Return Me.IsNull(Me.tableUserC.PermanentAddressColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermanentAddressNull()
            Me(Me.tableUserC.PermanentAddressColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableUserC.TelColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableUserC.TelColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Intended guard before reading EmergencyResPhone: read the property only when this
        ''' returns False. Otherwise the getter throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyResPhoneNull() As Boolean
            Return Me.IsNull(Me.tableUserC.EmergencyResPhoneColumn)
        End Function
        
        ''' <summary>
        ''' Clears the cell so that IsEmergencyResPhoneNull then returns True and the getter throws
        ''' until a new string is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyResPhoneNull()
            Me(Me.tableUserC.EmergencyResPhoneColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelMobileNull() As Boolean
            ' A blank mobile number counts as DBNull only if DBNull was stored. An empty string
            ' stored through the setter makes this return False.
            Return Me.IsNull(Me.tableUserC.TelMobileColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelMobileNull()
            Me(Me.tableUserC.TelMobileColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyMobileNull() As Boolean
            Return Me.IsNull(Me.tableUserC.EmergencyMobileColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyMobileNull()
            Me(Me.tableUserC.EmergencyMobileColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksNull() As Boolean
            Return Me.IsNull(Me.tableUserC.RemarksColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksNull()
            Me(Me.tableUserC.RemarksColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBranchNull() As Boolean
            ' Test for the branch column. Code that groups or filters rows by Branch must handle
            ' rows where this is True separately, because reading Branch on them throws.
            Return Me.IsNull(Me.tableUserC.BranchColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBranchNull()
            Me(Me.tableUserC.BranchColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscontactPersonNull() As Boolean
            Return Me.IsNull(Me.tableUserC.contactPersonColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcontactPersonNull()
            Me(Me.tableUserC.contactPersonColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTicketEligiNull() As Boolean
            Return Me.IsNull(Me.tableUserC.TicketEligiColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTicketEligiNull()
            Me(Me.tableUserC.TicketEligiColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the numeric times column this is the only way to tell an empty cell from a stored
        ''' zero. The getter throws on empty and returns 0D for a real zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstimesNull() As Boolean
            Return Me.IsNull(Me.tableUserC.timesColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettimesNull()
            ' After this call IstimesNull returns True, and reading times raises
            ' StrongTypingException until a Decimal is assigned again.
            Me(Me.tableUserC.timesColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SalAdvRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, set once in the constructor. Every accessor below
        ''' takes its DataColumn objects from here.
        ''' </summary>
        Private tableSalAdv As SalAdvDataTable
        
        ''' <summary>
        ''' Only code in the same assembly can call this constructor. Rows come from a
        ''' DataRowBuilder supplied by the table's row-creation path rather than being built
        ''' directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table;
            ' Me.Table is only meaningful after this call.
            MyBase.New(rb)
            ' Casts the owning table once, so the accessors use its typed column properties. If
            ' the row belongs to any table other than a SalAdvDataTable, this cast throws and the
            ' row is not constructed.
            Me.tableSalAdv = CType(Me.Table,SalAdvDataTable)
        End Sub
        
        ''' <summary>
        ''' String accessor for the employee identifier. Like the others, it throws
        ''' StrongTypingException on DBNull, so IsEmply_IDNull must be checked on rows where the ID
        ''' may be missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emply_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.Emply_IDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Emply_ID' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.Emply_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Name belongs to SalAdv and reads through tableSalAdv. It is a separate column from
        ''' UserCRow's Name, even though the accessor pattern is the same.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.NameColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Name' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.NameColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Department() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.DepartmentColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Department' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.DepartmentColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for Basic. Example: a stored 2500.0 returns 2500.0. An empty cell throws
        ''' instead of returning 0, so totals over many rows need IsBasicNull checks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Basic() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.BasicColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Basic' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.BasicColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor. Unboxing DBNull into a Date fails, so an empty Sal_Date raises
        ''' StrongTypingException rather than returning Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sal_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.Sal_DateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Sal_Date' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.Sal_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second date column of the row, read and written independently of Sal_Date. Nothing here
        ''' compares the two dates or orders them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Curr_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSalAdv.Curr_DateColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Curr_Date' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.Curr_DateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Double accessor for Amount. Nothing here relates Amount to Basic, such as capping one by
        ''' the other, so any such rule has to be enforced by the caller.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Double
            Get
                Try 
                    ' A stored Double unboxes directly. Example: 750.25 returns 750.25, while
                    ' DBNull falls into the catch below.
                    Return CType(Me(Me.tableSalAdv.AmountColumn),Double)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'Amount' in table 'SalAdv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalAdv.AmountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for Emply_ID. It returns True only when the cell holds DBNull; an empty string
        ''' stored through the setter returns False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmply_IDNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.Emply_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmply_IDNull()
            Me(Me.tableSalAdv.Emply_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.NameColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableSalAdv.NameColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepartmentNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.DepartmentColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepartmentNull()
            Me(Me.tableSalAdv.DepartmentColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets a caller tell an unrecorded Basic from a recorded 0.0. The Double getter cannot
        ''' make that distinction because it throws on empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBasicNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.BasicColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBasicNull()
            Me(Me.tableSalAdv.BasicColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading Sal_Date. DBNull is the only "no date" state the row supports,
        ''' since the Date getter has no sentinel value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSal_DateNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.Sal_DateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSal_DateNull()
            Me(Me.tableSalAdv.Sal_DateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurr_DateNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.Curr_DateColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurr_DateNull()
            Me(Me.tableSalAdv.Curr_DateColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountNull() As Boolean
            Return Me.IsNull(Me.tableSalAdv.AmountColumn)
        End Function
        
        ''' <summary>
        ''' Empties Amount. A following read of Amount throws until a Double is stored again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountNull()
            Me(Me.tableSalAdv.AmountColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class jobDescriptionRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row the change applies to. It is set only in the constructor and exposed read-only
        ''' through Row.
        ''' </summary>
        Private eventRow As jobDescriptionRow
        
        ''' <summary>
        ''' The kind of change applied to the row, such as an add, change or delete, as a
        ''' DataRowAction value.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, without validation, so a Nothing row is passed through
        ''' unchanged to handlers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As jobDescriptionRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Handlers use this typed row directly instead of casting a general DataRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As jobDescriptionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers branch on this value. For a delete action, reading the row's current column
        ''' values can fail, so they should look at the action before touching the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JobDescriptionDetailsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed row for JobDescriptionDetails changes. It is fixed at construction because no
        ''' setter exists.
        ''' </summary>
        Private eventRow As JobDescriptionDetailsRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As JobDescriptionDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As JobDescriptionDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AppraisalRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the AppraisalRow that changed. Because the field is private with only a getter,
        ''' handlers cannot swap the row.
        ''' </summary>
        Private eventRow As AppraisalRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As AppraisalRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As AppraisalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SalPross2RowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed SalPross2Row reference for change handlers, kept for the life of this argument
        ''' object.
        ''' </summary>
        Private eventRow As SalPross2Row
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SalPross2Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SalPross2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class JobsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed JobsRow for change notifications; it is only ever assigned in the constructor.
        ''' </summary>
        Private eventRow As JobsRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As JobsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As JobsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PerformanceReportingDetailsRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row reference for PerformanceReportingDetails change events; handlers get it back
        ''' through Row already typed.
        ''' </summary>
        Private eventRow As PerformanceReportingDetailsRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PerformanceReportingDetailsRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PerformanceReportingDetailsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CostingRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the CostingRow the change concerns, typed so handlers skip casting.
        ''' </summary>
        Private eventRow As CostingRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CostingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CostingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EarningRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed EarningRow for the change being reported; it is assigned once and then read only.
        ''' </summary>
        Private eventRow As EarningRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EarningRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EarningRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SalPross1RowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Typed SalPross1Row carried to change handlers.
        ''' </summary>
        Private eventRow As SalPross1Row
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SalPross1Row, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SalPross1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class companyRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The companyRow whose change is being reported; the lower-case type name is used as
        ''' declared.
        ''' </summary>
        Private eventRow As companyRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As companyRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As companyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class companyLogoRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The companyLogoRow whose change is being reported, kept for Row to return.
        ''' </summary>
        Private eventRow As companyLogoRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As companyLogoRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As companyLogoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TrainingRowChangeEvent
        Inherits EventArgs
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TrainingRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
End Class
