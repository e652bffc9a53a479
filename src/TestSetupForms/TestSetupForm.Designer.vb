Namespace TestSetupForms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TestSetupForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents cmbTestType As ComboBox
    Public WithEvents cmbMethod As ComboBox
    Public WithEvents txt4 As TextBox
    Public WithEvents txt3 As TextBox
    Public WithEvents txt2 As TextBox
    Public WithEvents txt1 As TextBox
    Public WithEvents lbl5 As Label
    Public WithEvents lblMethod As Label
    Public WithEvents lbl4 As Label
    Public WithEvents lbl3 As Label
    Public WithEvents lbl2 As Label
    Public WithEvents lbl1 As Label
    Public WithEvents cmdSave As Button
    Public WithEvents cmdExit As Button
    Public WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Header As ObbeRanavigator.SoilHeader

End Class
End Namespace
