''' <summary>
''' The windows read their icons and images through ComponentResourceManager and My.Resources
''' while they are built; without those resources no window opens.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Public Sub AWindowBuildsWithItsIconAndImages()
        Using ventana As New lornevo.Pagofac()
            Assert.NotNull(ventana.Icon)
            Assert.NotNull(ventana.PictureBox13.Image)
        End Using
    End Sub
End Class
