''' <summary>
''' Drives a two-operand calculator on Main's controls: digit buttons append to TextBox1,
''' arithematic stores the first operand and operator, then Calculate combines them with the new
''' entry.
''' </summary>
Module Le_DLL_File

    Public Sub ShowValue(ByVal Butt As Button)

        ' Val reparses the appended text, so a leading zero drops: "0" then "5" shows 5.
        Main.TextBox1.Text = Val(Main.TextBox1.Text & Butt.Text)

    End Sub

    Public Sub arithematic(ByVal butt As Button)
        Main.Value1 = Val(Main.TextBox1.Text)
        Main.Oper = butt.Text
        Main.TextBox1.Text = ""
    End Sub

    Public Sub Calculate()
        ' Oper holds the button caption; an unmatched caption leaves TextBox1 unchanged.
        Select Case Main.Oper
            Case "+"c
                Main.TextBox1.Text = Main.Value1 + Val(Main.TextBox1.Text)
            Case "-"c
                Main.TextBox1.Text = Main.Value1 - Val(Main.TextBox1.Text)
            Case "X"c
                Main.TextBox1.Text = Main.Value1 * Val(Main.TextBox1.Text)
            Case "/"c
                Main.TextBox1.Text = Main.Value1 / Val(Main.TextBox1.Text)
        End Select
    End Sub

    Public Sub ShowHistory()
        Main.TextBox2.Text = Main.TextBox2.Text & Main.Value1 & vbNewLine & Main.Oper & vbNewLine & Main.Value2 & vbNewLine & "=" & vbNewLine & Main.TextBox1.Text & vbNewLine & "----------" & vbNewLine & vbNewLine
    End Sub

End Module
