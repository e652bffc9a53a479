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

End Class
