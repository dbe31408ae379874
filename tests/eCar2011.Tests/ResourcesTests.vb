Imports System.Drawing
Imports System.Resources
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

    ' What a form designer's ComponentResourceManager(GetType(frmEmployee)) reads: the resources
    ' named after the form's full type name in the program's assembly.
    <Fact>
    Public Sub FormResourcesGiveIconAndImages()
        Dim resources As New ResourceManager("eCar2011.frmEmployee", GetType(eCar2011.Program).Assembly)
        Assert.IsType(Of Icon)(resources.GetObject("$this.Icon"))
        Assert.IsAssignableFrom(Of Image)(resources.GetObject("ToolStripButton4.Image"))
    End Sub

End Class
