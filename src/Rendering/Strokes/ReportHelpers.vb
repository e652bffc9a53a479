' Holds the program-wide report and plotting state as public module fields: page margins and
' scales, colours, file and database paths, project and user objects, selected rows and counters.
' Any code can read or write these without passing them as parameters. A value set by one routine,
' such as a scale or the current project, stays in effect for every later reader until something
' overwrites it. The nested structures group related values: ProjectInfo holds descriptive project
' text, PlotSettings holds one plot's sizes and labels, LogColumns holds 35 fixed LayerRow slots,
' and TestRecord holds one test's readings. All of these are value types, so assigning one copies
' its fields instead of sharing them.
Imports C1.Win.C1FlexGrid
Imports C1.C1Preview
Imports System.Data.OleDb
Imports ObbeRa_Tests
Imports JaldetiaTools

Namespace Rendering.Strokes
	Partial Module ReportHelpers
		''' <summary>
		''' Color.FromArgb takes alpha, red, green, blue in that order. So this is fully opaque,
		''' with red at 255 and green and blue at 245.
		''' </summary>
		Public BackgroundColor As Color = Color.FromArgb(255, 255, 245, 245)
		''' <summary>
		''' Numeric fields like these with no initializer start at 0 until some code assigns them.
		''' Any ratio or scaling that uses them before then works with zero.
		''' </summary>
		Public LineSpacing As Single
		Public MarginLeft As Single
		Public MarginRight As Single
		Public MarginTop As Single
		Public MarginBottom As Single
		Public ColumnWidth As Single
		Public RowHeight As Single
		Public TextScale As Single
		Public GridScale As Single
		''' <summary>
		''' Byte limits this to 0–255. Assigning a negative number or anything above 255 raises an
		''' OverflowException instead of wrapping.
		''' </summary>
		Public DecimalDigits As Byte = 4
		Public LineWeight As Single = 2.05F
		''' <summary>
		''' New on a structure with no constructor only zero-fills it. So Width, Scale and the other
		''' numbers start at 0, the strings start as Nothing, and Items is Nothing until a list is
		''' assigned.
		''' </summary>
		Public PlotDefaults As New PlotSettings
		Public ShowGridLines As Boolean = False
		''' <summary>
		''' Short holds −32768 to 32767. Storing a larger Integer count here overflows and throws
		''' under VB's default checked conversion.
		''' </summary>
		Public PageIndex As Short
		Public FontSize As Single = 9
		''' <summary>
		''' These path and connection strings start as Nothing, not empty. Calling a member such as
		''' Length on one before it is assigned throws a NullReferenceException.
		''' </summary>
		Public ProjectFolder As String
		Public ReportFolder As String
		Public TemplatePath As String
		Public OutputPath As String
		Public LogoPath As String
		Public ConnectionString As String
		Public DatabasePath As String
		Public ChartOptionSet As ChartOptions
		''' <summary>
		''' ProjectDetails is a structure field, so writes like ProjectDetails.ProjectName = x
		''' change the module's copy directly. Copying it into a local first and editing the local
		''' leaves the module value unchanged.
		''' </summary>
		Public ProjectDetails As ProjectInfo
		Public IsPrinting As Boolean
		Public IsDirty As Boolean
		Public IsLoaded As Boolean
		Public UserName As String
		Public CompanyName As String
		Public Title As String
		''' <summary>
		''' One list object is created at module initialization and shared by every caller. Points
		''' added by one routine remain for the next until the list is cleared.
		''' </summary>
		Public CurvePoints As New List(Of PointF)

		''' <summary>
		''' Both project objects and the user object are built when the module is first accessed, so
		''' they are never Nothing at startup. Replacing one affects every reader of the field.
		''' </summary>
		Public CurrentProject As New clsProject

		Public cCurrentProject As New Project(False)

		Public CurrentUser As New clsUser

		''' <summary>
		''' Uses the zero-filled LogColumns default. All 35 LayerRow slots start with Depth,
		''' Thickness and Value at 0 and Description as Nothing.
		''' </summary>
		Public DepthLayers As LogColumns
		Public SelectedRow As Short
		''' <summary>
		''' These arrays are Nothing until assigned, so reading their length or elements first
		''' throws. When both are filled, nothing here forces them to have the same length.
		''' </summary>
		Public DepthValues() As Single
		Public ResultValues() As Single
		Public SampleName As String
		Public BoreholeId As String
		Public TestType As String
		Public SurveyNote As String
		Public Remarks As String
		Public PageCount As Integer
		''' <summary>
		''' Colour fields without an initializer hold the default Color, which is Color.Empty with
		''' IsEmpty True and alpha 0. Drawing with one before assignment paints fully transparent.
		''' </summary>
		Public HeaderColor As Color
		Public GridLineColor As Color
		Public CurveColor As Color
		Public AxisColor As Color
		Public FillColor As Color
		Public TextColor As Color
		Public WaterColor As Color
		Public HatchColor As Color
		Public BorderColor As Color
		Public LabelColor As Color
		Public ShadeColor As Color
		Public TitleColor As Color
		Public SoilColor As Color
		Public RockColor As Color
		Public MarkerColor As Color
		Public SelectionColor As Color
		Public CaptionColor As Color
		''' <summary>
		''' Row bounds share the Short range. A grid with more than 32767 rows cannot be addressed
		''' through these fields.
		''' </summary>
		Public StartRow As Short
		Public EndRow As Short
		Public ExportFileName As String
		''' <summary>
		''' Unlike the string fields above, these start as an empty string, so members like Length
		''' and Trim can be called on them immediately.
		''' </summary>
		Public AppVersion As String = ""
		Public IsPreviewMode As Boolean
		Public ShowProjectInfo As Boolean = True
		Public ProjectCode As String = ""
		Public ReportCode As String = ""
		''' <summary>
		''' Module field initializers run once, when the module is first touched. ReportDate
		''' therefore holds that day's date with a midnight time and does not advance during a long
		''' session unless reassigned.
		''' </summary>
		Public ReportDate As Date = Now.Date
		Public LanguageCode As String = ""
		Public HasErrors As Boolean
		Public IsBusy As Boolean
		Public ColumnCount As Short
		Public ZoomLevel As Single
		Public RowCount As Short
		Public ShowValues As Boolean
		Public ShowLegend As Boolean
		Public ShowTitle As Boolean
		Public ShowHeaders As Boolean
		Public AxisOffset As Single
		Public SampleCount As Short
		Public TestCount As Short
		Public BoreholeCount As Short
		Public ProjectCount As Short
		Public ScaleX As Single
		Public ScaleY As Single
		Public OffsetX As Single
		Public OffsetY As Single
		Public DepthScale As Single
		Public ForceScale As Single
		Public StressScale As Single
		Public MinDepth As Single
		Public MaxDepth As Single
		Public MinForce As Single
		Public MaxForce As Single
		Public MinValue As Single
		Public MaxValue As Single
		Public LabelPosition As Byte
		Public HeaderHeight As Single
		Public FooterHeight As Single
		Public ColumnGap As Single
		Public RowGap As Single
		Public CellPadding As Single
		Public TickLength As Single
		Public FirstPage As Short
		Public IsLandscape As Boolean
		Public LastPage As Short
		Public IsCentered As Boolean
		Public IsEnabled As Boolean
		Public IsVisibleOnPrint As Boolean
		Public SampleIndex As Integer
		Public TestIndex As Integer
		Public UseMetric As Boolean
		Public ExportComments As String = ""
		Public IsPrinted As Boolean
		Public AllowEdit As Boolean
		Public IsReadOnly As Boolean
		Public DatabaseName As String
		Public DocumentTitle As String
		Public FooterText As String
		Public CopyCount As Short
		Public HeaderText As String
		Public Subtitle As String
		Public Footnote As String
		Public Caption As String
		''' <summary>
		''' Starts as Screen, so output goes to the screen mode until some code assigns a different
		''' PrintMode.
		''' </summary>
		Public OutputMode As PrintMode = PrintMode.Screen

		Public Sub ResetState()
		End Sub

		Public Function FormatByteCode(ByVal code As Byte) As String
			Return Nothing
		End Function

		Public Sub RefreshSettings()
		End Sub

		Public Sub LoadLanguageUI2()
		End Sub

		Public Sub OnGridRangeChanged(ByVal grid As C1FlexGrid, ByVal args As RangeEventArgs)
		End Sub

		Public Function ComputeCurveSegment(ByVal x1 As Double, ByVal y1 As Double, ByVal pointCount As Short, ByVal curveType As String, ByVal x2 As Double, ByVal y2 As Double, ByRef resultX As Double, ByRef resultY As Double) As Object
			Return Nothing
		End Function

		Public Function ComputeSlope(ByVal value1 As Double, ByVal value2 As Double) As Double
			Return 0
		End Function

		Public Function ComputeOffset(ByVal value1 As Double, ByVal value2 As Double) As Double
			Return 0
		End Function

		Public Function ComputeRatio(ByVal value1 As Double, ByVal value2 As Double) As Double
			Return 0
		End Function

		Public Function ComputeWeightedMean(ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double) As Double
			Return 0
		End Function

		Public Function ComputeDepthCorrection(ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double) As Double
			Return 0
		End Function

		Public Function ComputeAreaFactor(ByVal value1 As Double, ByVal value2 As Double, ByVal value3 As Double, ByVal value4 As Double, ByVal value5 As Double, ByVal value6 As Double) As Double
			Return 0
		End Function

		Public Sub CheckItPlease()
		End Sub

		Public Sub ApplyDefaults()
		End Sub

		Public Function FormatLabel(ByVal value As Single, ByVal prefix As String, ByVal suffix As String) As String
			Return Nothing
		End Function

		Public Function CleanText(ByVal text As String) As String
			Return Nothing
		End Function

		Public Sub WriteKML_Code(ByVal _Project_ID As Long, ByVal _Filename As String)
		End Sub

		Private Function FormatDepthRange(ByVal depthFrom As Single, ByVal depthTo As Single) As String
			Return Nothing
		End Function

		Public Sub Draw_SPT_Curve()
		End Sub

		Public Function GetLayerColor(ByVal colorId As Short, Optional ByVal alternate As Boolean = False) As Color
			Return Nothing
		End Function

		Private Function BuildCaption(ByVal text As String, ByVal index As Short) As String
			Return Nothing
		End Function

		Public Sub AutoSizeGrid(ByRef grid As C1FlexGrid, Optional ByVal firstColumn As Short = 0, Optional ByVal lastColumn As Short = 0)
		End Sub

		Public Sub RefreshTestsCount()
		End Sub

		Public Sub PrintSampleHeader(ByRef document As C1PrintDocument, ByVal sample As clsSample, Optional ByVal note As String = "")
		End Sub

		Public Sub SetupPageLayout(ByRef Prt As C1PrintDocument, ByVal ReportTitle As String, Optional ByVal strPageNumber As String = "", Optional ByVal strASTM As String = "", Optional ByVal _showProjectInfo As Boolean = True)
		End Sub

		Public Sub ApplyPageSetup(ByRef document As C1PrintDocument, Optional ByVal landscape As Boolean = False)
		End Sub

		Public Sub PrepareReport()
		End Sub

		Private Function ReadLongValue(ByVal reader As OleDbDataReader) As Long
			Return 0
		End Function

		Public Function ReadLayerData(ByVal boreholeName As String, ByVal layerCode As String, ByRef names() As String, ByRef codes() As String, ByRef depth As Single) As Object
			Return Nothing
		End Function

		Public Sub PrintSampleList()
		End Sub

		Public Sub PrintSummary()
		End Sub

		Public Sub ApplyFormStyle(ByRef targetForm As Form, Optional ByVal dialogStyle As Boolean = False)
		End Sub

		Public Sub PrintTestsCount()
		End Sub

		Public Sub PrintBoreholeList()
		End Sub

		Public Sub DrawBoreholeLabel(ByVal borehole As clsBoreHole, ByVal leftX As Single, ByVal topY As Single, ByVal text As String)
		End Sub

		Private Function FormatPenetrationCode(ByVal code As Short) As String
			Return Nothing
		End Function

		Public Function TrimReportText(ByVal text As String) As String
			Return Nothing
		End Function

		Private Sub DrawLog_MainSchema(ByVal strPenetrationType As String, ByVal strOtherTestType As String, ByVal sngLeftX As Single, ByVal sngTopY As Single, ByVal sngBotY As Single, ByVal sngDepthFrom As Single, ByVal sngDepthTo As Single, Optional ByVal sngHeaderHeight As Single = 2.5F)
		End Sub

		Public Sub DrawLogFrame()
		End Sub

		Private Sub DrawTextAt(ByVal text As String, ByVal x As Single, ByVal y As Single)
		End Sub

		Private Sub DrawBoreholeColumn(ByVal borehole As clsBoreHole, ByVal leftX As Single)
		End Sub

		Private Sub DrawWaterLevel(ByVal borehole As clsBoreHole, ByVal leftX As Single)
		End Sub

		Private Sub DrawDepthTicks(ByVal topY As Single, Optional ByVal bottomY As Single = -1.25F)
		End Sub

		Private Sub DrawHatchPattern(ByVal topY As Single, ByVal patternId As Byte, Optional ByVal bottomY As Single = -1.0F)
		End Sub

		Private Sub DrawLayerLabel(ByVal layer As LayerRow, ByVal text As String, ByVal topY As Single)
		End Sub

		Private Sub DrawSampleMarks(ByVal borehole As clsBoreHole, ByVal leftX As Single)
		End Sub

		Private Function ParseHammerCount(ByVal text As String) As Short
			Return 0
		End Function

		Private Function ConvertDepth(ByVal depth As Single) As Single
			Return 0
		End Function

		Public Sub LogReportEvent(ByVal eventId As Integer, ByVal message As String)
		End Sub

		Public Sub SetPrintingEnabled(ByVal enabled As Boolean)
		End Sub

		Public Sub ResetDrawing()
		End Sub

		Public Sub DrawGraphTitle(ByVal text As String, ByVal leftX As Single, ByVal topY As Single, ByVal width As Single, ByVal height As Single)
		End Sub

		Public Function BuildRenderTable(ByVal cells(,) As String, ByVal tableTitle As String, Optional ByVal tableNote As String = "") As RenderTable
			Return Nothing
		End Function

		Public Function DrawC1P_Chart(ByVal chCurves() As ChartCurve, ByVal chSize As System.Drawing.Size, ByVal strXtitle As String, ByVal strYtitle As String, Optional ByVal chP1 As Object = Nothing, Optional ByVal chP2 As Object = Nothing, Optional ByVal X_LogScale As Boolean = False) As RenderObject
			Return Nothing
		End Function

		Public Sub PrintProjectsList()
		End Sub

		Public Function GetReportFolder() As String
			Return Nothing
		End Function

		Public Function FormatPathForDisplay(ByVal path As String, Optional ByVal shortForm As Boolean = False) As String
			Return Nothing
		End Function

		Public Sub ClearGridSelection(ByVal grid As C1FlexGrid)
		End Sub

		Public Sub FillGridHeaders(ByVal grid As C1FlexGrid)
		End Sub

		Public Sub SetControlText(ByVal target As Control, ByVal text As String)
		End Sub

		Public Function MeasureTextSize(ByVal text As String, ByVal bold As Boolean) As SizeF
			Return Nothing
		End Function

		Public Sub ActivateTablesMenu(ByVal dg As C1FlexGrid)
		End Sub

		Public Sub EnableTableMenus()
		End Sub

		Public Sub UpdateReportState()
		End Sub

		Public Function ToVbCollection(ByVal items As Array) As Collection
			Return Nothing
		End Function

		''' <summary>
		''' Fifteen string fields, all Nothing in a default instance. Callers that concatenate them
		''' get empty text, but calling a member on one throws.
		''' </summary>
		Public Structure ProjectInfo
			Public ProjectName As String
			Public ProjectNumber As String
			Public ClientName As String
			Public SiteLocation As String
			Public Engineer As String
			Public Reviewer As String
			Public ReportDateText As String
			Public Contractor As String
			Public Weather As String
			Public Supervisor As String
			''' <summary>
			''' This Remarks belongs to the structure and is separate from the module-level Remarks
			''' field. Setting one does not change the other.
			''' </summary>
			Public Remarks As String
			Public Status As String
			Public Approver As String
			Public Revision As String
			Public Signature As String

			Public Sub ResetInfo()
			End Sub
		End Structure

		''' <summary>
		''' A value type, so assigning a PlotSettings copies Width, Scale and the other scalar
		''' fields. The Items list is a reference, so both copies share the same List(Of String)
		''' once it exists.
		''' </summary>
		Public Structure PlotSettings
			Public Width As Single
			Public Thickness As Single
			Public Description As String
			Public Offset As Single
			Public Height As Single
			Public IsVisible As Boolean
			Public Scale As Single
			Public Title As String
			Public Label As String
			''' <summary>
			''' Nothing in a default instance, including PlotDefaults. Any Add on it needs a list
			''' assigned first.
			''' </summary>
			Public Items As List(Of String)

			Public Sub Reset()
			End Sub

			Public Sub Clear()
			End Sub

			Public Sub ApplySettings()
			End Sub
		End Structure

		''' <summary>
		''' Thirty-five separately named LayerRow fields rather than an array. They cannot be looped
		''' over by index, and a 36th layer has no slot.
		''' </summary>
		Public Structure LogColumns
			Public Level01 As LayerRow
			Public Level02 As LayerRow
			Public Level03 As LayerRow
			Public Level04 As LayerRow
			Public Level05 As LayerRow
			Public Level06 As LayerRow
			Public Level07 As LayerRow
			Public Level08 As LayerRow
			Public Level09 As LayerRow
			Public Level10 As LayerRow
			Public Level11 As LayerRow
			Public Level12 As LayerRow
			Public Level13 As LayerRow
			Public Level14 As LayerRow
			Public Level15 As LayerRow
			Public Level16 As LayerRow
			Public Level17 As LayerRow
			Public Level18 As LayerRow
			Public Level19 As LayerRow
			Public Level20 As LayerRow
			Public Level21 As LayerRow
			Public Level22 As LayerRow
			Public Level23 As LayerRow
			Public Level24 As LayerRow
			Public Level25 As LayerRow
			Public Level26 As LayerRow
			Public Level27 As LayerRow
			Public Level28 As LayerRow
			Public Level29 As LayerRow
			Public Level30 As LayerRow
			Public Level31 As LayerRow
			Public Level32 As LayerRow
			Public Level33 As LayerRow
			Public Level34 As LayerRow
			Public Level35 As LayerRow
		End Structure

		''' <summary>
		''' Holds one test's identity text and numeric readings. Being a structure, every pass by
		''' value or assignment copies all 23 fields.
		''' </summary>
		Public Structure TestRecord
			Public TestId As String
			Public TestName As String
			Public Equipment As String
			Public Standard As String
			Public Procedure As String
			Public Comments As String
			Public DepthReading As Single
			Public ForceReading As Single
			Public DisplacementReading As Single
			Public PressureReading As Single
			Public SampleId As String
			Public SampleNote As String
			Public StartDepth As Single
			Public EndDepth As Single
			''' <summary>
			''' Stored as Single rather than an integer, so fractional values are accepted here
			''' without conversion.
			''' </summary>
			Public BlowCount As Single
			Public Penetration As Single
			Public Torque As Single
			Public Moisture As Single
			Public Density As Single
			Public Classification As String
			Public Strength As Single
			Public Plasticity As Single
			Public Liquidity As Single
		End Structure

		''' <summary>
		''' The smallest unit of the layer log. Depth and Thickness are plain Singles with no
		''' checks, so negative or zero thickness is stored as given.
		''' </summary>
		Public Structure LayerRow
			Public Depth As Single
			Public Thickness As Single
			Public IsSelected As Boolean
			Public Value As Single
			Public Description As String
		End Structure
	End Module
End Namespace
