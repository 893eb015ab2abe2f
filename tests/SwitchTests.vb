Public Class SwitchTests

    ''' <summary>
    ''' Mono opens the display once and closes it before Windows Forms opens it for good. Xvfb resets
    ''' when its last client leaves and refuses a connection made during the reset, so the test holds
    ''' a connection of its own from the start.
    ''' </summary>
    Private Declare Function XOpenDisplay Lib "libX11.so.6" (name As IntPtr) As IntPtr
    Private Shared ReadOnly heldDisplay As IntPtr = XOpenDisplay(IntPtr.Zero)

    ''' <summary>
    ''' A click on btnSwitch shows a Form2 for every slot, and a second click after two are closed
    ''' fills those two slots again, so 998 stay open, not more.
    ''' </summary>
    <Fact>
    Public Sub Switch_ShowsAWindowForEverySlot_AndRefillsClosedOnes()
        Dim main As New VBMessageBox.Form1
        main.Show()
        Try
            Dim button As Button = CType(main.Controls.Find("btnSwitch", False).Single(), Button)
            button.PerformClick()
            Dim shown = Application.OpenForms.OfType(Of VBMessageBox.Form2)().ToList()
            Assert.Equal(998, shown.Count)
            Dim area = Screen.PrimaryScreen.WorkingArea
            Assert.All(shown, Sub(f) Assert.True(area.Contains(f.Bounds), f.Bounds.ToString()))
            Assert.True(shown.Select(Function(f) f.Location).Distinct().Count() > 1)

            shown(0).Close()
            shown(500).Close()
            button.PerformClick()
            Assert.Equal(998, Application.OpenForms.OfType(Of VBMessageBox.Form2)().Count())
            Assert.True(shown(0).IsDisposed AndAlso shown(500).IsDisposed)
        Finally
            For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                f.Close()
            Next
        End Try
    End Sub

End Class
