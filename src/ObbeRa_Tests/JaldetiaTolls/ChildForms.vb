Namespace ObbeRa_Tests.JaldetiaTolls
' The MDI child forms that MainForm.Navigate closes, in the order of its groups.
Public Class frmTestPSD
    Inherits Form
End Class

''' <summary>
''' Like every class in this file it declares no members, so it behaves as a plain Form and only its
''' type tells it apart.
''' </summary>
Public Class frmTestATT
    Inherits Form
End Class

Public Class frmTestW
    Inherits Form
End Class

Public Class frmTestFD
    Inherits Form
End Class

Public Class frmTestCHM
    Inherits Form
End Class

Public Class frmTestKcst
    Inherits Form
End Class

Public Class frmTestKfall
    Inherits Form
End Class

Public Class frmTestLefranc
    Inherits Form
End Class

Public Class frmTestUCT
    Inherits Form
End Class

Public Class frmTestTX
    Inherits Form
End Class

Public Class frmTestOED
    Inherits Form
End Class

Public Class frmTestSBT
    Inherits Form
End Class

Public Class frmTestCOM
    Inherits Form
End Class

Public Class frmCalculator
    Inherits Form
End Class

Public Class frmManagementLicenze
    Inherits Form
End Class

Public Class frmSieveSet
    Inherits Form
End Class

''' <summary>
''' MainFormTests expects frmSoilLog to close right after frmTestPSD and before frmBoreholes when
''' Navigate runs.
''' </summary>
Public Class frmSoilLog
    Inherits Form
End Class

Public Class frmBoreholes
    Inherits Form
End Class

''' <summary>
''' The test opens frmProjects first but expects it to close fourth, after frmBoreholes, so
''' Navigate's order decides, not the opening order.
''' </summary>
Public Class frmProjects
    Inherits Form
End Class

Public Class frmPathologies
    Inherits Form
End Class

Public Class frmConcreteWorks
    Inherits Form
End Class

Public Class frmQualityControlDocuments
    Inherits Form
End Class

Public Class frmSoilSummary
    Inherits Form
End Class

''' <summary>
''' frmTestsSummary is expected to close just before frmSoils.
''' </summary>
Public Class frmTestsSummary
    Inherits Form
End Class

Public Class frmUserDefinedItem
    Inherits Form
End Class

Public Class frmContractorsList
    Inherits Form
End Class

Public Class frmQualityLevels
    Inherits Form
End Class

Public Class frmFinalUsers
    Inherits Form
End Class

Public Class frmActivityTypes
    Inherits Form
End Class

Public Class frmTestsTypes
    Inherits Form
End Class

Public Class frmDBConfiguration
    Inherits Form
End Class

Public Class frmUM
    Inherits Form
End Class

''' <summary>
''' frmSoils is expected to close last of the seven forms that test opens; a plain Form, being none
''' of these classes, is left open.
''' </summary>
Public Class frmSoils
    Inherits Form
End Class

Public Class frmChangeLogs
    Inherits Form
End Class

Public Class frmChangeItems
    Inherits Form
End Class
End Namespace
