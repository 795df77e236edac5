' The program's start: its main form Menu, created as My.Application creates it.
Public Class StartTests
    <Fact>
    Public Sub MenuLoadsAndCreatesItsThreeFolders()
        Ui.Run(Sub()
                   Dim menu = Global.PELNELIA.My.MyProject.Forms.Menu
                   menu.Show()
                   Assert.True(menu.Visible)
                   Assert.True(Directory.Exists("C:\CmMusic"))
                   Assert.True(Directory.Exists("C:\CmPictures"))
                   Assert.True(Directory.Exists("C:\CmFiles"))
               End Sub)
    End Sub
End Class
