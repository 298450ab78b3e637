' Stand-in for the CrystalDecisions report engine and viewer (Crystal Reports), which is not
' available here. Only the members the program calls are written. There are no .rpt layouts:
' the viewer shows the DataSet given to the report with SetDataSource, one read-only grid per table.

Imports System.ComponentModel
Imports System.Data
Imports System.Windows.Forms

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Component

        Private mDataSet As DataSet
        Private mReportDefinition As New ReportDefinition

        Public Sub SetDataSource(ByVal ds As DataSet)
            mDataSet = ds
        End Sub

        ' The DataSet given with SetDataSource (Nothing if none was given); read by the viewer.
        Public ReadOnly Property DataSource() As DataSet
            Get
                Return mDataSet
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mReportDefinition
            End Get
        End Property
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private mResourceName As String

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' In this stub the name is only stored, and nothing in this file reads it. The real
        ''' ReportClass loads the embedded report layout it names.
        ''' </summary>
        Public Overridable Property ResourceName() As String
            Get
                Return mResourceName
            End Get
            Set(ByVal value As String)
                mResourceName = value
            End Set
        End Property
    End Class

    Public Class ReportDefinition
        Private mSections As New Sections

        Public ReadOnly Property Sections() As Sections
            Get
                Return mSections
            End Get
        End Property
    End Class

    ' The report classes take five sections by position (0 to 4).
    Public Class Sections
        Private mItems As Section() = {New Section, New Section, New Section, New Section, New Section}

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                Return mItems(index)
            End Get
        End Property
    End Class

    Public Class Section
    End Class

End Namespace

Namespace Global.CrystalDecisions.ReportSource

    Public Interface ICachedReport
        Property IsCacheable() As Boolean
        Property ShareDBLogonInfo() As Boolean
        Property CacheTimeOut() As TimeSpan
        Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Function GetCustomizedCacheKey(ByVal request As CrystalDecisions.Shared.RequestContext) As String
    End Interface

    Public Class CachedReportConstants
        Public Shared ReadOnly DEFAULT_TIMEOUT As TimeSpan = TimeSpan.FromHours(6)
    End Class

End Namespace

Namespace Global.CrystalDecisions.Shared

    Public Class ExportOptions
    End Class

    Public Class RequestContext
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    ' Shows the tables of the report's DataSet: a TabControl with one tab per table (the tab
    ' text is the table name), each holding a read-only DataGridView with that table's columns
    ' and rows (copied in, so the rows are there before the grid is shown).
    Public Class CrystalReportViewer
        Inherits UserControl

        Private mActiveViewIndex As Integer
        Private mDisplayGroupTree As Boolean
        Private mSelectionFormula As String = ""
        Private mViewTimeSelectionFormula As String = ""
        Private mReportSource As Object

        Public Property ActiveViewIndex() As Integer
            Get
                Return mActiveViewIndex
            End Get
            Set(ByVal value As Integer)
                mActiveViewIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored in this stub. The real viewer shows or hides its group tree panel with it.
        ''' </summary>
        Public Property DisplayGroupTree() As Boolean
            Get
                Return mDisplayGroupTree
            End Get
            Set(ByVal value As Boolean)
                mDisplayGroupTree = value
            End Set
        End Property

        ''' <summary>
        ''' Only stored in this stub, and the grids are not filtered by it, nor by
        ''' ViewTimeSelectionFormula. The real viewer limits the report's records to those the
        ''' formula selects.
        ''' </summary>
        Public Property SelectionFormula() As String
            Get
                Return mSelectionFormula
            End Get
            Set(ByVal value As String)
                mSelectionFormula = value
            End Set
        End Property

        Public Property ViewTimeSelectionFormula() As String
            Get
                Return mViewTimeSelectionFormula
            End Get
            Set(ByVal value As String)
                mViewTimeSelectionFormula = value
            End Set
        End Property

        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                ShowReport()
            End Set
        End Property

        Private Sub ShowReport()
            Me.Controls.Clear()

            Dim ds As DataSet = Nothing
            If TypeOf mReportSource Is CrystalDecisions.CrystalReports.Engine.ReportDocument Then
                ds = CType(mReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument).DataSource
            End If
            If ds Is Nothing Then
                Return
            End If

            Dim tabs As New TabControl
            tabs.Name = "tabTables"
            tabs.Dock = DockStyle.Fill

            For Each table As DataTable In ds.Tables
                Dim page As New TabPage(table.TableName)
                page.Name = "tab" & table.TableName

                Dim grid As New DataGridView
                grid.Name = "grid" & table.TableName
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                For Each column As DataColumn In table.Columns
                    grid.Columns.Add(column.ColumnName, column.ColumnName)
                Next
                If table.Columns.Count > 0 Then
                    For Each row As DataRow In table.Rows
                        grid.Rows.Add(row.ItemArray)
                    Next
                End If

                page.Controls.Add(grid)
                tabs.TabPages.Add(page)
            Next

            Me.Controls.Add(tabs)
        End Sub
    End Class

End Namespace
