''' <summary>
''' Checks that clicking btnSave or btnCancel, found anywhere in the shown PrintOptionsForm, closes
''' and disposes the form.
''' </summary>
Public Class PrintOptionsFormTests

    <Theory>
    <InlineData("btnSave")>
    <InlineData("btnCancel")>
    Public Sub OpensAndTheButtonClosesIt(buttonName As String)
        Dim dialog As New App.ReportPrinting.PrintOptionsForm()
        dialog.Show()

        DirectCast(dialog.Controls.Find(buttonName, True)(0), Button).PerformClick()

        Assert.True(dialog.IsDisposed)
    End Sub

End Class
