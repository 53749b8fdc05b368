Imports System.Reflection

Public Class frmMainTests

    <Fact>
    Public Sub MainOpensTheWindowWithItsResourcesAndEndsWhenItCloses()
        Dim title As String = Nothing, background As Image = Nothing, buttonImage As Image = Nothing, icon As Icon = Nothing
        ' The handler runs each time the message loop goes idle, so it records the shown window's
        ' title, images and icon, then closes the window.
        Dim onIdle As EventHandler = Sub(sender, e)
                                         ' Returns at once before any window exists, and after the
                                         ' first capture, since idle can fire again while the
                                         ' window is closing.
                                         If title IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                                         Dim form = CType(Application.OpenForms(0), IxvaVio.frmMain)
                                         title = form.Text
                                         background = form.BackgroundImage
                                         buttonImage = form.Controls("btnSongs").BackgroundImage
                                         icon = form.NotifyIcon.Icon
                                         form.Close()
                                     End Sub
        ' The handler must be attached before Main, because Main runs the message loop and returns
        ' only after the window closes; removing it afterwards keeps later tests free of it.
        AddHandler Application.Idle, onIdle
        IxvaVio.frmMain.Main()
        RemoveHandler Application.Idle, onIdle

        Assert.Equal("Quametor's Uplink", title)
        Assert.NotNull(background)
        Assert.NotNull(buttonImage)
        Assert.NotNull(icon)
    End Sub

    <Fact>
    Public Sub EachButtonShowsItsHoverTextAndImageAndRestoresThemOnLeave()
        Dim form As New IxvaVio.frmMain, startedIn = Environment.CurrentDirectory
        ' The program may be started from any folder: the art must still come from its own.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
        ' Calls the protected OnMouseEnter or OnMouseLeave through reflection, which raises the
        ' mouse events the form handles without real pointer movement.
        Dim raise = Sub(button As Control, name As String) GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
        ' Each triple holds the control name, the hover caption and the resting caption.
        For Each expected In {({"btnSongs", "- Songs -", "Songs"}), ({"btnRoboGo", "- RoboGo Files -", "RoboGo Files"}),
                              ({"btnPics", "- Pictures -", "Pictures"}), ({"btnVideo", "- Video -", "Video"}),
                              ({"btnExe", "- Executables -", "Executables"}), ({"btnText", "- Text -", "Text"}),
                              ({"btnOptions", "- Options -", "Options"}), ({"btnHelp", "- Help -", "Help"}),
                              ({"btnExit", "x Exit x", "Exit"})}
            Dim button = form.Controls(expected(0))
            Dim resting = button.BackgroundImage
            raise(button, "OnMouseEnter")
            Assert.Equal(expected(1), button.Text)
            ' NotSame compares references, so it proves a different image object was assigned.
            Assert.NotSame(resting, button.BackgroundImage)
            If expected(0) = "btnExit" Then Assert.Equal(Color.Red, button.ForeColor)
            Dim hovered = button.BackgroundImage
            raise(button, "OnMouseLeave")
            Assert.Equal(expected(2), button.Text)
            Assert.NotSame(hovered, button.BackgroundImage)
            ' After leaving, every button's text colour is white, including the Exit button that
            ' turned red.
            Assert.Equal(Color.White, button.ForeColor)
        Next
        ' Restores the starting folder for later tests.
        Environment.CurrentDirectory = startedIn
    End Sub

End Class
