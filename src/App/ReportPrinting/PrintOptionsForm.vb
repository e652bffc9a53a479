' A print-options window that can reveal its logo controls and redraw them, with Save and Cancel
' buttons. Revealing the logo options leads to a redraw of the whole form, then a second redraw of
' the logo image by itself.
Imports System.Drawing.Printing
Namespace App.ReportPrinting
Partial Friend Class PrintOptionsForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' These dialog fields are public, so code outside the form can reach them; no method in this
	''' class uses them.
	''' </summary>
	Public _openFileDialog As System.Windows.Forms.OpenFileDialog
	Public _fontDialog As System.Windows.Forms.FontDialog
	Public _colorDialog As System.Windows.Forms.ColorDialog

    Private Sub chkGuideLines_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGuideLines.Move
    End Sub

    Private Sub btnDelLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelLogo.Click
    End Sub

    Private Sub txtCoAbout_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCoAbout.TextChanged
    End Sub

    ''' <summary>
    ''' Makes the logo buttons and image visible before calling PaintComponent and PaintPreview, so
    ''' both repaints run with those controls already shown.
    ''' </summary>
    Private Sub ShowLogoOptions()
        btnLogo.Visible = True
        btnDelLogo.Visible = True
        imgLogo.Visible = True
        PaintComponent()
        PaintPreview()
    End Sub

    Private Sub PaintComponent()
        ' Refresh invalidates the form and its child controls and repaints them at once, before it
        ' returns.
        Me.Refresh()
    End Sub

    Private Sub PaintPreview()
        ' Redraws only the logo image and not the rest of the form.
        imgLogo.Refresh()
    End Sub

    ''' <summary>
    ''' Save and Cancel both only close the form, so they behave the same here.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
End Namespace
