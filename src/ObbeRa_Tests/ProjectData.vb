Namespace ObbeRa_Tests
Class clsProject
End Class

Class Project
    ''' <summary>
    ''' Declaring this constructor removes the parameterless one, so New Project() does not compile.
    ''' </summary>
    Public Sub New(ByVal value As Boolean)
    End Sub
End Class

Class clsUser
End Class

Class clsSample
End Class

Class clsBoreHole
End Class
End Namespace
