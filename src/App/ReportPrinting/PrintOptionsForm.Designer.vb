Namespace App.ReportPrinting
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintOptionsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer
    Public WithEvents cmbCompNameSize As System.Windows.Forms.ComboBox
    Public WithEvents txtCoName As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents imgLogo As System.Windows.Forms.PictureBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents chkColorHatch As System.Windows.Forms.CheckBox
    Public WithEvents chkGuideLines As System.Windows.Forms.CheckBox
    Public WithEvents txtPageNoFrom As System.Windows.Forms.TextBox
    Public WithEvents txtCurveWidth As System.Windows.Forms.TextBox
    Public WithEvents txtDiagWidth As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Dig_Curve_Color As System.Windows.Forms.Label
    Public WithEvents Dig_points_Color As System.Windows.Forms.Label
    Public WithEvents Dig_XYAxis_Title_Color As System.Windows.Forms.Label
    Public WithEvents Dig_XYAxis_Lable_Color As System.Windows.Forms.Label
    Public WithEvents Dig_XYAxis_Color As System.Windows.Forms.Label
    Public WithEvents Dig_Cross_Color As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Dig_Header_fore_Color As System.Windows.Forms.Label
    Public WithEvents Dig_Header_Back_Color As System.Windows.Forms.Label
    Public WithEvents Dig_PrintText_Color As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Dig_TestName_Color As System.Windows.Forms.Label
    Public WithEvents Dig_Company_Color As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents fraPrintColors As System.Windows.Forms.GroupBox
    Public WithEvents Grd_ReadonlyCell_ColorLBL As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents lblF_Font As System.Windows.Forms.Label
    Public WithEvents lblE_Font As System.Windows.Forms.Label
    Public WithEvents fraFontSettings As System.Windows.Forms.GroupBox
    Public WithEvents fraSample4 As System.Windows.Forms.GroupBox
    Public WithEvents _picOptions_3 As System.Windows.Forms.Panel
    Public WithEvents _picOptions_2 As System.Windows.Forms.Panel
    Public WithEvents _picOptions_1 As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintOptionsForm))
        Me.cmbCompNameSize = New System.Windows.Forms.ComboBox()
        Me.txtCoName = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.chkColorHatch = New System.Windows.Forms.CheckBox()
        Me.chkGuideLines = New System.Windows.Forms.CheckBox()
        Me.txtPageNoFrom = New System.Windows.Forms.TextBox()
        Me.txtCurveWidth = New System.Windows.Forms.TextBox()
        Me.txtDiagWidth = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Dig_Curve_Color = New System.Windows.Forms.Label()
        Me.Dig_points_Color = New System.Windows.Forms.Label()
        Me.Dig_XYAxis_Title_Color = New System.Windows.Forms.Label()
        Me.Dig_XYAxis_Lable_Color = New System.Windows.Forms.Label()
        Me.Dig_XYAxis_Color = New System.Windows.Forms.Label()
        Me.Dig_Cross_Color = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Dig_Header_fore_Color = New System.Windows.Forms.Label()
        Me.Dig_Header_Back_Color = New System.Windows.Forms.Label()
        Me.Dig_PrintText_Color = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Dig_TestName_Color = New System.Windows.Forms.Label()
        Me.Dig_Company_Color = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.fraPrintColors = New System.Windows.Forms.GroupBox()
        Me.Grd_ReadonlyCell_ColorLBL = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblF_Font = New System.Windows.Forms.Label()
        Me.lblE_Font = New System.Windows.Forms.Label()
        Me.fraFontSettings = New System.Windows.Forms.GroupBox()
        Me.fraSample4 = New System.Windows.Forms.GroupBox()
        Me._picOptions_3 = New System.Windows.Forms.Panel()
        Me._picOptions_2 = New System.Windows.Forms.Panel()
        Me._picOptions_1 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.fraButtons = New System.Windows.Forms.GroupBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.cmdDefault = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnLogo = New System.Windows.Forms.Button()
        Me.btnDelLogo = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtSPT = New System.Windows.Forms.TextBox()
        Me.chkShowClass = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbSPT_SiltClass = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chkJoinPoint = New System.Windows.Forms.CheckBox()
        Me.chktop100 = New System.Windows.Forms.CheckBox()
        Me.txtPSDprint = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtCoAbout = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.lblLogDepth = New System.Windows.Forms.Label()
        Me.txtLogPageDepth = New System.Windows.Forms.TextBox()
        Me.chkPageNoFrom = New System.Windows.Forms.RadioButton()
        Me.chkPageNumber = New System.Windows.Forms.RadioButton()
        Me.cmbLang = New System.Windows.Forms.ComboBox()
        Me.lblLang = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbLogoPosition = New System.Windows.Forms.ComboBox()
        Me.cmbFarsiFont = New System.Windows.Forms.ComboBox()
        Me.cmbEnglishFont = New System.Windows.Forms.ComboBox()
        Me.cmbPaperSize = New System.Windows.Forms.ComboBox()
        Me.lblPaperSize = New System.Windows.Forms.Label()
        Me.lblPageNumbering = New System.Windows.Forms.Label()
        Me.lnkLogDesign = New System.Windows.Forms.LinkLabel()
        Me.chkPrintFilter = New System.Windows.Forms.CheckBox()
        Me.cmbUnits = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkCompanyName = New System.Windows.Forms.CheckBox()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPrintColors.SuspendLayout()
        Me.fraFontSettings.SuspendLayout()
        Me.fraSample4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.fraButtons.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmbCompNameSize
        '
        Me.cmbCompNameSize.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCompNameSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbCompNameSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbCompNameSize.Location = New System.Drawing.Point(176, 12)
        Me.cmbCompNameSize.Name = "cmbCompNameSize"
        Me.cmbCompNameSize.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbCompNameSize.Size = New System.Drawing.Size(69, 21)
        Me.cmbCompNameSize.TabIndex = 32
        '
        'txtCoName
        '
        Me.txtCoName.AcceptsReturn = True
        Me.txtCoName.AutoSize = False
        Me.txtCoName.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoName.Location = New System.Drawing.Point(0, 12)
        Me.txtCoName.MaxLength = 0
        Me.txtCoName.Name = "txtCoName"
        Me.txtCoName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCoName.Size = New System.Drawing.Size(153, 19)
        Me.txtCoName.TabIndex = 21
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(170, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label25.Size = New System.Drawing.Size(77, 17)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "اندازه توضیح"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgLogo
        '
        Me.imgLogo.BackColor = System.Drawing.SystemColors.Control
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.ErrorImage = Nothing
        Me.imgLogo.Location = New System.Drawing.Point(8, 76)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(105, 81)
        Me.imgLogo.TabIndex = 15
        Me.imgLogo.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(167, 71)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(81, 17)
        Me.Label21.TabIndex = 12
        Me.Label21.Text = "تنظیمات گراف"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(169, 183)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(79, 17)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "تنظیمات برش"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkColorHatch
        '
        Me.chkColorHatch.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkColorHatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkColorHatch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkColorHatch.Location = New System.Drawing.Point(18, 9)
        Me.chkColorHatch.Name = "chkColorHatch"
        Me.chkColorHatch.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkColorHatch.Size = New System.Drawing.Size(109, 23)
        Me.chkColorHatch.TabIndex = 8
        Me.chkColorHatch.Text = "نمایش پس زمینه رنگی"
        Me.chkColorHatch.UseVisualStyleBackColor = False
        '
        'chkGuideLines
        '
        Me.chkGuideLines.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGuideLines.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkGuideLines.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGuideLines.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGuideLines.Location = New System.Drawing.Point(21, 9)
        Me.chkGuideLines.Name = "chkGuideLines"
        Me.chkGuideLines.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkGuideLines.Size = New System.Drawing.Size(97, 21)
        Me.chkGuideLines.TabIndex = 0
        Me.chkGuideLines.Text = "نمایش خطوط شبکه"
        Me.chkGuideLines.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkGuideLines.UseVisualStyleBackColor = False
        '
        'txtPageNoFrom
        '
        Me.txtPageNoFrom.AcceptsReturn = True
        Me.txtPageNoFrom.AutoSize = False
        Me.txtPageNoFrom.BackColor = System.Drawing.SystemColors.Window
        Me.txtPageNoFrom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPageNoFrom.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPageNoFrom.Location = New System.Drawing.Point(98, 20)
        Me.txtPageNoFrom.Name = "txtPageNoFrom"
        Me.txtPageNoFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPageNoFrom.Size = New System.Drawing.Size(63, 19)
        Me.txtPageNoFrom.TabIndex = 19
        '
        'txtCurveWidth
        '
        Me.txtCurveWidth.AcceptsReturn = True
        Me.txtCurveWidth.AutoSize = False
        Me.txtCurveWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtCurveWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCurveWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCurveWidth.Location = New System.Drawing.Point(318, 8)
        Me.txtCurveWidth.Name = "txtCurveWidth"
        Me.txtCurveWidth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCurveWidth.Size = New System.Drawing.Size(65, 19)
        Me.txtCurveWidth.TabIndex = 3
        '
        'txtDiagWidth
        '
        Me.txtDiagWidth.AcceptsReturn = True
        Me.txtDiagWidth.AutoSize = False
        Me.txtDiagWidth.BackColor = System.Drawing.SystemColors.Window
        Me.txtDiagWidth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDiagWidth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDiagWidth.Location = New System.Drawing.Point(101, 8)
        Me.txtDiagWidth.Name = "txtDiagWidth"
        Me.txtDiagWidth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtDiagWidth.Size = New System.Drawing.Size(60, 19)
        Me.txtDiagWidth.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(161, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(154, 22)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "ضخامت خط شکست:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(169, 14)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(62, 16)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "از شماره صفحه"
        '
        'Dig_Curve_Color
        '
        Me.Dig_Curve_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_Curve_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_Curve_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_Curve_Color.Location = New System.Drawing.Point(2, 65)
        Me.Dig_Curve_Color.Name = "Dig_Curve_Color"
        Me.Dig_Curve_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_Curve_Color.TabIndex = 2
        '
        'Dig_points_Color
        '
        Me.Dig_points_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_points_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_points_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_points_Color.Location = New System.Drawing.Point(2, 47)
        Me.Dig_points_Color.Name = "Dig_points_Color"
        Me.Dig_points_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_points_Color.TabIndex = 1
        '
        'Dig_XYAxis_Title_Color
        '
        Me.Dig_XYAxis_Title_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_XYAxis_Title_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_XYAxis_Title_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_XYAxis_Title_Color.Location = New System.Drawing.Point(2, 29)
        Me.Dig_XYAxis_Title_Color.Name = "Dig_XYAxis_Title_Color"
        Me.Dig_XYAxis_Title_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_XYAxis_Title_Color.TabIndex = 0
        '
        'Dig_XYAxis_Lable_Color
        '
        Me.Dig_XYAxis_Lable_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_XYAxis_Lable_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_XYAxis_Lable_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_XYAxis_Lable_Color.Location = New System.Drawing.Point(2, 83)
        Me.Dig_XYAxis_Lable_Color.Name = "Dig_XYAxis_Lable_Color"
        Me.Dig_XYAxis_Lable_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_XYAxis_Lable_Color.TabIndex = 4
        '
        'Dig_XYAxis_Color
        '
        Me.Dig_XYAxis_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_XYAxis_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_XYAxis_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_XYAxis_Color.Location = New System.Drawing.Point(2, 101)
        Me.Dig_XYAxis_Color.Name = "Dig_XYAxis_Color"
        Me.Dig_XYAxis_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_XYAxis_Color.TabIndex = 5
        '
        'Dig_Cross_Color
        '
        Me.Dig_Cross_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_Cross_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_Cross_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_Cross_Color.Location = New System.Drawing.Point(2, 119)
        Me.Dig_Cross_Color.Name = "Dig_Cross_Color"
        Me.Dig_Cross_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_Cross_Color.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(20, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(74, 17)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "رنگ منحنی"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(20, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(74, 17)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "رنگ نقطه گذاری"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(20, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(74, 17)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "رنگ عنوان محور ها"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(20, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(74, 17)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "رنگ تقسیمات"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(20, 101)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(74, 17)
        Me.Label15.TabIndex = 19
        Me.Label15.Text = "رنگ محور ها"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(20, 119)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(74, 17)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "رنگ خط کش"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dig_Header_fore_Color
        '
        Me.Dig_Header_fore_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_Header_fore_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_Header_fore_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_Header_fore_Color.Location = New System.Drawing.Point(95, 101)
        Me.Dig_Header_fore_Color.Name = "Dig_Header_fore_Color"
        Me.Dig_Header_fore_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_Header_fore_Color.TabIndex = 10
        '
        'Dig_Header_Back_Color
        '
        Me.Dig_Header_Back_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_Header_Back_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_Header_Back_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_Header_Back_Color.Location = New System.Drawing.Point(95, 83)
        Me.Dig_Header_Back_Color.Name = "Dig_Header_Back_Color"
        Me.Dig_Header_Back_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_Header_Back_Color.TabIndex = 9
        '
        'Dig_PrintText_Color
        '
        Me.Dig_PrintText_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_PrintText_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_PrintText_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_PrintText_Color.Location = New System.Drawing.Point(95, 65)
        Me.Dig_PrintText_Color.Name = "Dig_PrintText_Color"
        Me.Dig_PrintText_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_PrintText_Color.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(113, 101)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(77, 17)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "رنگ فونت سرستون"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(113, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(77, 17)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "رنگ پس زمینه سرستون"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(113, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(77, 17)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "رنگ فونت متن چاپ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Dig_TestName_Color
        '
        Me.Dig_TestName_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_TestName_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_TestName_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_TestName_Color.Location = New System.Drawing.Point(95, 47)
        Me.Dig_TestName_Color.Name = "Dig_TestName_Color"
        Me.Dig_TestName_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_TestName_Color.TabIndex = 1
        '
        'Dig_Company_Color
        '
        Me.Dig_Company_Color.BackColor = System.Drawing.SystemColors.Control
        Me.Dig_Company_Color.Cursor = System.Windows.Forms.Cursors.Default
        Me.Dig_Company_Color.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Dig_Company_Color.Location = New System.Drawing.Point(95, 29)
        Me.Dig_Company_Color.Name = "Dig_Company_Color"
        Me.Dig_Company_Color.Size = New System.Drawing.Size(17, 12)
        Me.Dig_Company_Color.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(113, 47)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(77, 17)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "رنگ نام تست"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(113, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(77, 17)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "رنگ نام شرکت"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'fraPrintColors
        '
        Me.fraPrintColors.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.fraPrintColors.Controls.Add(Me.Grd_ReadonlyCell_ColorLBL)
        Me.fraPrintColors.Controls.Add(Me.Label3)
        Me.fraPrintColors.Controls.Add(Me.Label24)
        Me.fraPrintColors.Controls.Add(Me.Label19)
        Me.fraPrintColors.Controls.Add(Me.lblF_Font)
        Me.fraPrintColors.Controls.Add(Me.lblE_Font)
        Me.fraPrintColors.Controls.Add(Me.Dig_TestName_Color)
        Me.fraPrintColors.Controls.Add(Me.Dig_Company_Color)
        Me.fraPrintColors.Controls.Add(Me.Label11)
        Me.fraPrintColors.Controls.Add(Me.Label12)
        Me.fraPrintColors.Controls.Add(Me.Dig_PrintText_Color)
        Me.fraPrintColors.Controls.Add(Me.Label10)
        Me.fraPrintColors.Controls.Add(Me.Dig_Header_fore_Color)
        Me.fraPrintColors.Controls.Add(Me.Dig_Header_Back_Color)
        Me.fraPrintColors.Controls.Add(Me.Label13)
        Me.fraPrintColors.Controls.Add(Me.Label14)
        Me.fraPrintColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fraPrintColors.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraPrintColors.Location = New System.Drawing.Point(8, 8)
        Me.fraPrintColors.Name = "fraPrintColors"
        Me.fraPrintColors.Padding = New System.Windows.Forms.Padding(0)
        Me.fraPrintColors.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fraPrintColors.Size = New System.Drawing.Size(206, 156)
        Me.fraPrintColors.TabIndex = 21
        Me.fraPrintColors.TabStop = False
        Me.fraPrintColors.Text = "نمایش در چاپ"
        '
        'Grd_ReadonlyCell_ColorLBL
        '
        Me.Grd_ReadonlyCell_ColorLBL.BackColor = System.Drawing.SystemColors.Control
        Me.Grd_ReadonlyCell_ColorLBL.Cursor = System.Windows.Forms.Cursors.Default
        Me.Grd_ReadonlyCell_ColorLBL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Grd_ReadonlyCell_ColorLBL.Location = New System.Drawing.Point(95, 119)
        Me.Grd_ReadonlyCell_ColorLBL.Name = "Grd_ReadonlyCell_ColorLBL"
        Me.Grd_ReadonlyCell_ColorLBL.Size = New System.Drawing.Size(17, 12)
        Me.Grd_ReadonlyCell_ColorLBL.TabIndex = 54
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(113, 119)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(77, 17)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "رنگ خانه فقط خواندنی"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(181, 11)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label24.Size = New System.Drawing.Size(10, 17)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = ":"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(83, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 12)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Font Preview"
        '
        'lblF_Font
        '
        Me.lblF_Font.BackColor = System.Drawing.SystemColors.Control
        Me.lblF_Font.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblF_Font.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblF_Font.Location = New System.Drawing.Point(2, 10)
        Me.lblF_Font.Name = "lblF_Font"
        Me.lblF_Font.Size = New System.Drawing.Size(79, 12)
        Me.lblF_Font.TabIndex = 17
        '
        'lblE_Font
        '
        Me.lblE_Font.BackColor = System.Drawing.SystemColors.Control
        Me.lblE_Font.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblE_Font.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblE_Font.Location = New System.Drawing.Point(2, 27)
        Me.lblE_Font.Name = "lblE_Font"
        Me.lblE_Font.Size = New System.Drawing.Size(79, 12)
        Me.lblE_Font.TabIndex = 18
        '
        'fraFontSettings
        '
        Me.fraFontSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.fraFontSettings.Controls.Add(Me.fraSample4)
        Me.fraFontSettings.Controls.Add(Me.Label19)
        Me.fraFontSettings.Controls.Add(Me.lblF_Font)
        Me.fraFontSettings.Controls.Add(Me.lblE_Font)
        Me.fraFontSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.fraFontSettings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraFontSettings.Location = New System.Drawing.Point(221, 10)
        Me.fraFontSettings.Name = "fraFontSettings"
        Me.fraFontSettings.Padding = New System.Windows.Forms.Padding(0)
        Me.fraFontSettings.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fraFontSettings.Size = New System.Drawing.Size(176, 160)
        Me.fraFontSettings.TabIndex = 0
        Me.fraFontSettings.TabStop = False
        Me.fraFontSettings.Text = " تنظیمات فونت"
        '
        'fraSample4
        '
        Me.fraSample4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.fraSample4.Controls.Add(Me._picOptions_3)
        Me.fraSample4.Controls.Add(Me._picOptions_2)
        Me.fraSample4.Controls.Add(Me._picOptions_1)
        Me.fraSample4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraSample4.Location = New System.Drawing.Point(6, 44)
        Me.fraSample4.Name = "fraSample4"
        Me.fraSample4.Padding = New System.Windows.Forms.Padding(0)
        Me.fraSample4.Size = New System.Drawing.Size(164, 107)
        Me.fraSample4.TabIndex = 0
        Me.fraSample4.TabStop = False
        '
        '_picOptions_3
        '
        Me._picOptions_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._picOptions_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._picOptions_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._picOptions_3.Location = New System.Drawing.Point(32, 66)
        Me._picOptions_3.Name = "_picOptions_3"
        Me._picOptions_3.Size = New System.Drawing.Size(123, 25)
        Me._picOptions_3.TabIndex = 2
        '
        '_picOptions_2
        '
        Me._picOptions_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._picOptions_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._picOptions_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._picOptions_2.Location = New System.Drawing.Point(32, 37)
        Me._picOptions_2.Name = "_picOptions_2"
        Me._picOptions_2.Size = New System.Drawing.Size(123, 25)
        Me._picOptions_2.TabIndex = 2
        '
        '_picOptions_1
        '
        Me._picOptions_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._picOptions_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._picOptions_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._picOptions_1.Location = New System.Drawing.Point(32, 8)
        Me._picOptions_1.Name = "_picOptions_1"
        Me._picOptions_1.Size = New System.Drawing.Size(123, 25)
        Me._picOptions_1.TabIndex = 2
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabControl1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabControl1.Size = New System.Drawing.Size(716, 312)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.fraFontSettings)
        Me.TabPage1.Controls.Add(Me.fraPrintColors)
        Me.TabPage1.Controls.Add(Me.fraButtons)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(708, 283)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "حالت"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(352, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 117)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(8, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 93)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox3.Location = New System.Drawing.Point(0, 337)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(716, 13)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'fraButtons
        '
        Me.fraButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.fraButtons.Controls.Add(Me.btnCancel)
        Me.fraButtons.Controls.Add(Me.btnSave)
        Me.fraButtons.Controls.Add(Me.cmdDefault)
        Me.fraButtons.Location = New System.Drawing.Point(8, 176)
        Me.fraButtons.Name = "fraButtons"
        Me.fraButtons.Padding = New System.Windows.Forms.Padding(0)
        Me.fraButtons.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraButtons.Size = New System.Drawing.Size(220, 79)
        Me.fraButtons.TabIndex = 5
        Me.fraButtons.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(64, 57)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnCancel.Size = New System.Drawing.Size(73, 21)
        Me.btnCancel.TabIndex = 25
        Me.btnCancel.Text = "انصراف"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSave.Location = New System.Drawing.Point(64, 24)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnSave.Size = New System.Drawing.Size(73, 21)
        Me.btnSave.TabIndex = 19
        Me.btnSave.Text = "ثبت"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'cmdDefault
        '
        Me.cmdDefault.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.cmdDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDefault.Location = New System.Drawing.Point(64, 90)
        Me.cmdDefault.Name = "cmdDefault"
        Me.cmdDefault.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmdDefault.Size = New System.Drawing.Size(73, 21)
        Me.cmdDefault.TabIndex = 26
        Me.cmdDefault.Text = "پیش فرض"
        Me.cmdDefault.UseVisualStyleBackColor = False
        Me.cmdDefault.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.btnLogo)
        Me.TabPage3.Controls.Add(Me.btnDelLogo)
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TabPage3.Size = New System.Drawing.Size(708, 283)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "صورت کامل گزارش"
        '
        'btnLogo
        '
        Me.btnLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnLogo.ForeColor = System.Windows.Forms.Form.DefaultForeColor
        Me.btnLogo.Location = New System.Drawing.Point(120, 115)
        Me.btnLogo.Name = "btnLogo"
        Me.btnLogo.Size = New System.Drawing.Size(81, 25)
        Me.btnLogo.TabIndex = 2
        Me.btnLogo.Text = "اضافه کردن لوگو"
        Me.btnLogo.UseVisualStyleBackColor = False
        '
        'btnDelLogo
        '
        Me.btnDelLogo.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.btnDelLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDelLogo.ForeColor = System.Windows.Forms.Form.DefaultForeColor
        Me.btnDelLogo.Location = New System.Drawing.Point(120, 148)
        Me.btnDelLogo.Name = "btnDelLogo"
        Me.btnDelLogo.Size = New System.Drawing.Size(81, 25)
        Me.btnDelLogo.TabIndex = 1
        Me.btnDelLogo.Text = "حذف لوگو"
        Me.btnDelLogo.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.txtSPT)
        Me.GroupBox5.Controls.Add(Me.chkShowClass)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.cmbSPT_SiltClass)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.imgLogo)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(262, 216)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'txtSPT
        '
        Me.txtSPT.AcceptsReturn = True
        Me.txtSPT.AutoSize = False
        Me.txtSPT.BackColor = System.Drawing.SystemColors.Window
        Me.txtSPT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSPT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSPT.Location = New System.Drawing.Point(9, 11)
        Me.txtSPT.Name = "txtSPT"
        Me.txtSPT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtSPT.Size = New System.Drawing.Size(43, 19)
        Me.txtSPT.TabIndex = 36
        '
        'chkShowClass
        '
        Me.chkShowClass.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkShowClass.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkShowClass.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkShowClass.Location = New System.Drawing.Point(126, 9)
        Me.chkShowClass.Name = "chkShowClass"
        Me.chkShowClass.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkShowClass.Size = New System.Drawing.Size(109, 23)
        Me.chkShowClass.TabIndex = 38
        Me.chkShowClass.Text = "نمایش دسته های رس فعال"
        Me.chkShowClass.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(52, 11)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label26.Size = New System.Drawing.Size(72, 17)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "دسته رس فعال"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbSPT_SiltClass
        '
        Me.cmbSPT_SiltClass.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSPT_SiltClass.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbSPT_SiltClass.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbSPT_SiltClass.Location = New System.Drawing.Point(155, 41)
        Me.cmbSPT_SiltClass.Name = "cmbSPT_SiltClass"
        Me.cmbSPT_SiltClass.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbSPT_SiltClass.Size = New System.Drawing.Size(78, 21)
        Me.cmbSPT_SiltClass.TabIndex = 39
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(10, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label27.Size = New System.Drawing.Size(143, 17)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "دسته رس برای شکل گیری لایه:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox6.Controls.Add(Me.chkJoinPoint)
        Me.GroupBox6.Controls.Add(Me.chktop100)
        Me.GroupBox6.Controls.Add(Me.txtPSDprint)
        Me.GroupBox6.Controls.Add(Me.Label29)
        Me.GroupBox6.Controls.Add(Me.txtCoAbout)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 63)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(243, 150)
        Me.GroupBox6.TabIndex = 27
        Me.GroupBox6.TabStop = False
        '
        'chkJoinPoint
        '
        Me.chkJoinPoint.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkJoinPoint.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkJoinPoint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkJoinPoint.Location = New System.Drawing.Point(142, 102)
        Me.chkJoinPoint.Name = "chkJoinPoint"
        Me.chkJoinPoint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkJoinPoint.Size = New System.Drawing.Size(93, 23)
        Me.chkJoinPoint.TabIndex = 42
        Me.chkJoinPoint.Text = "اتصال نقاط در نمودار"
        Me.chkJoinPoint.UseVisualStyleBackColor = False
        '
        'chktop100
        '
        Me.chktop100.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chktop100.Cursor = System.Windows.Forms.Cursors.Default
        Me.chktop100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chktop100.Location = New System.Drawing.Point(12, 102)
        Me.chktop100.Name = "chktop100"
        Me.chktop100.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chktop100.Size = New System.Drawing.Size(120, 23)
        Me.chktop100.TabIndex = 41
        Me.chktop100.Text = "به 100% رسیدن تجمعی"
        Me.chktop100.UseVisualStyleBackColor = False
        '
        'txtPSDprint
        '
        Me.txtPSDprint.AcceptsReturn = True
        Me.txtPSDprint.AutoSize = False
        Me.txtPSDprint.BackColor = System.Drawing.SystemColors.Window
        Me.txtPSDprint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPSDprint.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPSDprint.Location = New System.Drawing.Point(8, 126)
        Me.txtPSDprint.Name = "txtPSDprint"
        Me.txtPSDprint.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtPSDprint.Size = New System.Drawing.Size(227, 18)
        Me.txtPSDprint.TabIndex = 39
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 106)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label29.Size = New System.Drawing.Size(205, 17)
        Me.Label29.TabIndex = 38
        Me.Label29.Text = "در صورتی که بخواهید کلمه دیگری جایگزین شود:"
        '
        'txtCoAbout
        '
        Me.txtCoAbout.AcceptsReturn = True
        Me.txtCoAbout.BackColor = System.Drawing.SystemColors.Window
        Me.txtCoAbout.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoAbout.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCoAbout.Location = New System.Drawing.Point(8, 27)
        Me.txtCoAbout.Multiline = True
        Me.txtCoAbout.Name = "txtCoAbout"
        Me.txtCoAbout.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCoAbout.Size = New System.Drawing.Size(227, 71)
        Me.txtCoAbout.TabIndex = 24
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(8, 11)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(190, 16)
        Me.Label30.TabIndex = 25
        Me.Label30.Text = "در مورد آزمایشگاه (حداکثر 150 کاراکتر)"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.lblLogDepth)
        Me.TabPage4.Controls.Add(Me.txtLogPageDepth)
        Me.TabPage4.Controls.Add(Me.chkPageNoFrom)
        Me.TabPage4.Controls.Add(Me.chkPageNumber)
        Me.TabPage4.Controls.Add(Me.cmbLang)
        Me.TabPage4.Controls.Add(Me.lblLang)
        Me.TabPage4.Controls.Add(Me.Label2)
        Me.TabPage4.Controls.Add(Me.cmbLogoPosition)
        Me.TabPage4.Controls.Add(Me.cmbFarsiFont)
        Me.TabPage4.Controls.Add(Me.cmbEnglishFont)
        Me.TabPage4.Controls.Add(Me.cmbPaperSize)
        Me.TabPage4.Controls.Add(Me.lblPaperSize)
        Me.TabPage4.Controls.Add(Me.lblPageNumbering)
        Me.TabPage4.Controls.Add(Me.lnkLogDesign)
        Me.TabPage4.Controls.Add(Me.chkPrintFilter)
        Me.TabPage4.Controls.Add(Me.cmbUnits)
        Me.TabPage4.Controls.Add(Me.Label1)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.chkCompanyName)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(708, 283)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "تنظیمات چاپ"
        '
        'lblLogDepth
        '
        Me.lblLogDepth.AutoSize = True
        Me.lblLogDepth.BackColor = System.Drawing.Color.Transparent
        Me.lblLogDepth.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLogDepth.Location = New System.Drawing.Point(320, 160)
        Me.lblLogDepth.Name = "lblLogDepth"
        Me.lblLogDepth.Size = New System.Drawing.Size(77, 13)
        Me.lblLogDepth.TabIndex = 68
        Me.lblLogDepth.Text = "فاصله از چپ ابتدا"
        Me.lblLogDepth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLogPageDepth
        '
        Me.txtLogPageDepth.AcceptsReturn = True
        Me.txtLogPageDepth.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLogPageDepth.BackColor = System.Drawing.SystemColors.Window
        Me.txtLogPageDepth.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLogPageDepth.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLogPageDepth.Location = New System.Drawing.Point(131, 157)
        Me.txtLogPageDepth.Name = "txtLogPageDepth"
        Me.txtLogPageDepth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtLogPageDepth.Size = New System.Drawing.Size(189, 20)
        Me.txtLogPageDepth.TabIndex = 67
        '
        'chkPageNoFrom
        '
        Me.chkPageNoFrom.AutoSize = True
        Me.chkPageNoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkPageNoFrom.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPageNoFrom.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPageNoFrom.Location = New System.Drawing.Point(49, 173)
        Me.chkPageNoFrom.Name = "chkPageNoFrom"
        Me.chkPageNoFrom.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPageNoFrom.Size = New System.Drawing.Size(82, 17)
        Me.chkPageNoFrom.TabIndex = 20
        Me.chkPageNoFrom.Text = "شروع از صفحه"
        Me.chkPageNoFrom.UseVisualStyleBackColor = False
        '
        'chkPageNumber
        '
        Me.chkPageNumber.AutoSize = True
        Me.chkPageNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkPageNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPageNumber.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPageNumber.Location = New System.Drawing.Point(49, 151)
        Me.chkPageNumber.Name = "chkPageNumber"
        Me.chkPageNumber.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPageNumber.Size = New System.Drawing.Size(58, 17)
        Me.chkPageNumber.TabIndex = 13
        Me.chkPageNumber.Text = "ازابتدا"
        Me.chkPageNumber.UseVisualStyleBackColor = False
        '
        'cmbLang
        '
        Me.cmbLang.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbLang.BackColor = System.Drawing.SystemColors.Window
        Me.cmbLang.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLang.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbLang.Location = New System.Drawing.Point(131, 197)
        Me.cmbLang.Name = "cmbLang"
        Me.cmbLang.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbLang.Size = New System.Drawing.Size(51, 21)
        Me.cmbLang.TabIndex = 65
        '
        'lblLang
        '
        Me.lblLang.AutoSize = True
        Me.lblLang.BackColor = System.Drawing.Color.Transparent
        Me.lblLang.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLang.Location = New System.Drawing.Point(283, 201)
        Me.lblLang.Name = "lblLang"
        Me.lblLang.Size = New System.Drawing.Size(111, 13)
        Me.lblLang.TabIndex = 66
        Me.lblLang.Text = "انتخاب زبان جمعه و چهارشنبه"
        Me.lblLang.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Location = New System.Drawing.Point(486, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "جایگاه تصویر لوگو"
        '
        'cmbLogoPosition
        '
        Me.cmbLogoPosition.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.cmbLogoPosition.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbLogoPosition.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.cmbLogoPosition.Items.AddRange(New Object() {"چپگوشه سمت راست پایین", "راستگوشه سمت راست بالا", "راستگوشه سمت چپ پایین", "چپگوشه سمت چپ بالا"})
        Me.cmbLogoPosition.Location = New System.Drawing.Point(621, 68)
        Me.cmbLogoPosition.Name = "cmbLogoPosition"
        Me.cmbLogoPosition.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbLogoPosition.Size = New System.Drawing.Size(151, 21)
        Me.cmbLogoPosition.TabIndex = 63
        '
        'cmbFarsiFont
        '
        Me.cmbFarsiFont.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.cmbFarsiFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbFarsiFont.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.cmbFarsiFont.Location = New System.Drawing.Point(621, 41)
        Me.cmbFarsiFont.Name = "cmbFarsiFont"
        Me.cmbFarsiFont.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbFarsiFont.Size = New System.Drawing.Size(151, 21)
        Me.cmbFarsiFont.TabIndex = 62
        '
        'cmbEnglishFont
        '
        Me.cmbEnglishFont.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.cmbEnglishFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbEnglishFont.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.cmbEnglishFont.Location = New System.Drawing.Point(621, 14)
        Me.cmbEnglishFont.Name = "cmbEnglishFont"
        Me.cmbEnglishFont.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbEnglishFont.Size = New System.Drawing.Size(151, 21)
        Me.cmbEnglishFont.TabIndex = 62
        '
        'cmbPaperSize
        '
        Me.cmbPaperSize.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.cmbPaperSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbPaperSize.ForeColor = System.Drawing.Color.FromArgb(CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(75, Byte), Integer))
        Me.cmbPaperSize.Items.AddRange(New Object() {"A3", "A4", "A5"})
        Me.cmbPaperSize.Location = New System.Drawing.Point(220, 41)
        Me.cmbPaperSize.Name = "cmbPaperSize"
        Me.cmbPaperSize.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbPaperSize.Size = New System.Drawing.Size(89, 21)
        Me.cmbPaperSize.TabIndex = 61
        '
        'lblPaperSize
        '
        Me.lblPaperSize.AutoSize = True
        Me.lblPaperSize.BackColor = System.Drawing.Color.Transparent
        Me.lblPaperSize.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPaperSize.Location = New System.Drawing.Point(315, 45)
        Me.lblPaperSize.Name = "lblPaperSize"
        Me.lblPaperSize.Size = New System.Drawing.Size(70, 13)
        Me.lblPaperSize.TabIndex = 60
        Me.lblPaperSize.Text = "اندازه کاغذ چاپ :"
        Me.lblPaperSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPageNumbering
        '
        Me.lblPageNumbering.BackColor = System.Drawing.Color.Transparent
        Me.lblPageNumbering.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPageNumbering.Location = New System.Drawing.Point(320, 126)
        Me.lblPageNumbering.Name = "lblPageNumbering"
        Me.lblPageNumbering.Size = New System.Drawing.Size(66, 13)
        Me.lblPageNumbering.TabIndex = 19
        Me.lblPageNumbering.Text = "شماره گذاری صفحه"
        '
        'lnkLogDesign
        '
        Me.lnkLogDesign.AutoSize = True
        Me.lnkLogDesign.Location = New System.Drawing.Point(484, 188)
        Me.lnkLogDesign.Name = "lnkLogDesign"
        Me.lnkLogDesign.Size = New System.Drawing.Size(86, 13)
        Me.lnkLogDesign.TabIndex = 4
        Me.lnkLogDesign.TabStop = True
        Me.lnkLogDesign.Text = "چگونگی استفاده"
        '
        'chkPrintFilter
        '
        Me.chkPrintFilter.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkPrintFilter.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrintFilter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrintFilter.Location = New System.Drawing.Point(680, 99)
        Me.chkPrintFilter.Name = "chkPrintFilter"
        Me.chkPrintFilter.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkPrintFilter.Size = New System.Drawing.Size(12, 20)
        Me.chkPrintFilter.TabIndex = 19
        Me.chkPrintFilter.UseVisualStyleBackColor = False
        '
        'cmbUnits
        '
        Me.cmbUnits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUnits.BackColor = System.Drawing.SystemColors.Window
        Me.cmbUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmbUnits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cmbUnits.Location = New System.Drawing.Point(621, 121)
        Me.cmbUnits.Name = "cmbUnits"
        Me.cmbUnits.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.cmbUnits.Size = New System.Drawing.Size(51, 21)
        Me.cmbUnits.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Location = New System.Drawing.Point(447, 183)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "فونت مربوط به زبان فارسی :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Location = New System.Drawing.Point(447, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(122, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "فونت مربوط به زبان انگلیسی :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Location = New System.Drawing.Point(447, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "فونت مربوط به عناوین فارسی :"
        '
        'chkCompanyName
        '
        Me.chkCompanyName.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.chkCompanyName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkCompanyName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCompanyName.Location = New System.Drawing.Point(192, 14)
        Me.chkCompanyName.Name = "chkCompanyName"
        Me.chkCompanyName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCompanyName.Size = New System.Drawing.Size(117, 20)
        Me.chkCompanyName.TabIndex = 3
        Me.chkCompanyName.Text = "درج نام آزمایشگاه"
        Me.chkCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.chkCompanyName.UseVisualStyleBackColor = False
        '
        'PrintOptionsForm
        '
        Me.ClientSize = New System.Drawing.Size(716, 350)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrintOptionsForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPrintColors.ResumeLayout(False)
        Me.fraFontSettings.ResumeLayout(False)
        Me.fraSample4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.fraButtons.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents fraButtons As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents cmdDefault As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnLogo As System.Windows.Forms.Button
    Friend WithEvents btnDelLogo As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents txtSPT As System.Windows.Forms.TextBox
    Public WithEvents chkShowClass As System.Windows.Forms.CheckBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents cmbSPT_SiltClass As System.Windows.Forms.ComboBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Public WithEvents chkJoinPoint As System.Windows.Forms.CheckBox
    Public WithEvents chktop100 As System.Windows.Forms.CheckBox
    Public WithEvents txtPSDprint As System.Windows.Forms.TextBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents txtCoAbout As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents lblLogDepth As System.Windows.Forms.Label
    Public WithEvents txtLogPageDepth As System.Windows.Forms.TextBox
    Friend WithEvents chkPageNoFrom As System.Windows.Forms.RadioButton
    Friend WithEvents chkPageNumber As System.Windows.Forms.RadioButton
    Friend WithEvents cmbLang As System.Windows.Forms.ComboBox
    Friend WithEvents lblLang As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbLogoPosition As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFarsiFont As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEnglishFont As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPaperSize As System.Windows.Forms.ComboBox
    Public WithEvents lblPaperSize As System.Windows.Forms.Label
    Public WithEvents lblPageNumbering As System.Windows.Forms.Label
    Friend WithEvents lnkLogDesign As System.Windows.Forms.LinkLabel
    Public WithEvents chkPrintFilter As System.Windows.Forms.CheckBox
    Public WithEvents cmbUnits As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents chkCompanyName As System.Windows.Forms.CheckBox
End Class
End Namespace
