''' <summary>
''' Drives the main Generize window through its controls and menus, as a user would, and checks what
''' appears. NewShownMain creates and shows the form. The Generize helper types a length into
''' txtLength, clicks cmdGenerize and reads txtPassword back, so the tests depend on those control
''' names. Menu tests pick items by position, so reordering the menus changes which item is clicked.
''' </summary>
Public Class frmMainTests

    ''' <summary>
    ''' Returns whatever txtPassword holds after the click, so a click that changes nothing yields
    ''' the previous password.
    ''' </summary>
    Private Shared Function Generize(ByVal f As Generize.frmMain, ByVal length As String) As String
        f.Controls("txtLength").Text = length
        CType(f.Controls("cmdGenerize"), Button).PerformClick()
        Return f.Controls("txtPassword").Text
    End Function

    ''' <summary>
    ''' Showing the form makes Visible and Application.OpenForms reflect a live window.
    ''' </summary>
    Private Shared Function NewShownMain() As Generize.frmMain
        Dim f As New Generize.frmMain
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartOpensTheTitledWindowWithItsIcon()
        Using f = NewShownMain()
            Assert.True(f.Visible)
            Assert.Equal("Calmeno Generize 1.0.0.1", f.Text)
            Assert.NotNull(f.Icon)
            ' NotSame compares references only, so the icon must be a different object from the
            ' one a plain new Form gets.
            Assert.NotSame(New Form().Icon, f.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub GenerizeShowsANewPasswordOfTheTypedLength()
        Using f = NewShownMain()
            Dim first As String = Generize(f, "12")
            Assert.Matches("^[A-Za-z0-9]{12}$", first)
            Dim second As String = Generize(f, "12")
            Assert.Matches("^[A-Za-z0-9]{12}$", second)
            ' With 62 possible characters in each of 12 places, two equal draws are too unlikely
            ' to make this test flaky.
            Assert.NotEqual(first, second)
        End Using
    End Sub

    <Fact>
    Public Sub GenerizeDrawsUpperAndLowerLettersAndDigits()
        Using f = NewShownMain()
            ' With 99 characters, a password that lacks any one of the three classes is very
            ' unlikely.
            Dim password As String = Generize(f, "99")
            Assert.Equal(99, password.Length)
            Assert.Matches("[A-Z]", password)
            Assert.Matches("[a-z]", password)
            Assert.Matches("[0-9]", password)
        End Using
    End Sub

    <Fact>
    Public Sub GenerizeWithZeroClearsThePassword()
        Using f = NewShownMain()
            Generize(f, "5")
            Assert.Equal("", Generize(f, "0"))
        End Using
    End Sub

    <Fact>
    Public Sub GenerizeWithTextShowsTheErrorAndKeepsThePassword()
        Using f = NewShownMain()
            Dim password As String = Generize(f, "5")
            Dim message As String = Nothing
            ' If the click shows a modal box, PerformClick does not return until that box closes.
            ' This timer fires inside the box's message loop. It reads the caption and a
            ' non-public field named msgbox_text by reflection, then closes the box so the call
            ' can return.
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   t.Stop()
                                   Dim box As Form = Application.OpenForms.OfType(Of Form).Last()
                                   message = box.Text & ": " & CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               End Sub
            t.Start()
            Assert.Equal(password, Generize(f, "ab"))
            Assert.Equal("Error: Input was not numeric", message)
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        ' There is no Using block because File > Exit is expected to close the form itself.
        Dim f = NewShownMain()
        f.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Assert.False(f.Visible)
        Assert.DoesNotContain(f, Application.OpenForms.OfType(Of Form))
    End Sub

    <Fact>
    Public Sub HelpGenerizeHelpOpensTheHelpWindow()
        Using f = NewShownMain()
            f.Menu.MenuItems(1).MenuItems(0).PerformClick()
            Using help As Generize.frmGHelp = Application.OpenForms.OfType(Of Generize.frmGHelp).Single()
                Assert.True(help.Visible)
                Assert.Equal("Generize Help", help.Text)
                Assert.Contains("click Generize", help.Controls("lblHelp").Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub HelpInfoOpensTheInfoWindowWithThePicture()
        Using f = NewShownMain()
            f.Menu.MenuItems(1).MenuItems(3).PerformClick()
            Using info As Generize.frmInfo = Application.OpenForms.OfType(Of Generize.frmInfo).Single()
                Assert.True(info.Visible)
                Assert.Contains("Calmeno Generize 1.0.0.1", info.Controls("lblInfo").Text)
                Assert.NotNull(CType(info.Controls("picGenerize"), PictureBox).Image)
            End Using
        End Using
    End Sub
End Class
