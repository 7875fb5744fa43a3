' Every job of the form, through the form as the program builds it. Windows Forms under Mono
' wants one thread, so all the form tests stay in this one class.
Public Class MainTests
    Implements IDisposable

    Private ReadOnly form As New Main

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Runs action, closes the message box it opens, and returns that box's title (Nothing if none opened).
    Private Shared Function CloseMessageBox(action As Action) As String
        Dim title As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If Not TypeOf open Is Main Then
                        title = open.Text
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return title
    End Function

    ' Speed of sound in the code: 1.111851 × (°F − 32) + 1087.270341207349 ft/s, or 0.61 × °C + 331.4 m/s.
    ' 74 °F: 42 × 1.111851 + 1087.270341 = 1133.968083 ft/s; 20 ft / 1.133968083 ft/ms = 17.637.
    ' 74 °F in m/s: 1133.968083 × 0.3048 = 345.633472; 20 m / 0.345633472 = 57.865 (57.8648).
    ' 20 °C: 12.2 + 331.4 = 343.6 m/s; 20 m / 0.3436 = 58.207.
    ' 20 °C in ft/s: 343.6 × 3.28084 = 1127.296624; 20 ft / 1.127296624 = 17.742 (17.7416).
    <Theory>
    <InlineData(False, False, "74", "17.637")>
    <InlineData(False, True, "74", "57.865")>
    <InlineData(True, True, "20", "58.207")>
    <InlineData(True, False, "20", "17.742")>
    Public Sub CalculateGivesTheDelayForEachUnitPair(celsius As Boolean, meters As Boolean, temperature As String, delay As String)
        form.C.Checked = celsius
        form.F.Checked = Not celsius
        form.M.Checked = meters
        form.Ft.Checked = Not meters
        form.TTB.Text = temperature
        form.DTB.Text = "20"
        form.Button1.PerformClick()
        Assert.Equal("Delay your speaker(s) " & delay & " milliseconds from the zero point.", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub CheckingAUnitShowsItsLabel()
        form.C.Checked = True
        Assert.Equal("°C", form.Label1.Text)
        form.F.Checked = True
        Assert.Equal("°F", form.Label1.Text)
        form.M.Checked = True
        Assert.Equal("M", form.Label5.Text)
        form.Ft.Checked = True
        Assert.Equal("ft.", form.Label5.Text)
    End Sub

    <Theory>
    <InlineData("DTB", "2a")>
    <InlineData("TTB", "7#")>
    Public Sub ALetterOrSymbolIsRefusedAndTheBoxGoesBackToZero(box As String, typed As String)
        Dim textBox = form.Controls.Find(box, True)(0)
        Assert.Equal("OOPS", CloseMessageBox(Sub() textBox.Text = typed))
        Assert.Equal("0", textBox.Text)
    End Sub

    <Fact>
    Public Sub CalculateWithAnEmptyBoxShowsTheErrorAndWritesNoResult()
        form.DTB.Text = ""
        Assert.NotNull(CloseMessageBox(Sub() form.Button1.PerformClick()))
        Assert.Equal("", form.Label4.Text)
    End Sub

    <Fact>
    Public Sub FocusSelectsAllTheText()
        form.DTB.Select(1, 0)
        form.DTB.Focus()
        Assert.Equal("20", form.DTB.SelectedText)
    End Sub
End Class
