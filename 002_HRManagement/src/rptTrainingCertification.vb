''' <summary>
''' Crystal report class bound to the embedded rptTrainingCertification.rpt layout; assigning
''' ResourceName has no effect.
''' </summary>
Public Class rptTrainingCertification
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rptTrainingCertification.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

End Class
