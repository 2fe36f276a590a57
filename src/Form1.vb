''' <summary>
''' Runs a long-division drill in which a divisor from 2 to 9 goes into a three-digit dividend with
''' no remainder. init draws the problem into ans, TextBox11 and TextBox1 to TextBox3. The
''' quotient-digit combo boxes and the product combo boxes check each pick against ans and the
''' divisor as soon as it changes. Button2, Button3 and Button4 each subtract a product row from the
''' row above and write the difference into the next row. Button1 starts a new problem and picks the
''' two- or three-step layout from the size of ans.
''' </summary>
Public Class Form1
    Dim ans As Integer
    ' Height factor of the form's auto-scaling: twoDigitLayout and threeDigitLayout scale the
    ' designer positions by it.
    Dim sy As Single = 1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' init runs first so that ans already holds the new quotient when the layout is chosen
        ' below.
        Call init()
        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        ComboBox5.Text = ""
        ComboBox6.Text = ""
        ComboBox7.Text = ""
        ComboBox8.Text = ""
        ComboBox9.Text = ""
        ComboBox10.Text = ""
        ComboBox11.Text = ""
        ComboBox12.Text = ""
        ComboBox13.Text = ""
        ComboBox14.Text = ""
        ComboBox15.Text = ""
        ComboBox16.Text = ""
        ComboBox17.Text = ""
        ComboBox19.Text = ""
        ' The layout step runs after the boxes are cleared, because twoDigitLayout refills
        ' ComboBox7 to ComboBox9 with the dividend digits.
        If ans < 100 Then
            Call twoDigitLayout()
        Else
            Call threeDigitLayout()
        End If

    End Sub
    Private Sub init()
        ' Rnd is in [0,1), so Int(Rnd() * 7.5) gives 0 to 7 and the divisor is 2 to 9. Str puts a
        ' leading space before positive numbers, and Trim removes it.
        TextBox11.Text = Str(Int(Rnd() * 7.5) + 2).Trim
        Dim cnt As Integer = 0
        Do
            ' Rnd() * 999 / d is below 999 / d, so dividend = d * ans stays at most 998. For d =
            ' 7, ans is at most 142 and the dividend at most 994.
            ans = Int(Rnd() * 999 / Val(TextBox11.Text))
            Dim dividend As Integer = Val(TextBox11.Text) * ans
            cnt += 1
            ' After 1000 rejected draws the loop stops and the text boxes keep the previous
            ' problem.
            If cnt > 1000 Then
                MsgBox("設定を変えてください。適切な問題を作成できません。")
                Exit Do
            End If
            ' RadioButton1 asks for a three-digit quotient, RadioButton2 for a two-digit one, and
            ' RadioButton3 for either. Every mode rejects dividends under 100, so the dividend
            ' string always has exactly three characters.
            If RadioButton1.Checked = True Then
                If ans < 100 Or dividend < 100 Then
                    GoTo L1
                End If
            End If
            If RadioButton2.Checked Then
                If ans >= 100 Or dividend < 100 Then
                    GoTo L1
                End If
            End If
            If RadioButton3.Checked Then
                If dividend < 100 Then
                    GoTo L1
                End If
            End If
            TextBox1.Text = dividend.ToString.Substring(0, 1)
            TextBox2.Text = dividend.ToString.Substring(1, 1)
            TextBox3.Text = dividend.ToString.Substring(2, 1)
            Label2.Text = ans
            Exit Do
