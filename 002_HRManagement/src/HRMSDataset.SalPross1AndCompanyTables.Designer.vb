Option Strict Off
Option Explicit On

Partial Public Class HRMSDataset
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class SalPross1DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DedTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDedTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OpeningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpening
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClosingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SalPross1Row
            Get
                Return CType(Me.Rows(index),SalPross1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddSalPross1Row(ByVal row As SalPross1Row)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddSalPross1Row(ByVal Emply_ID As String, ByVal Name As String, ByVal Branch As String, ByVal Department As String, ByVal Profession As String, ByVal Basic As String, ByVal Housing As String, ByVal Food As String, ByVal Conveyance As String, ByVal OTher As String, ByVal SalaryDate As Date, ByVal Present As String, ByVal LeaveWOPay As String, ByVal LeaveWPay As String, ByVal SickLeave As String, ByVal AnnualLeave As String, ByVal Holiday As String, ByVal AddBasic As String, ByVal AddHousing As String, ByVal AddTransport As String, ByVal AddFuel As String, ByVal AddOthers As String, ByVal AddTotal As String, ByVal Loan As String, ByVal Telephone As String, ByVal SalaryAdvance As String, ByVal Others As String, ByVal DedTotal As String, ByVal OTHours As String, ByVal OTRate As String, ByVal Amount As String, ByVal Bonus As String, ByVal Commision As String, ByVal NetPay As String, ByVal Opening As String, ByVal Taken As String, ByVal Paid As String, ByVal Closing As String) As SalPross1Row
            Dim rowSalPross1Row As SalPross1Row = CType(Me.NewRow,SalPross1Row)
            Dim columnValuesArray() As Object = New Object() {Emply_ID, Name, Branch, Department, Profession, Basic, Housing, Food, Conveyance, OTher, SalaryDate, Present, LeaveWOPay, LeaveWPay, SickLeave, AnnualLeave, Holiday, AddBasic, AddHousing, AddTransport, AddFuel, AddOthers, AddTotal, Loan, Telephone, SalaryAdvance, Others, DedTotal, OTHours, OTRate, Amount, Bonus, Commision, NetPay, Opening, Taken, Paid, Closing}
            rowSalPross1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSalPross1Row)
            Return rowSalPross1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SalPross1DataTable = CType(MyBase.Clone,SalPross1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SalPross1DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmply_ID = MyBase.Columns("Emply_ID")
            Me.columnName = MyBase.Columns("Name")
            Me.columnBranch = MyBase.Columns("Branch")
            Me.columnDepartment = MyBase.Columns("Department")
            Me.columnProfession = MyBase.Columns("Profession")
            Me.columnBasic = MyBase.Columns("Basic")
            Me.columnHousing = MyBase.Columns("Housing")
            Me.columnFood = MyBase.Columns("Food")
            Me.columnConveyance = MyBase.Columns("Conveyance")
            Me.columnOTher = MyBase.Columns("OTher")
            Me.columnSalaryDate = MyBase.Columns("SalaryDate")
            Me.columnPresent = MyBase.Columns("Present")
            Me.columnLeaveWOPay = MyBase.Columns("LeaveWOPay")
            Me.columnLeaveWPay = MyBase.Columns("LeaveWPay")
            Me.columnSickLeave = MyBase.Columns("SickLeave")
            Me.columnAnnualLeave = MyBase.Columns("AnnualLeave")
            Me.columnHoliday = MyBase.Columns("Holiday")
            Me.columnAddBasic = MyBase.Columns("AddBasic")
            Me.columnAddHousing = MyBase.Columns("AddHousing")
            Me.columnAddTransport = MyBase.Columns("AddTransport")
            Me.columnAddFuel = MyBase.Columns("AddFuel")
            Me.columnAddOthers = MyBase.Columns("AddOthers")
            Me.columnAddTotal = MyBase.Columns("AddTotal")
            Me.columnLoan = MyBase.Columns("Loan")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnSalaryAdvance = MyBase.Columns("SalaryAdvance")
            Me.columnOthers = MyBase.Columns("Others")
            Me.columnDedTotal = MyBase.Columns("DedTotal")
            Me.columnOTHours = MyBase.Columns("OTHours")
            Me.columnOTRate = MyBase.Columns("OTRate")
            Me.columnAmount = MyBase.Columns("Amount")
            Me.columnBonus = MyBase.Columns("Bonus")
            Me.columnCommision = MyBase.Columns("Commision")
            Me.columnNetPay = MyBase.Columns("NetPay")
            Me.columnOpening = MyBase.Columns("Opening")
            Me.columnTaken = MyBase.Columns("Taken")
            Me.columnPaid = MyBase.Columns("Paid")
            Me.columnClosing = MyBase.Columns("Closing")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmply_ID = New Global.System.Data.DataColumn("Emply_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmply_ID)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnBranch = New Global.System.Data.DataColumn("Branch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBranch)
            Me.columnDepartment = New Global.System.Data.DataColumn("Department", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartment)
            Me.columnProfession = New Global.System.Data.DataColumn("Profession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfession)
            Me.columnBasic = New Global.System.Data.DataColumn("Basic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasic)
            Me.columnHousing = New Global.System.Data.DataColumn("Housing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHousing)
            Me.columnFood = New Global.System.Data.DataColumn("Food", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFood)
            Me.columnConveyance = New Global.System.Data.DataColumn("Conveyance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConveyance)
            Me.columnOTher = New Global.System.Data.DataColumn("OTher", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTher)
            Me.columnSalaryDate = New Global.System.Data.DataColumn("SalaryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryDate)
            Me.columnPresent = New Global.System.Data.DataColumn("Present", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPresent)
            Me.columnLeaveWOPay = New Global.System.Data.DataColumn("LeaveWOPay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveWOPay)
            Me.columnLeaveWPay = New Global.System.Data.DataColumn("LeaveWPay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveWPay)
            Me.columnSickLeave = New Global.System.Data.DataColumn("SickLeave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSickLeave)
            Me.columnAnnualLeave = New Global.System.Data.DataColumn("AnnualLeave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnualLeave)
            Me.columnHoliday = New Global.System.Data.DataColumn("Holiday", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoliday)
            Me.columnAddBasic = New Global.System.Data.DataColumn("AddBasic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddBasic)
            Me.columnAddHousing = New Global.System.Data.DataColumn("AddHousing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddHousing)
            Me.columnAddTransport = New Global.System.Data.DataColumn("AddTransport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddTransport)
            Me.columnAddFuel = New Global.System.Data.DataColumn("AddFuel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddFuel)
            Me.columnAddOthers = New Global.System.Data.DataColumn("AddOthers", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddOthers)
            Me.columnAddTotal = New Global.System.Data.DataColumn("AddTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddTotal)
            Me.columnLoan = New Global.System.Data.DataColumn("Loan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoan)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnSalaryAdvance = New Global.System.Data.DataColumn("SalaryAdvance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalaryAdvance)
            Me.columnOthers = New Global.System.Data.DataColumn("Others", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOthers)
            Me.columnDedTotal = New Global.System.Data.DataColumn("DedTotal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDedTotal)
            Me.columnOTHours = New Global.System.Data.DataColumn("OTHours", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHours)
            Me.columnOTRate = New Global.System.Data.DataColumn("OTRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTRate)
            Me.columnAmount = New Global.System.Data.DataColumn("Amount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmount)
            Me.columnBonus = New Global.System.Data.DataColumn("Bonus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonus)
            Me.columnCommision = New Global.System.Data.DataColumn("Commision", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommision)
            Me.columnNetPay = New Global.System.Data.DataColumn("NetPay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNetPay)
            Me.columnOpening = New Global.System.Data.DataColumn("Opening", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpening)
            Me.columnTaken = New Global.System.Data.DataColumn("Taken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaken)
            Me.columnPaid = New Global.System.Data.DataColumn("Paid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaid)
            Me.columnClosing = New Global.System.Data.DataColumn("Closing", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosing)
            Me.columnEmply_ID.MaxLength = 50
            Me.columnName.MaxLength = 50
            Me.columnBranch.MaxLength = 50
            Me.columnDepartment.MaxLength = 50
            Me.columnProfession.MaxLength = 50
            Me.columnBasic.MaxLength = 50
            Me.columnHousing.MaxLength = 50
            Me.columnFood.MaxLength = 50
            Me.columnConveyance.MaxLength = 50
            Me.columnOTher.MaxLength = 50
            Me.columnPresent.MaxLength = 50
            Me.columnLeaveWOPay.MaxLength = 50
            Me.columnLeaveWPay.MaxLength = 50
            Me.columnSickLeave.MaxLength = 50
            Me.columnAnnualLeave.MaxLength = 50
            Me.columnHoliday.MaxLength = 50
            Me.columnAddBasic.MaxLength = 50
            Me.columnAddHousing.MaxLength = 50
            Me.columnAddTransport.MaxLength = 50
            Me.columnAddFuel.MaxLength = 50
            Me.columnAddOthers.MaxLength = 50
            Me.columnAddTotal.MaxLength = 50
            Me.columnLoan.MaxLength = 50
            Me.columnTelephone.MaxLength = 50
            Me.columnSalaryAdvance.MaxLength = 50
            Me.columnOthers.MaxLength = 50
            Me.columnDedTotal.MaxLength = 50
            Me.columnOTHours.MaxLength = 50
            Me.columnOTRate.MaxLength = 50
            Me.columnAmount.MaxLength = 50
            Me.columnBonus.MaxLength = 50
            Me.columnCommision.MaxLength = 50
            Me.columnNetPay.MaxLength = 50
            Me.columnOpening.MaxLength = 50
            Me.columnTaken.MaxLength = 50
            Me.columnPaid.MaxLength = 50
            Me.columnClosing.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSalPross1Row() As SalPross1Row
            Return CType(Me.NewRow,SalPross1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SalPross1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SalPross1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SalPross1RowChangedEvent) Is Nothing) Then
                RaiseEvent SalPross1RowChanged(Me, New SalPross1RowChangeEvent(CType(e.Row,SalPross1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SalPross1RowChangingEvent) Is Nothing) Then
                RaiseEvent SalPross1RowChanging(Me, New SalPross1RowChangeEvent(CType(e.Row,SalPross1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SalPross1RowDeletedEvent) Is Nothing) Then
                RaiseEvent SalPross1RowDeleted(Me, New SalPross1RowChangeEvent(CType(e.Row,SalPross1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SalPross1RowDeletingEvent) Is Nothing) Then
                RaiseEvent SalPross1RowDeleting(Me, New SalPross1RowChangeEvent(CType(e.Row,SalPross1Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSalPross1Row(ByVal row As SalPross1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As HRMSDataset = New HRMSDataset
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SalPross1DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class companyDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCompanyName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "company"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As companyRow
            Get
                Return CType(Me.Rows(index),companyRow)
            End Get
        End Property
        
        Public Event companyRowChanging As companyRowChangeEventHandler
        
        Public Event companyRowChanged As companyRowChangeEventHandler
        
        Public Event companyRowDeleting As companyRowChangeEventHandler
        
        Public Event companyRowDeleted As companyRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Sub AddcompanyRow(ByVal row As companyRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
        Public Overloads Function AddcompanyRow(ByVal CompanyName As String) As companyRow
            Dim rowcompanyRow As companyRow = CType(Me.NewRow,companyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CompanyName}
            rowcompanyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcompanyRow)
            Return rowcompanyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As companyDataTable = CType(MyBase.Clone,companyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New companyDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnCompanyName = MyBase.Columns("CompanyName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnCompanyName = New Global.System.Data.DataColumn("CompanyName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyName)
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnCompanyName.MaxLength = 750
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcompanyRow() As companyRow
            Return CType(Me.NewRow,companyRow)
        End Function
        
    End Class
    
End Class
