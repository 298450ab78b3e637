''' <summary>
''' Crystal report class bound to the embedded rptJobDescription.rpt layout; assigning ResourceName
''' has no effect.
''' </summary>
Public Class rptJobDescription
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptJobDescription.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
