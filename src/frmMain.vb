' Sets up the application's main window, which also holds the program entry point, and gives each
' menu button a hover effect. Main starts the Windows Forms message loop on a new frmMain. Each
' button has a pair of handlers: pointer entry loads the highlighted background image and wraps
' the caption in markers, and pointer exit loads the plain image and sets the bare caption back.
' The pairs share no state, and each touches only its own button, so hovering over one button
' never changes another.
Option Strict On
Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for features such as the
    ''' clipboard, drag and drop and the common dialogs.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Run blocks until this form closes, and returning from Main then ends the program.
        Application.Run(New frmMain)
    End Sub

    ''' <summary>
    ''' The Handles clauses below attach only once their WithEvents button fields are assigned, so
    ''' no hover handler can fire before the controls exist.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Despite the _Enter name, this handles MouseEnter, so it responds to the pointer and not to
    ''' keyboard focus.
    ''' </summary>
    Private Sub btnSongs_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSongs.MouseEnter
        With btnSongs
            ' The path resolves against the program folder, whatever the working directory. A
            ' missing file throws inside the hover event. Each call reads the file
            ' again, and the file stays open while that image lives.
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            ' The Leave handler for this button hard-codes its own caption, so changing "Songs"
            ' means editing both strings of the pair.
            .Text = "- Songs -"
        End With
    End Sub
    ''' <summary>
    ''' Handles MouseLeave and undoes the Enter handler by loading the plain image, which is the
    ''' file name without the second "b".
    ''' </summary>
    Private Sub btnSongs_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSongs.MouseLeave
        With btnSongs
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Songs"
        End With
    End Sub
    ''' <summary>
    ''' Follows the same pattern as Songs, with "RoboGo Files" as the bare caption restored on
    ''' leave.
    ''' </summary>
    Private Sub btnRoboGo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRoboGo.MouseEnter
        With btnRoboGo
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- RoboGo Files -"
        End With
    End Sub
    Private Sub btnRoboGo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRoboGo.MouseLeave
        With btnRoboGo
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "RoboGo Files"
        End With
    End Sub
    ''' <summary>
    ''' Enter and Leave for Pictures mirror the other buttons, so the two caption strings must stay
    ''' in step.
    ''' </summary>
    Private Sub btnPics_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPics.MouseEnter
        With btnPics
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Pictures -"
        End With
    End Sub
    Private Sub btnPics_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPics.MouseLeave
        With btnPics
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Pictures"
        End With
    End Sub
    ''' <summary>
    ''' Video follows the same image swap, and its caption differs only by the dash markers.
    ''' </summary>
    Private Sub btnVideo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.MouseEnter
        With btnVideo
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Video -"
        End With
    End Sub
    Private Sub btnVideo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVideo.MouseLeave
        With btnVideo
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Video"
        End With
    End Sub
    ''' <summary>
    ''' Executables follows the same pattern, and its wrapped caption is longer, so a narrow button
    ''' could cut it off.
    ''' </summary>
    Private Sub btnExe_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExe.MouseEnter
        With btnExe
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Executables -"
        End With
    End Sub
    Private Sub btnExe_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExe.MouseLeave
        With btnExe
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Executables"
        End With
    End Sub
    ''' <summary>
    ''' Text follows the same pattern, wrapping the caption in dashes on entry.
    ''' </summary>
    Private Sub btnText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnText.MouseEnter
        With btnText
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Text -"
        End With
    End Sub
    Private Sub btnText_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnText.MouseLeave
        With btnText
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Text"
        End With
    End Sub
    ''' <summary>
    ''' Options follows the same pattern, and its Leave handler restores the bare "Options".
    ''' </summary>
    Private Sub btnOptions_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOptions.MouseEnter
        With btnOptions
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Options -"
        End With
    End Sub
    Private Sub btnOptions_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOptions.MouseLeave
        With btnOptions
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Options"
        End With
    End Sub
    ''' <summary>
    ''' Help follows the same pattern as the other menu buttons.
    ''' </summary>
    Private Sub btnHelp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.MouseEnter
        With btnHelp
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "- Help -"
        End With
    End Sub
    Private Sub btnHelp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.MouseLeave
        With btnHelp
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Help"
        End With
    End Sub
    ''' <summary>
    ''' Exit marks itself with "x" characters and red text rather than dashes, and it is the only
    ''' handler that changes ForeColor.
    ''' </summary>
    Private Sub btnExit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseEnter
        With btnExit
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3bb.jpg"))
            .Text = "x Exit x"
            .ForeColor = Color.Red
        End With
    End Sub
    Private Sub btnExit_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.MouseLeave
        With btnExit
            .BackgroundImage = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ref/bdonback3b.jpg"))
            .Text = "Exit"
            ' White is set outright rather than remembered, so after the first hover the button's
            ' text is white whatever its starting color was.
            .ForeColor = Color.White
        End With
    End Sub
End Class
