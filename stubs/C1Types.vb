' Stands in for ComponentOne's C1.Win.C1FlexGrid and C1.C1Preview: src/ names these types only in
' the signatures of ReportHelpers, so they have no members.
Namespace C1.Win.C1FlexGrid

    Public Class C1FlexGrid
    End Class

    Public Class RangeEventArgs
    End Class

End Namespace

Namespace C1.C1Preview

    Public Class C1PrintDocument
    End Class

    Public Class RenderObject
    End Class

    Public Class RenderTable
    End Class

End Namespace
