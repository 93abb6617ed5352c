Imports rasst.My

' The start-up's key check on this machine (an unregistered copy), the response-key path and
' the demo caps.
Public Class LicenceTests
    <Fact>
    Public Sub StartUpEndsInDemoMode()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Assert.Contains("Сообщение программы: Программа работает в демонстрационном режиме !", MessageBoxes.All)
                   Assert.Equal(-1.0, rasst.Module1.dsys1)
                   Assert.Equal(4.0, rasst.Module1.dsys4)
                   Assert.Equal(4.0, rasst.Module1.dsys7)
                   Assert.True(MyProject.Forms.Form1.kl.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TypedResponseCodeIsRefused()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Dim shown = MessageBoxes.Answer(Sub() UI.Click(f.m_kl_loc), DialogResult.Yes)
                   Assert.True(f.Frame5.Visible)
                   ' The keys go to the active window, which Form1 is again only once the window
                   ' manager takes the focus back from the closed message box.
                   Assert.True(UI.WaitFor(Function() Form.ActiveForm Is f, 10))
                   f.Text34.Focus()
                   SendKeys.SendWait("4817263")
                   Application.DoEvents()
                   Assert.Equal("4817263", f.Text34.Text)
                   Dim demoMessages = MessageBoxes.All.Count
                   f.Command29.PerformClick()
                   Assert.False(f.Frame5.Visible)
                   Assert.False(f.Frame2.Enabled)
                   ' Timer5 → 6 → 7 → 8 check the code; a refused one shows the demo message again.
                   Assert.True(UI.WaitFor(Function() MessageBoxes.All.Count > demoMessages, 60))
                   Assert.Equal(0.0, rasst.Module1.dsys2)
                   Assert.True(f.kl.Visible)
                   Assert.False(IO.File.Exists(Replace(rasst.Module1.stempdir_, "\", "/") & "pro"))
                   Assert.True(UI.WaitFor(Function() f.Frame2.Enabled, 40))
               End Sub)
    End Sub

    <Fact>
    Public Sub DemoCapClampsStripLength()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Dim before = MessageBoxes.All.Count
                   f.Text5.Text = "25"
                   Assert.Equal(" 10", f.Text5.Text)
                   Assert.True(UI.WaitFor(Function() MessageBoxes.All.Count > before, 5))
                   Assert.Equal("Сообщение программы: Программа работает в демонстрационном режиме !", MessageBoxes.All(before))
               End Sub)
    End Sub
    <Fact>
    Public Sub RequestKeyIsShownAndCancelledSaveWritesNoFile()
        UI.Run(Sub()
                   Dim f = UI.StartedInDemoMode()
                   Dim shown = MessageBoxes.Answer(Sub() UI.Click(f.m_kl_ish), DialogResult.OK, DialogResult.Yes, DialogResult.Cancel)
                   Assert.StartsWith("Ключ: Key: RS_2.1.4* ", shown(0))
                   Assert.Contains("HD(s): ", shown(0))
                   Assert.Equal("Параметры ключа: Сохранить параметры ключа в файл на диск ?", shown(1))
                   ' The name the dialog offers, which a cancelled dialog keeps.
                   Assert.False(IO.File.Exists(f.getfileSave.FileName))
               End Sub)
    End Sub
End Class
