'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("HRMSDataset"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class HRMSDataset
    Inherits Global.System.Data.DataSet
    
    Private tablejobDescription As jobDescriptionDataTable
    
    Private tableJobDescriptionDetails As JobDescriptionDetailsDataTable
    
    Private tableAppraisal As AppraisalDataTable
    
    Private tableSalPross2 As SalPross2DataTable
    
    Private tableJobs As JobsDataTable
    
    Private tablePerformanceReportingDetails As PerformanceReportingDetailsDataTable
    
    Private tableCosting As CostingDataTable
    
    Private tableEarning As EarningDataTable
    
    Private tableSalPross1 As SalPross1DataTable
    
    Private tablecompany As companyDataTable
    
    Private tablecompanyLogo As companyLogoDataTable
    
    Private tableTraining As TrainingDataTable
    
    Private tableTrainingAttendance As TrainingAttendanceDataTable
    
    Private tableUserC As UserCDataTable
    
    Private tableSalAdv As SalAdvDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("jobDescription")) Is Nothing) Then
                MyBase.Tables.Add(New jobDescriptionDataTable(ds.Tables("jobDescription")))
            End If
            If (Not (ds.Tables("JobDescriptionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New JobDescriptionDetailsDataTable(ds.Tables("JobDescriptionDetails")))
            End If
            If (Not (ds.Tables("Appraisal")) Is Nothing) Then
                MyBase.Tables.Add(New AppraisalDataTable(ds.Tables("Appraisal")))
            End If
            If (Not (ds.Tables("SalPross2")) Is Nothing) Then
                MyBase.Tables.Add(New SalPross2DataTable(ds.Tables("SalPross2")))
            End If
            If (Not (ds.Tables("Jobs")) Is Nothing) Then
                MyBase.Tables.Add(New JobsDataTable(ds.Tables("Jobs")))
            End If
            If (Not (ds.Tables("PerformanceReportingDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PerformanceReportingDetailsDataTable(ds.Tables("PerformanceReportingDetails")))
            End If
            If (Not (ds.Tables("Costing")) Is Nothing) Then
                MyBase.Tables.Add(New CostingDataTable(ds.Tables("Costing")))
            End If
            If (Not (ds.Tables("Earning")) Is Nothing) Then
                MyBase.Tables.Add(New EarningDataTable(ds.Tables("Earning")))
            End If
            If (Not (ds.Tables("SalPross1")) Is Nothing) Then
                MyBase.Tables.Add(New SalPross1DataTable(ds.Tables("SalPross1")))
            End If
            If (Not (ds.Tables("company")) Is Nothing) Then
                MyBase.Tables.Add(New companyDataTable(ds.Tables("company")))
            End If
            If (Not (ds.Tables("companyLogo")) Is Nothing) Then
                MyBase.Tables.Add(New companyLogoDataTable(ds.Tables("companyLogo")))
            End If
            If (Not (ds.Tables("Training")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDataTable(ds.Tables("Training")))
            End If
            If (Not (ds.Tables("TrainingAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingAttendanceDataTable(ds.Tables("TrainingAttendance")))
            End If
            If (Not (ds.Tables("UserC")) Is Nothing) Then
                MyBase.Tables.Add(New UserCDataTable(ds.Tables("UserC")))
            End If
            If (Not (ds.Tables("SalAdv")) Is Nothing) Then
                MyBase.Tables.Add(New SalAdvDataTable(ds.Tables("SalAdv")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property jobDescription() As jobDescriptionDataTable
        Get
            Return Me.tablejobDescription
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobDescriptionDetails() As JobDescriptionDetailsDataTable
        Get
            Return Me.tableJobDescriptionDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appraisal() As AppraisalDataTable
        Get
            Return Me.tableAppraisal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalPross2() As SalPross2DataTable
        Get
            Return Me.tableSalPross2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Jobs() As JobsDataTable
        Get
            Return Me.tableJobs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerformanceReportingDetails() As PerformanceReportingDetailsDataTable
        Get
            Return Me.tablePerformanceReportingDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Costing() As CostingDataTable
        Get
            Return Me.tableCosting
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Earning() As EarningDataTable
        Get
            Return Me.tableEarning
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalPross1() As SalPross1DataTable
        Get
            Return Me.tableSalPross1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property company() As companyDataTable
        Get
            Return Me.tablecompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property companyLogo() As companyLogoDataTable
        Get
            Return Me.tablecompanyLogo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Training() As TrainingDataTable
        Get
            Return Me.tableTraining
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrainingAttendance() As TrainingAttendanceDataTable
        Get
            Return Me.tableTrainingAttendance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserC() As UserCDataTable
        Get
            Return Me.tableUserC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SalAdv() As SalAdvDataTable
        Get
            Return Me.tableSalAdv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As HRMSDataset = CType(MyBase.Clone,HRMSDataset)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("jobDescription")) Is Nothing) Then
                MyBase.Tables.Add(New jobDescriptionDataTable(ds.Tables("jobDescription")))
            End If
            If (Not (ds.Tables("JobDescriptionDetails")) Is Nothing) Then
                MyBase.Tables.Add(New JobDescriptionDetailsDataTable(ds.Tables("JobDescriptionDetails")))
            End If
            If (Not (ds.Tables("Appraisal")) Is Nothing) Then
                MyBase.Tables.Add(New AppraisalDataTable(ds.Tables("Appraisal")))
            End If
            If (Not (ds.Tables("SalPross2")) Is Nothing) Then
                MyBase.Tables.Add(New SalPross2DataTable(ds.Tables("SalPross2")))
            End If
            If (Not (ds.Tables("Jobs")) Is Nothing) Then
                MyBase.Tables.Add(New JobsDataTable(ds.Tables("Jobs")))
            End If
            If (Not (ds.Tables("PerformanceReportingDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PerformanceReportingDetailsDataTable(ds.Tables("PerformanceReportingDetails")))
            End If
            If (Not (ds.Tables("Costing")) Is Nothing) Then
                MyBase.Tables.Add(New CostingDataTable(ds.Tables("Costing")))
            End If
            If (Not (ds.Tables("Earning")) Is Nothing) Then
                MyBase.Tables.Add(New EarningDataTable(ds.Tables("Earning")))
            End If
            If (Not (ds.Tables("SalPross1")) Is Nothing) Then
                MyBase.Tables.Add(New SalPross1DataTable(ds.Tables("SalPross1")))
            End If
            If (Not (ds.Tables("company")) Is Nothing) Then
                MyBase.Tables.Add(New companyDataTable(ds.Tables("company")))
            End If
            If (Not (ds.Tables("companyLogo")) Is Nothing) Then
                MyBase.Tables.Add(New companyLogoDataTable(ds.Tables("companyLogo")))
            End If
            If (Not (ds.Tables("Training")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingDataTable(ds.Tables("Training")))
            End If
            If (Not (ds.Tables("TrainingAttendance")) Is Nothing) Then
                MyBase.Tables.Add(New TrainingAttendanceDataTable(ds.Tables("TrainingAttendance")))
            End If
            If (Not (ds.Tables("UserC")) Is Nothing) Then
                MyBase.Tables.Add(New UserCDataTable(ds.Tables("UserC")))
            End If
            If (Not (ds.Tables("SalAdv")) Is Nothing) Then
                MyBase.Tables.Add(New SalAdvDataTable(ds.Tables("SalAdv")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablejobDescription = CType(MyBase.Tables("jobDescription"),jobDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablejobDescription) Is Nothing) Then
                Me.tablejobDescription.InitVars
            End If
        End If
        Me.tableJobDescriptionDetails = CType(MyBase.Tables("JobDescriptionDetails"),JobDescriptionDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobDescriptionDetails) Is Nothing) Then
                Me.tableJobDescriptionDetails.InitVars
            End If
        End If
        Me.tableAppraisal = CType(MyBase.Tables("Appraisal"),AppraisalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppraisal) Is Nothing) Then
                Me.tableAppraisal.InitVars
            End If
        End If
        Me.tableSalPross2 = CType(MyBase.Tables("SalPross2"),SalPross2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalPross2) Is Nothing) Then
                Me.tableSalPross2.InitVars
            End If
        End If
        Me.tableJobs = CType(MyBase.Tables("Jobs"),JobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobs) Is Nothing) Then
                Me.tableJobs.InitVars
            End If
        End If
        Me.tablePerformanceReportingDetails = CType(MyBase.Tables("PerformanceReportingDetails"),PerformanceReportingDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerformanceReportingDetails) Is Nothing) Then
                Me.tablePerformanceReportingDetails.InitVars
            End If
        End If
        Me.tableCosting = CType(MyBase.Tables("Costing"),CostingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCosting) Is Nothing) Then
                Me.tableCosting.InitVars
            End If
        End If
        Me.tableEarning = CType(MyBase.Tables("Earning"),EarningDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEarning) Is Nothing) Then
                Me.tableEarning.InitVars
            End If
        End If
        Me.tableSalPross1 = CType(MyBase.Tables("SalPross1"),SalPross1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalPross1) Is Nothing) Then
                Me.tableSalPross1.InitVars
            End If
        End If
        Me.tablecompany = CType(MyBase.Tables("company"),companyDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompany) Is Nothing) Then
                Me.tablecompany.InitVars
            End If
        End If
        Me.tablecompanyLogo = CType(MyBase.Tables("companyLogo"),companyLogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecompanyLogo) Is Nothing) Then
                Me.tablecompanyLogo.InitVars
            End If
        End If
        Me.tableTraining = CType(MyBase.Tables("Training"),TrainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraining) Is Nothing) Then
                Me.tableTraining.InitVars
            End If
        End If
        Me.tableTrainingAttendance = CType(MyBase.Tables("TrainingAttendance"),TrainingAttendanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrainingAttendance) Is Nothing) Then
                Me.tableTrainingAttendance.InitVars
            End If
        End If
        Me.tableUserC = CType(MyBase.Tables("UserC"),UserCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserC) Is Nothing) Then
                Me.tableUserC.InitVars
            End If
        End If
        Me.tableSalAdv = CType(MyBase.Tables("SalAdv"),SalAdvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalAdv) Is Nothing) Then
                Me.tableSalAdv.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "HRMSDataset"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/HRMSDataset.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablejobDescription = New jobDescriptionDataTable()
        MyBase.Tables.Add(Me.tablejobDescription)
        Me.tableJobDescriptionDetails = New JobDescriptionDetailsDataTable()
        MyBase.Tables.Add(Me.tableJobDescriptionDetails)
        Me.tableAppraisal = New AppraisalDataTable()
        MyBase.Tables.Add(Me.tableAppraisal)
        Me.tableSalPross2 = New SalPross2DataTable()
        MyBase.Tables.Add(Me.tableSalPross2)
        Me.tableJobs = New JobsDataTable()
        MyBase.Tables.Add(Me.tableJobs)
        Me.tablePerformanceReportingDetails = New PerformanceReportingDetailsDataTable()
        MyBase.Tables.Add(Me.tablePerformanceReportingDetails)
        Me.tableCosting = New CostingDataTable()
        MyBase.Tables.Add(Me.tableCosting)
        Me.tableEarning = New EarningDataTable()
        MyBase.Tables.Add(Me.tableEarning)
        Me.tableSalPross1 = New SalPross1DataTable()
        MyBase.Tables.Add(Me.tableSalPross1)
        Me.tablecompany = New companyDataTable()
        MyBase.Tables.Add(Me.tablecompany)
        Me.tablecompanyLogo = New companyLogoDataTable()
        MyBase.Tables.Add(Me.tablecompanyLogo)
        Me.tableTraining = New TrainingDataTable()
        MyBase.Tables.Add(Me.tableTraining)
        Me.tableTrainingAttendance = New TrainingAttendanceDataTable()
        MyBase.Tables.Add(Me.tableTrainingAttendance)
        Me.tableUserC = New UserCDataTable()
        MyBase.Tables.Add(Me.tableUserC)
        Me.tableSalAdv = New SalAdvDataTable()
        MyBase.Tables.Add(Me.tableSalAdv)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializejobDescription() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobDescriptionDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAppraisal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalPross2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePerformanceReportingDetails() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCosting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEarning() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalPross1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecompany() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecompanyLogo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTraining() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTrainingAttendance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUserC() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSalAdv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As HRMSDataset = New HRMSDataset()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class jobDescriptionDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEmployee_Id As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnProfession As Global.System.Data.DataColumn
        
        Private columnReporting_To As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "jobDescription"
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
        Public ReadOnly Property Employee_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployee_Id
            End Get
        End Property
        
        Public Event jobDescriptionRowChanging As jobDescriptionRowChangeEventHandler
        
        Public Event jobDescriptionRowChanged As jobDescriptionRowChangeEventHandler
        
        Public Event jobDescriptionRowDeleting As jobDescriptionRowChangeEventHandler
        
        Public Event jobDescriptionRowDeleted As jobDescriptionRowChangeEventHandler
        
    End Class
    
End Class
