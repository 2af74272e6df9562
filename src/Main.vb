''' <summary>
''' Runs the calculator window. Digit and point keys build a number in TextBox1, and an operator key
''' hands it to arithematic. The equals key reads the second operand, then calls Calculate and
''' ShowHistory, which logs into TextBox2. The three fields carry one operation from the operator
''' key to equals, and of the handlers here only Button16 resets them. Keys that take one operand
''' rewrite TextBox1 at once from its Val value. Load applies the saved theme and, when the stored
''' setting is exactly "Yes", compares the vendor's published version with the running one.
''' </summary>
Public Class Main
    ' The first operand, the operator key's text and the second operand, kept for Calculate and ShowHistory.
    Public Value1 As Double
    Public Value2 As Double
    Public Oper As String

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Applies the saved Theme, such as Metro or Nano, before the update check may show another
        ' window.
        Themes_Selector()
        ' The vendor's site holds the newest version number, such as 2.1.0.0, beside its download page.
        If My.Settings.Startup_Update_Check = "Yes" Then
            ' The comparison above is exact, so any other stored value, such as "No" or "Maybe",
            ' skips the request.
            Try
                Dim Newest As New Version(New System.Net.WebClient().DownloadString("http://software-vendor.example/advanced-calculator/version.txt").Trim())
                If Newest > My.Application.Info.Version Then Version_Available.Show(Me)
            Catch ex As Exception
                ' Any failure, network or parse, shows error1 instead of stopping the load.
                error1.Show(Me)
            End Try
        End If
    End Sub

    Private Sub Digit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click
        ShowValue(sender)
    End Sub

    Private Sub Button_Zarez_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Zarez.Click
        ' A second point is ignored, so pressing 1 . . 2 5 gives 1.25.
        If Not TextBox1.Text.Contains(".") Then TextBox1.Text &= "."
    End Sub

    Private Sub Operator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button12.Click, Button13.Click, Button14.Click
        arithematic(sender)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Val reads the leading number with a point as the decimal separator whatever the culture,
        ' and an empty display gives 0.
        Value2 = Val(TextBox1.Text)
        Calculate()
        ShowHistory()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Full reset of display, both operands and operator, so a following 3 = is logged with 0
        ' as first operand and an empty operator line.
        TextBox1.Text = ""
        Value1 = 0
        Value2 = 0
        Oper = ""
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Clears only the display; Value1 and Oper survive, so the pending operation still
        ' completes on equals.
        TextBox1.Text = ""
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' The empty check keeps Remove from being called with -1, which would throw.
        If TextBox1.Text <> "" Then TextBox1.Text = TextBox1.Text.Remove(TextBox1.Text.Length - 1)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' The negated Double goes back into the text box by implicit conversion; an empty display
        ' reads as 0.
        TextBox1.Text = -Val(TextBox1.Text)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' 81 gives 9; a negative input gives NaN rather than an exception.
        TextBox1.Text = Math.Sqrt(Val(TextBox1.Text))
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        TextBox1.Text = Val(TextBox1.Text) ^ 2
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Double division, so 0 gives infinity instead of an exception.
        TextBox1.Text = 1 / Val(TextBox1.Text)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Clears only the history log, leaving the display and operands alone.
        TextBox2.Text = ""
    End Sub

    ' The windows open through their default instances, which Themes_Selector and Settings colour.
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Settings.ShowDialog()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        guide.ShowDialog()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Developers.ShowDialog()
    End Sub
End Class
