Public Class Main
    ' The first operand, the operator key's text and the second operand, kept for Calculate and ShowHistory.
    Public Value1 As Double
    Public Value2 As Double
    Public Oper As String

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Themes_Selector()
    End Sub
End Class
