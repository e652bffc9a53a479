Namespace ObbeRanavigator
''' <summary>
''' It adds nothing to UserControl, so it shows as an empty control.
''' </summary>
Class SoilHeader
    Inherits UserControl
End Class
End Namespace
