Imports rasst.My

Public Class StartTests
    ''' <summary>
    ''' Form1 is shown without waiting for the key check; the test only checks that its picture,
    ''' icon and button caption are loaded.
    ''' </summary>
    <Fact>
    Public Sub Form1ShowsWithItsControlsAndPictures()
        UI.Run(Sub()
                   Dim f = MyProject.Forms.Form1
                   f.Show()
                   Application.DoEvents()
                   Assert.True(f.Visible)
                   Assert.NotNull(f.Image1.Image)
                   Assert.NotNull(f.Icon)
                   Assert.Equal("Расчет", f.Command39.Text)
               End Sub)
    End Sub
End Class
