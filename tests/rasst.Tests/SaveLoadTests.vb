Imports rasst.My

' Command59 saves the whole calculation to a .rss file and Command58 loads it back.
Public Class SaveLoadTests
    ''' <summary>
    ''' One file round trip with two refusals. A save to a file held open fails and a later save
    ''' writes. A load from a held file changes nothing and a later load restores every value. The
    ''' recalculated total must then equal the one taken before saving.
    ''' </summary>
    <Fact>
    Public Sub SavedCalculationLoadsBackWithItsSelectionsAndTotal()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".rss")
                   UI.Click(f.Image1)
                   ' The demo cap clamps Text5 to 10, as DemoCapClampsStripLength shows ("25"
                   ' becomes " 10"), so 8 is kept as typed.
                   f.Text5.Text = "8"
                   f.Combo1.Text = "400"
                   f.Combo2.Text = "500"
                   f.Combo13.SelectedIndex = 0
                   f.Combo4.SelectedIndex = 0
                   ' A cleared selection is saved as well; after loading, Combo5 must come back as
                   ' -1 and not as the 0 set before the load.
                   f.Combo5.SelectedIndex = -1
                   MyProject.Forms.Form7.Text1(11).Text = "100"
                   MyProject.Forms.Form8.T1(9).Text = "1450"
                   MyProject.Forms.Form12.Text36(14).Text = "8.5"
                   MyProject.Forms.Form12.Text37(14).Text = "2500"
                   ' Press activates Form1 first, since its change handlers act only after
                   ' activation. Command39 then puts the total into Label43.
                   UI.Press(f.Command39)
                   Dim total = f.Label43.Text
                   f.getfileSave.FileName = path
                   ' A file that another program holds open is refused with a message, and the next save still writes.
                   Using held As New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.ReadWrite, IO.FileShare.None)
                       Assert.Contains("Сохранение данных: Ошибка записи файла", MessageBoxes.Answer(Sub() UI.Press(f.Command59)))
                   End Using
                   ' With no answers, the save dialog is accepted with getfileSave.FileName and
                   ' every message box gets OK.
                   MessageBoxes.Answer(Sub() UI.Press(f.Command59))
                   Assert.True(New IO.FileInfo(path).Length > 0)

                   ' Another calculation in its place, in forms as new as a restart gives.
                   MyProject.Forms.Form8 = Nothing
                   MyProject.Forms.Form12 = Nothing
                   ' Each value here differs from the saved one, so every later assert shows the
                   ' load replacing it.
                   f.Text5.Text = "3"
                   f.Combo4.SelectedIndex = -1
                   f.Combo5.SelectedIndex = 0
                   MyProject.Forms.Form7.Text1(11).Text = "0"
                   f.getfileOpen.FileName = path
                   Using held As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None)
                       Assert.Contains(MessageBoxes.Answer(Sub() UI.Press(f.Command58)), Function(m) m.StartsWith("Сохранение данных: Ошибка чтения файла"))
                   End Using
                   ' The refused load leaves Form1 as it was.
                   Assert.Equal("3", f.Text5.Text)
                   MessageBoxes.Answer(Sub() UI.Press(f.Command58))

                   Assert.Equal("8", f.Text5.Text)
                   Assert.Equal(0, f.Combo13.SelectedIndex)
                   Assert.Equal(0, f.Combo4.SelectedIndex)
                   Assert.Equal(-1, f.Combo5.SelectedIndex)
                   Assert.Equal("100", MyProject.Forms.Form7.Text1(11).Text)
                   Assert.Equal("1450", MyProject.Forms.Form8.T1(9).Text)
                   Assert.Equal("8.5", MyProject.Forms.Form12.Text36(14).Text)
                   Assert.Equal("2500", MyProject.Forms.Form12.Text37(14).Text)
                   UI.Press(f.Command39)
                   Assert.Equal(total, f.Label43.Text)
                   IO.File.Delete(path)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelledSaveWritesNothing()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   ' GetTempFileName creates an empty file, so a length still 0 shows that nothing
                   ' was written after Cancel.
                   Dim path = IO.Path.GetTempFileName()
                   f.getfileSave.FileName = path
                   ' Cancel is the only answer, so it goes to every dialog and box that the click
                   ' shows.
                   MessageBoxes.Answer(Sub() UI.Press(f.Command59), DialogResult.Cancel)
                   Assert.Equal(0, New IO.FileInfo(path).Length)
                   IO.File.Delete(path)
               End Sub)
    End Sub
End Class
