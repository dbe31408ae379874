Imports System.Drawing
Imports Xunit

' The program's images are blank placeholders (src/Resources); these check that the build embeds
' them under the names the code asks for and that they read back as images at run time.
Public Class ResourcesTests

    <Fact>
    Public Sub MyResourcesGiveImages()
        Dim picture As Bitmap = eCar2011.My.Resources._00
        Assert.NotNull(picture)
        Assert.NotNull(eCar2011.My.Resources.Document_Folder_2)
    End Sub

    ' frmEmployee's designer reads its icon and toolbar images through a ComponentResourceManager.
    <Fact>
    Public Sub FormResourcesGiveIconAndImages()
        Using f As New eCar2011.frmEmployee
            Assert.NotNull(f.Icon)
            Assert.NotNull(f.ToolStripButton4.Image)
        End Using
    End Sub

End Class
