' Main MDI window of the application: it sets its caption when constructed, closes its child
' windows in a fixed order by form type, and asks for confirmation before the application quits.
' Navigate closes the test and tool windows first, then soil logs, then boreholes, then projects,
' and finally the remaining listing and configuration windows. On a confirmed exit, the closing
' handler closes the database connection and releases the image list before calling
' Application.Exit. If the user refuses, the handler cancels the close.
Imports ObbeRa_Tests.JaldetiaTolls
Imports System.ComponentModel
Imports C1.C1Report
Imports C1.Win.C1Chart
Imports C1.Win.C1Ribbon
Imports System.Drawing.Drawing2D


Namespace GeotechApp
Partial Class MainForm

    Public _isLoaded As Boolean

    ''' <summary>
    ''' Disposed in the closing handler only when it is not Nothing, so the exit path still works if
    ''' it was never created.
    ''' </summary>
    Private c1ImageList As ImageList

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = "ObbeRa"

    End Sub


    ''' <summary>
    ''' The outer loop's bound is read once, so it runs once for each child open at the start, and
    ''' every pass repeats all groups in the same order. A child that is still open after Close, for
    ''' example because its closing was cancelled, gets another attempt on the next pass. With no
    ''' children open, nothing runs.
    ''' </summary>
    Public Sub Navigate(Optional ByVal sender As String = "")
        '************************************************************************************
        ' ===================================================================================
        '              Public Sub Navigate(Optional ByVal sender As String = "")
        '                Called from: - Project/borehole closing
        ' -----------------------------------------------------------------------------------
        ' This procedure close all children MDI forms. If any one is not saved, it request
        ' the question to save and so on...
        '***********************************************************************************

        Dim i As Integer
        Dim childForm As Form
        Dim totFormOpen As Integer

        ' Closes all others forms (ordered by their form type)
        '-----------------------------------------------------
        For j As Integer = 1 To Me.MdiChildren.Count

            ' The count is read again before each group because the closes in the previous group
            ' shrink MdiChildren.
            totFormOpen = Me.MdiChildren.Count

            ' Walking indices from high to low keeps the lower indices valid while closed forms
            ' drop out of MdiChildren. With 3 children, closing index 2 leaves indices 0 and 1
            ' pointing at the same forms.
            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmTestPSD Or TypeOf childForm Is frmTestATT Or TypeOf childForm Is frmTestW Or TypeOf childForm Is frmTestFD Or TypeOf childForm Is frmTestCHM Or TypeOf childForm Is frmTestKcst Or TypeOf childForm Is frmTestKfall Or TypeOf childForm Is frmTestLefranc Or
                TypeOf childForm Is frmTestUCT Or TypeOf childForm Is frmTestTX Or TypeOf childForm Is frmTestOED Or TypeOf childForm Is frmTestSBT Or TypeOf childForm Is frmTestCOM Or TypeOf childForm Is frmCalculator Or TypeOf childForm Is frmManagementLicenze Or TypeOf childForm Is frmSieveSet Then
                    childForm.Close()
                End If
            Next

            totFormOpen = Me.MdiChildren.Count

            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmSoilLog Then
                    childForm.Close()
                End If
            Next

            totFormOpen = Me.MdiChildren.Count

            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmBoreholes Then
                    childForm.Close()
                End If
            Next

            ' Projects are closed only after the test, soil log and borehole groups have been
            ' handled in this pass.
            totFormOpen = Me.MdiChildren.Count

            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmProjects Then
                    childForm.Close()
                End If
            Next


            totFormOpen = Me.MdiChildren.Count

            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmPathologies Or TypeOf childForm Is frmConcreteWorks Or TypeOf childForm Is frmQualityControlDocuments Or TypeOf (childForm) Is frmSoilSummary Then
                    childForm.Close()
                End If
            Next

            totFormOpen = Me.MdiChildren.Count

            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmTestsSummary Or TypeOf childForm Is frmUserDefinedItem Or TypeOf (childForm) Is frmContractorsList Or TypeOf childForm Is frmQualityLevels Or TypeOf childForm Is frmFinalUsers Or TypeOf childForm Is frmActivityTypes Or TypeOf childForm Is frmTestsTypes Or TypeOf (childForm) Is frmDBConfiguration Or TypeOf childForm Is frmUM Then
                    childForm.Close()
                End If
            Next

            totFormOpen = Me.MdiChildren.Count

            ' This is the last group of a pass. A child of any type not listed in these groups is
            ' never closed by this method.
            For i = totFormOpen - 1 To 0 Step -1
                childForm = Me.MdiChildren(i)
                If TypeOf childForm Is frmSoils Or TypeOf childForm Is frmChangeLogs Or TypeOf childForm Is frmChangeItems Then
                    childForm.Close()
                End If
            Next

        Next j

    End Sub

    Private Sub frmMain_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        Dim result As Integer

        ' Application.Exit below raises this event again on this still-open form: that close was already confirmed.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub

        ' Only Yes and No buttons are shown, so the result is vbYes or vbNo. The text names the
        ' form caption, which the constructor sets to "ObbeRa".
        result = MsgBox("Sei sicuro di voler uscire da " & Me.Text & "?", vbExclamation + vbYesNo)

        If result = vbYes Then

            ' Close the connection to the database
            ObbeRanavigator.modNLnav.CloseDataBaseConnection()

            If Not c1ImageList Is Nothing Then
                c1ImageList.Dispose()
            End If

            ' Reached only after the database connection is closed and the image list is released,
            ' so both happen before the remaining forms are closed.
            Application.Exit()
        Else
            ' Cancelling keeps the main window and its children open and leaves the database
            ' connection untouched.
            e.Cancel = True

        End If

    End Sub
End Class
End Namespace
