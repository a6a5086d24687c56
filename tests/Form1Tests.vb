''' <summary>
''' Drives Form1 as the program makes it: its controls found by name, its menu items clicked, and the
''' screen read from Label1 and Label2. All cases share one class so that xunit runs them one at a time.
''' </summary>
Public Class Form1Tests

    ' File > Quit ends the whole process, so it runs in a child: this Main, started by QuitEndsTheProgram.
    ' Main returns 1 only if the click left the process running.
    Public Shared Function Main() As Integer
        Dim form As Form1 = ShownForm()
        form.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Return 1
    End Function

    Private Shared Function ShownForm() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    Private Shared Sub Press(ByVal form As Form1, ByVal name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    Private Shared Function Screen(ByVal form As Form1) As String
        Return form.Controls("Label1").Text
    End Function

    Private Shared Function MarkerShown(ByVal form As Form1) As Boolean
        Return form.Controls("Label2").Visible
    End Function

    <Fact>
    Public Sub StartsWithTitleIconAndName()
        Using form As Form1 = ShownForm()
            Assert.Equal("TI-83 Plus Getkey Command Helper    By Sam Porter", form.Text)
            Assert.NotNull(form.Icon)
            Assert.Equal("TI-83 Plus", Screen(form))
        End Using
    End Sub

    <Fact>
    Public Sub KeysShowTheirGetkeyCodesAndHideTheMarker()
        Using form As Form1 = ShownForm()
            form.Controls("Label2").Visible = True
            Dim expected() As String = {"Button1", "11", "Button6", "21", "Button24", "23", "Button33", "24",
                "Button34", "25", "Button35", "34", "Button36", "26", "Button45", "55", "Button23", "102",
                "Button50", "105", "Button14", "Breaks The Prgm"}
            For i As Integer = 0 To expected.Length - 1 Step 2
                Press(form, expected(i))
                Assert.Equal(expected(i + 1), Screen(form))
                Assert.False(MarkerShown(form))
                form.Controls("Label2").Visible = True
            Next
        End Using
    End Sub

    <Fact>
    Public Sub FileMenuClearsAndStartsOver()
        Using form As Form1 = ShownForm()
            Dim file As Menu = form.Menu.MenuItems(0)
            form.Controls("Label2").Visible = True
            file.MenuItems(1).PerformClick()
            Assert.Equal(" ", Screen(form))
            Assert.False(MarkerShown(form))

            Press(form, "Button5")
            file.MenuItems(2).PerformClick()
            Assert.Equal("TI-83 Plus", Screen(form))
        End Using
    End Sub

    <Fact>
    Public Sub HelpMenuShowsHelpAndAbout()
        Using form As Form1 = ShownForm()
            Dim help As Menu = form.Menu.MenuItems(1)
            help.MenuItems(0).PerformClick()
            Assert.Equal("Press a Button for the Getkey Code", Screen(form))
            help.MenuItems(1).PerformClick()
            Assert.Equal("GetKey By Sam Porter", Screen(form))
        End Using
    End Sub

    <Fact>
    Public Sub QuitEndsTheProgram()
        Dim child As Process = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GetkeyHelpForTI83Plus.Tests.exe") & """")
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
    End Sub
End Class
