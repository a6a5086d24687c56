''' <summary>
''' Shows a fixed text code in Label1 for whichever button is clicked, and offers menu items to
''' clear the display, exit, or show set messages. Each button handler first hides Label2 and then
''' writes its own literal string into Label1, so the two labels are the only state the handlers
''' share. Only Label2's own click handler sets Label2 visible, and the clear menu item hides it as
''' the buttons do. Handlers are bound by their Handles clauses, so their order in this file does
''' not follow the button numbers.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' InitializeComponent creates the buttons, labels and menu items that the Handles clauses
    ''' below bind to, so any code that reads or changes those controls must come after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The loop runs 1000 times but acts only when i reaches 1000, so its net effect is a single
    ''' assignment that makes Label2 visible once the loop has finished.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Dim i As Integer
        For i = 1 To 1000 Step 1
            If i = 1000 Then Label2.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' Every button handler follows this two-step pattern: hide Label2, then set Label1 to a fixed
    ''' string. Button1 to Button5 vary the last digit, giving 11 to 15. In the later runs the last
    ''' digit stays the same and the leading digits step by ten, e.g. Button6 to Button13 give 21,
    ''' 31 up to 91.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Label2.Visible = False
        Label1.Text = "11"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Label2.Visible = False
        Label1.Text = "12"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Label2.Visible = False
        Label1.Text = "13"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Label2.Visible = False
        Label1.Text = "14"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Label2.Visible = False
        Label1.Text = "15"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Label2.Visible = False
        Label1.Text = "21"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Label2.Visible = False
        Label1.Text = "31"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Label2.Visible = False
        Label1.Text = "41"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Label2.Visible = False
        Label1.Text = "51"
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Label2.Visible = False
        Label1.Text = "61"
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Label2.Visible = False
        Label1.Text = "71"
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Label2.Visible = False
        Label1.Text = "81"
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Label2.Visible = False
        Label1.Text = "91"
    End Sub

    ''' <summary>
    ''' Unlike every other button, Button14 writes a text message instead of a number, so code that
    ''' reads Label1 expecting digits gets this text instead.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Label2.Visible = False
        Label1.Text = "Breaks The Prgm"
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Label2.Visible = False
        Label1.Text = "22"
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Label2.Visible = False
        Label1.Text = "32"
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Label2.Visible = False
        Label1.Text = "42"
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Label2.Visible = False
        Label1.Text = "52"
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Label2.Visible = False
        Label1.Text = "62"
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Label2.Visible = False
        Label1.Text = "72"
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Label2.Visible = False
        Label1.Text = "82"
    End Sub

    ''' <summary>
    ''' Button22 is the eighth button in the run that starts at Button15. The leading digits go 2, 3
    ''' and so on, so the eighth value is 92.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Label2.Visible = False
        Label1.Text = "92"
    End Sub

    ''' <summary>
    ''' Button23 ends the run that starts at Button15 with that run's only three-digit value. Each
    ''' run ending in 2, 3, 4 or 5 tops out at 102 to 105 in the same way, while the run ending in 1
    ''' stops at 91.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Label2.Visible = False
        Label1.Text = "102"
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Label2.Visible = False
        Label1.Text = "23"
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Label2.Visible = False
        Label1.Text = "33"
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Label2.Visible = False
        Label1.Text = "43"
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Label2.Visible = False
        Label1.Text = "53"
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Label2.Visible = False
        Label1.Text = "63"
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Label2.Visible = False
        Label1.Text = "73"
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Label2.Visible = False
        Label1.Text = "83"
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Label2.Visible = False
        Label1.Text = "93"
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Label2.Visible = False
        Label1.Text = "103"
    End Sub

    ''' <summary>
    ''' Button33 gives 24, while Button34, Button35 and Button36 are handled further down with 25,
    ''' 34 and 26. Look up a button's value by its Handles clause, not by its position in this file.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Label2.Visible = False
        Label1.Text = "24"
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        Label2.Visible = False
        Label1.Text = "44"
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        Label2.Visible = False
        Label1.Text = "54"
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Label2.Visible = False
        Label1.Text = "64"
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Label2.Visible = False
        Label1.Text = "74"
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        Label2.Visible = False
        Label1.Text = "84"
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        Label2.Visible = False
        Label1.Text = "94"
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        Label2.Visible = False
        Label1.Text = "104"
    End Sub

    ''' <summary>
    ''' This handler comes after Button43, out of numeric order. Its 25, together with 45 to 105
    ''' from Button44 to Button50, makes up the run ending in 5, which has no 35 entry.
    ''' </summary>
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Label2.Visible = False
        Label1.Text = "25"
    End Sub

    ''' <summary>
    ''' Button35 supplies 34, the value between Button33's 24 and Button37's 44 in the run ending in
    ''' 4.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Label2.Visible = False
        Label1.Text = "34"
    End Sub

    ''' <summary>
    ''' Button36 gives 26, the only value in the form that ends in 6.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Label2.Visible = False
        Label1.Text = "26"
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Label2.Visible = False
        Label1.Text = "45"
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        Label2.Visible = False
        Label1.Text = "55"
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        Label2.Visible = False
        Label1.Text = "65"
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        Label2.Visible = False
        Label1.Text = "75"
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        Label2.Visible = False
        Label1.Text = "85"
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        Label2.Visible = False
        Label1.Text = "95"
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        Label2.Visible = False
        Label1.Text = "105"
    End Sub

    ''' <summary>
    ''' The End statement stops the whole program immediately, without going through the form's
    ''' normal closing.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        End
    End Sub

    ''' <summary>
    ''' Resets the display: Label1 gets a single space and Label2 is hidden, the same Label2 state
    ''' every button leaves behind.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Label1.Text = " "
        Label2.Visible = False
    End Sub

    ''' <summary>
    ''' MenuItem4, MenuItem6 and MenuItem7 only replace Label1's text and leave Label2 as it is, so
    ''' if Label2 is showing it stays visible.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Label1.Text = "TI-83 Plus"
    End Sub

    ''' <summary>
    ''' This prompt tells the user that each button shows its own code in Label1. The next button
    ''' click overwrites it.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Label1.Text = "Press a Button for the Getkey Code"
    End Sub

    ''' <summary>
    ''' Like the other message items, this text stays only until the next button click or the clear
    ''' menu item replaces Label1.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Label1.Text = "GetKey By Sam Porter"
    End Sub
End Class
