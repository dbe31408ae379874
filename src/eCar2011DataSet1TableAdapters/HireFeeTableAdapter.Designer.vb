Namespace eCar2011DataSet1TableAdapters

    Public Class HireFeeTableAdapter

    End Class

End Namespace
