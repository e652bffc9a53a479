Namespace JaldetiaTools
Class ChartOptions
End Class

Class ChartCurve
End Class

''' <summary>
''' Screen, the only member, is also this enum's zero default.
''' </summary>
Enum PrintMode
    Screen
End Enum
End Namespace
