' A Windows Forms calculator that works out how many milliseconds to delay a speaker from the
' speed of sound at a given air temperature and distance. Four radio buttons pick the units: F or
' C for temperature, and M or Ft for distance. Their CheckedChanged handlers refresh the unit
' labels through labels(). The TTB (temperature) and DTB (distance) text boxes reset themselves to
' 0 when a listed character is typed. Button1 runs calculate, which reads both boxes and writes
' the rounded delay to Label4.
Imports VB = Microsoft.VisualBasic
Partial Public Class Main

    ''' <summary>
    ''' STAThread gives the UI thread the single-threaded apartment that Windows Forms requires.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New Main)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub calculate()
        Dim RadV, Airv, Temp, Dist, Speed, Timems As Double

        Try
            ' The text converts implicitly to Double, so empty or non-numeric text throws, and the
            ' error is shown by the MsgBox in the Catch.
            Dist = DTB.Text

            ' If no temperature or distance unit is checked, Speed stays 0.
            If F.Checked Then
                Label1.Text = "°F"
                RadV = 1.111851
                Airv = 1087.270341207349
                Temp = TTB.Text
                ' The constants give feet per second relative to 32 °F: 68 °F gives 36 × 1.111851
                ' + 1087.27 ≈ 1127.3 ft/s, and × 0.3048 ≈ 343.6 m/s.
                Temp = Temp - 32
                If M.Checked Then
                    Speed = ((RadV * Temp) + Airv) * 0.3048 ' For M
                    Label5.Text = "M."
                End If
                If Ft.Checked Then
                    Label5.Text = "ft."
                    Speed = ((RadV * Temp) + Airv) 'For FT
                End If
            End If

            If C.Checked Then
                Label1.Text = "°C"
                ' This is 331.4 m/s at 0 °C plus 0.61 m/s per degree, so 20 °C gives 343.6 m/s.
                ' Multiplying by 3.28084 turns that into ft/s.
                RadV = 0.61
                Airv = 331.4
                Temp = TTB.Text
                If M.Checked Then
                    Speed = (RadV * Temp) + Airv ' For M
                    Label5.Text = "M"
                End If
                If Ft.Checked Then
                    Label5.Text = "ft."
                    Speed = ((RadV * Temp) + Airv) * 3.28084 ' For FT
                End If
            End If

            ' Speed is the speed of sound in distance units per second, so dividing by 1000
            ' makes Dist / Speed come out in milliseconds. At 20 °C and 20 m: 343.6 m/s becomes
            ' 0.3436 m/ms, and 20 / 0.3436 ≈ 58.207 ms.
            Speed = Speed / 1000

            ' If Speed is zero the result is Infinity, and CDec then throws an overflow that is
            ' also caught below.
            Timems = Dist / Speed
            ' The value is rounded to three places through Decimal, which uses banker's rounding
            ' at midpoints, so 58.2072 becomes 58.207.
            Timems = System.Decimal.ToDouble(System.Decimal.Round(CDec(Timems), 3))

            Label4.Text = "Delay your speaker(s) " & Timems & " milliseconds from the zero point."

        Catch ex As Exception
            MsgBox(ex.ToString())
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        calculate()
    End Sub


    ''' <summary>
    ''' Only the unit captions change here; the delay is recomputed only when Button1 is clicked.
    ''' </summary>
    Private Sub labels()
        If M.Checked Then
            Label5.Text = "M"
        End If
        If Ft.Checked Then
            Label5.Text = "ft."
        End If
        If F.Checked Then
            Label1.Text = "°F"
        End If
        If C.Checked Then
            Label1.Text = "°C"
        End If
    End Sub

    Private Sub M_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M.CheckedChanged
        labels()
    End Sub

    Private Sub Ft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ft.CheckedChanged
        labels()
    End Sub

    Private Sub C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C.CheckedChanged
        labels()
    End Sub

    Private Sub F_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles F.CheckedChanged
        labels()
    End Sub

    Private Sub TTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTB.TextChanged
        ' Only these listed characters trigger the reset, so digits, '.', '-' and unlisted symbols
        ' pass through. Writing "0" raises TextChanged again, but the check passes then.
        Dim str As String = " `~!@#$%^&*()_+QWERTYUIOP{}|ASDFGHJKL:ZXCVBNM<>?qwertyuiop[]\asdfghjkl;'zxcvbnm,/"
        Dim charr() As Char = str.ToCharArray
        If TTB.Text.IndexOfAny(charr) > -1 Then
            MsgBox("Numbers or decimals only please!", vbInformation, "OOPS")
            TTB.Text = 0
            TTB.SelectAll()
        End If
    End Sub

    Private Sub DTB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTB.TextChanged
        Dim str As String = " `~!@#$%^&*()_+QWERTYUIOP{}|ASDFGHJKL:ZXCVBNM<>?qwertyuiop[]\asdfghjkl;'zxcvbnm,/"
        Dim charr() As Char = str.ToCharArray
        If DTB.Text.IndexOfAny(charr) > -1 Then
            MsgBox("Numbers or decimals only please!", vbInformation, "OOPS")
            DTB.Text = 0
            DTB.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Selecting all on focus or click lets the next keystroke replace the old value.
    ''' </summary>
    Private Sub TTB_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TTB.GotFocus
        TTB.SelectAll()
    End Sub

    Private Sub TTB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TTB.Click
        TTB.SelectAll()
    End Sub

    Private Sub DTB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTB.Click
        DTB.SelectAll()
    End Sub

    Private Sub DTB_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTB.GotFocus
        DTB.SelectAll()
    End Sub


    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