L1:
        Loop
    End Sub
    Private Sub ComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.Click

    End Sub

    Private Sub ComboBox1_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown

    End Sub

    Private Sub ComboBox1_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed

    End Sub

    Private Sub ComboBox1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox1.MouseUp

    End Sub

    Private Sub ComboBox1_RightToLeftChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.RightToLeftChanged

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "" Then
            Exit Sub
        End If
        ' A two-digit quotient leaves the hundreds column empty, so any entry in ComboBox1 is
        ' answered with the retry message.
        If ans < 100 Then
            If ComboBox1.Text = "" Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        Else
            ' With a three-digit quotient ComboBox1 must hold its first digit, so ans 123 expects
            ' "1".
            If ComboBox1.Text = ans.ToString.Substring(0, 1) Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "" Then
            Exit Sub
        End If
        ' The quotient is right-aligned. For ans 47, ComboBox2 expects "4"; for ans 123, it
        ' expects "2".
        If ans < 100 Then
            If ComboBox2.Text = ans.ToString.Substring(0, 1) Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        Else
            If ComboBox2.Text = ans.ToString.Substring(1, 1) Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        End If
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        If ComboBox3.Text = "" Then
            Exit Sub
        End If
        If ans < 100 Then
            ' ComboBox3 is always the units column. It gets the second digit of a two-digit
            ' quotient and the third digit of a three-digit one.
            If ComboBox3.Text = ans.ToString.Substring(1, 1) Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        Else
            If ComboBox3.Text = ans.ToString.Substring(2, 1) Then
                Exit Sub
            Else
                MsgBox("もう一度よく考えよう")
            End If
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Val of an empty box is 0, so unfilled digit boxes count as zeros in both numbers.
        Dim upper As Integer = Val(TextBox1.Text) * 100 + Val(TextBox2.Text) * 10 + Val(TextBox3.Text)
        Dim product As Integer = Val(ComboBox4.Text) * 100 + Val(ComboBox5.Text) * 10 + Val(ComboBox6.Text)
        Dim diff As Integer = upper - product
        ' A negative difference clears the result row instead of writing digits into it.
        If diff < 0 Then
            ComboBox7.Text = ""
            ComboBox8.Text = ""
            ComboBox9.Text = ""
            MsgBox("引き算できません")
            Exit Sub
        End If
        ' Padding with zeros and keeping the last three characters right-aligns the difference, so
        ' 52 becomes "00052" and then "052".
        Dim digits As String = "000" & Str(diff).Trim
        digits = Microsoft.VisualBasic.Right(digits, 3)
        ComboBox7.Text = digits.Substring(0, 1)
        ComboBox8.Text = digits.Substring(1, 1)
        ComboBox9.Text = digits.Substring(2, 1)
    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        If ComboBox4.Text = "" Then
            Exit Sub
        End If
        ' With a three-digit quotient, divisor times first digit is below 10. ComboBox4 alone must
        ' equal it, for example 6 for 3 × 2.
        If Val(ComboBox4.Text) = Val(TextBox11.Text) * Val(ComboBox1.Text) Then

        Else
            MsgBox("かけ算はまちがっていませんか？")
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged

    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged
        If ComboBox11.Text = "" Then
            Exit Sub
        End If
        ' The two boxes are joined as text before Val, so "1" and "4" give 14, to be matched
        ' against 7 × 2. With ComboBox10 empty, only the units digit counts.
        If Val(ComboBox10.Text & ComboBox11.Text) = Val(TextBox11.Text) * Val(ComboBox2.Text) Then

        Else
            MsgBox("かけ算はまちがっていませんか？")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim upper As Integer = Val(ComboBox7.Text) * 100 + Val(ComboBox8.Text) * 10 + Val(ComboBox9.Text)
        ' Here ComboBox12 is the units digit of the second product row, while Button2 reads
        ' ComboBox4 to ComboBox6 for the first.
        Dim product As Integer = Val(ComboBox10.Text) * 100 + Val(ComboBox11.Text) * 10 + Val(ComboBox12.Text)
        Dim diff As Integer = upper - product
        If diff < 0 Then
            ComboBox16.Text = ""
            ComboBox17.Text = ""
            MsgBox("引き算できません")
            Exit Sub
        End If
        ' Only the last two digits are kept. ComboBox17 gets the tens and ComboBox16 the units,
        ' for example 5 becomes "05".
        Dim digits As String = "00" & Str(diff).Trim
        digits = Microsoft.VisualBasic.Right(digits, 2)
        ComboBox17.Text = digits.Substring(0, 1)
        ComboBox16.Text = digits.Substring(1, 1)
        ' A zero difference in both digits shows the success message.
        If ComboBox16.Text = "0" And ComboBox17.Text = "0" Then
            MsgBox("○正解です！！")
        End If
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        If ComboBox13.Text = "" Then
            Exit Sub
        End If
        ' ComboBox14 is the tens digit and ComboBox13 the units digit of the last product. It must
        ' equal the divisor times the units digit of the quotient.
        If Val(ComboBox14.Text & ComboBox13.Text) = Val(TextBox11.Text) * Val(ComboBox3.Text) Then

        Else
            MsgBox("かけ算はまちがっていませんか？")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' This step starts from the two digits Button3 wrote, so Button3 has to run first.
        Dim upper As Integer = Val(ComboBox17.Text) * 10 + Val(ComboBox16.Text)
        Dim product As Integer = Val(ComboBox14.Text) * 10 + Val(ComboBox13.Text)
        Dim diff As Integer = upper - product
        If diff < 0 Then
            ComboBox15.Text = ""
            ComboBox19.Text = ""
            MsgBox("引き算できません")
            Exit Sub
        End If
        ' The result is again right-aligned into two digits, and a difference of 0 shows the
        ' success message.
        Dim digits As String = "00" & Str(diff).Trim
        digits = Microsoft.VisualBasic.Right(digits, 2)
        ComboBox15.Text = digits.Substring(0, 1)
        ComboBox19.Text = digits.Substring(1, 1)
        If ComboBox15.Text = "0" And ComboBox19.Text = "0" Then
            MsgBox("○正解です！！")
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only Randomize and init run here, so the designer positions stay. These match the
        ' three-digit layout that RadioButton1, checked by default, asks for. Randomize seeds Rnd
        ' from the clock, so each start draws another series of problems.
        Randomize()
        Call init()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox1_TextUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextUpdate

    End Sub
    Private Sub twoDigitLayout()
        ' Two-digit quotients need only two subtraction steps, so the rows move up. The dividend
        ' is copied into ComboBox7 to ComboBox9 so that Button3 subtracts the first product
        ' directly from it. For example, 76 * sy with sy 1.25 gives a Top of 95.
        ComboBox7.Top = 76 * sy
        ComboBox8.Top = ComboBox7.Top
        ComboBox9.Top = ComboBox7.Top
        ComboBox7.Text = TextBox1.Text
        ComboBox8.Text = TextBox2.Text
        ComboBox9.Text = TextBox3.Text

        ComboBox10.Top = 124 * sy
        ComboBox11.Top = ComboBox10.Top
        ComboBox12.Top = ComboBox10.Top

        ComboBox17.Top = 183 * sy
        ComboBox16.Top = ComboBox17.Top

        ComboBox14.Top = 232 * sy
        ComboBox13.Top = ComboBox14.Top

        Button3.Top = 162 * sy
        Button4.Top = 270 * sy
        ComboBox15.Top = 290 * sy
        ComboBox19.Top = ComboBox15.Top
    End Sub
    Private Sub threeDigitLayout()
        ' Three-digit quotients use all three steps, so the rows sit lower. ComboBox7 to ComboBox9
        ' start empty and wait for Button2 to fill them.
        ComboBox7.Top = 183 * sy
        ComboBox8.Top = ComboBox7.Top
        ComboBox9.Top = ComboBox7.Top
        ComboBox7.Text = ""
        ComboBox8.Text = ""
        ComboBox9.Text = ""

        ComboBox10.Top = 232 * sy
        ComboBox11.Top = ComboBox10.Top
        ComboBox12.Top = ComboBox10.Top

        ComboBox17.Top = 290 * sy
        ComboBox16.Top = ComboBox17.Top

        ComboBox14.Top = 339 * sy
        ComboBox13.Top = ComboBox14.Top

        Button3.Top = 270 * sy
        Button4.Top = 381 * sy
        ComboBox15.Top = 409 * sy
        ComboBox19.Top = ComboBox15.Top

    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Protected Overrides Sub ScaleControl(ByVal factor As System.Drawing.SizeF, ByVal specified As System.Windows.Forms.BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        ' The factor multiplies into sy rather than replacing it, so repeated scaling adds up. Two
        ' calls with 1.25 each leave sy at 1.5625.
        sy *= factor.Height
    End Sub
End Class
