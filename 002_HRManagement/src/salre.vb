''' <summary>
''' Strongly typed wrapper around the salre.rpt report layout, built on the Crystal ReportClass
''' base. ResourceName ties the class to that layout file. Section1 through Section5 expose the
''' report's sections by position, with each number one above its zero-based index. The section
''' attributes keep these properties out of the designer's property grid and out of generated
''' designer code.
''' </summary>
Public Class salre
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    ''' <summary>
    ''' The setter does nothing, so the report always resolves to salre.rpt whatever a caller
    ''' assigns.
    ''' </summary>
    Public Overrides Property ResourceName() As String
        Get
            Return "salre.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    ''' <summary>
    ''' Section1 reads index 0, the first entry in the report definition's section collection. Each
    ''' property here reads its section by position, so the mapping depends on the section order
    ''' stored in salre.rpt.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section2 is the second section in the layout, at index 1.
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section3 maps to index 2.
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section4 maps to index 3.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section5, at index 4, is the last section this class exposes. Any later sections are
            ' reachable only through ReportDefinition.Sections.
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

End Class
