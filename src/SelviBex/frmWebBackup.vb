' Declares the public frmWebBackup class with no members here; Option Strict forbids implicit
' narrowing conversions and late binding.
Option Strict On
Namespace SelviBex
Public Class frmWebBackup

End Class
End Namespace
