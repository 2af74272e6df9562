''' <summary>
''' Opens the vendor's calculator page in the default browser, then closes this form.
''' </summary>
Public Class Version_Available

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://software-vendor.example/advanced-calculator")
        Me.Close()
    End Sub
End Class
