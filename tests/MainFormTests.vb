''' <summary>
''' Checks MainForm's start-up state, its exit question and how Navigate closes MDI children, with
''' each test on its own MainForm. The exit test puts a connection in modNLnav and has a
''' MessageBoxAnswerer reply No, then Yes. The first Close leaves the form open and the connection
''' set; the second disposes the form and clears the connection, and both times the same question is
''' asked. The Navigate tests record FormClosed events in order and show that children of the
''' ChildForms.vb classes close in a fixed order, that a cancelled close is tried again, and that a
''' plain Form stays open.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartsAsTheObbeRaMdiWindowWithRibbonImages()
        Using form As New GeotechApp.MainForm()
            Assert.Equal("ObbeRa", form.Text)
            Assert.True(form.IsMdiContainer)
            Assert.NotNull(form.btnPSD.Image)
            Assert.NotNull(form.btnPSD.LargeImage)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAsksAndOnlyYesReleasesTheConnectionAndCloses()
        Dim connection As New SqlClient.SqlConnection()
        ObbeRanavigator.modNLnav.DataBaseConnection = connection
        Dim form As New GeotechApp.MainForm()
        form.Show()
        Using answerer As New MessageBoxAnswerer(DialogResult.No, DialogResult.Yes)
            form.Close()
            Assert.False(form.IsDisposed)
            Assert.Same(connection, ObbeRanavigator.modNLnav.DataBaseConnection)

            form.Close()
            Assert.True(form.IsDisposed)
            Assert.Null(ObbeRanavigator.modNLnav.DataBaseConnection)
            Dim question = "Sei sicuro di voler uscire da ObbeRa?"
            Assert.Equal({question, question}, answerer.Questions)
        End Using
    End Sub

    <Fact>
    Public Sub NavigateClosesTheChildrenGroupByGroup()
        Using form As New GeotechApp.MainForm()
            form.Show()
            Dim closed As New List(Of String)
            ' The children are opened in an order unlike the expected one, so the assertion tests
            ' Navigate's own order.
            For Each child As Form In {New frmProjects(), New frmTestPSD(), New frmSoils(), New frmConcreteWorks(), New frmBoreholes(), New frmSoilLog(), New frmTestsSummary()}
                child.MdiParent = form
                AddHandler child.FormClosed, Sub(sender, e) closed.Add(sender.GetType().Name)
                child.Show()
            Next

            form.Navigate()

            Assert.Equal({"frmTestPSD", "frmSoilLog", "frmBoreholes", "frmProjects", "frmConcreteWorks", "frmTestsSummary", "frmSoils"}, closed)
            Assert.Empty(form.MdiChildren)
        End Using
    End Sub

    <Fact>
    Public Sub NavigateRetriesACancelledCloseAndLeavesUnnamedFormsOpen()
        Using form As New GeotechApp.MainForm()
            form.Show()
            Dim cancelling As New frmTestPSD() With {.MdiParent = form}
            ' The first FormClosing cancels and the next allows it, so IsDisposed proves Navigate
            ' retried.
            Dim refusals = 1
            AddHandler cancelling.FormClosing, Sub(sender, e)
                                                   e.Cancel = refusals > 0
                                                   refusals -= 1
                                               End Sub
            Dim unnamed As New Form() With {.MdiParent = form}
            cancelling.Show()
            unnamed.Show()

            form.Navigate()

            Assert.True(cancelling.IsDisposed)
            Assert.Equal({unnamed}, form.MdiChildren)
        End Using
    End Sub

End Class
