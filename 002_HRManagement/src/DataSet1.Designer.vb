' PLACEHOLDER: the User issue writes DataSet1.
Public Class DataSet1
    Inherits System.Data.DataSet
End Class
Namespace DataSet1TableAdapters
    Public Class DocumentTableAdapter
        Inherits System.ComponentModel.Component
        Public Property ClearBeforeFill As Boolean
    End Class
End Namespace
