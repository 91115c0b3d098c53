Public Class Form1Tests

    ' The start: My.Forms makes the help window with New Form1, which reads its art from Form1.resx.
    <Fact>
    Public Sub StartMakesHelpWindowFromItsResources()
        Using form As New Form1
            Assert.Equal("웹 도움말 보기", form.Text)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

End Class
