' Declares TestSetupForm with no members here; having no access modifier, it defaults to Friend,
' visible only within its assembly.
Namespace TestSetupForms
Class TestSetupForm
End Class
End Namespace
