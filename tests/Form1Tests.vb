''' <summary>
''' Drives a shown Form1 through xUnit facts that read the problem back from its text boxes, pick
''' digits in its combo boxes and press its buttons, counting the message boxes each step opens.
''' xUnit builds a new instance per fact, so each fact starts from a fresh form, which is shown here
''' and disposed afterwards. Boxes runs each step under a closing timer so modal boxes cannot block
''' the run. Divisor, Dividend, Quotient and Product recompute the expected answer from the form's
''' own text.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form creates its controls and makes them visible, which PerformClick needs
        ' before a button will raise its click.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Runs the action and returns how many message boxes it opened; a timer closes each one.
    Private Function Boxes(ByVal action As Action) As Integer
        ' Forms already closed are kept here, so a box still open on a later tick is counted once.
        Dim seen As New List(Of Form)
        ' A modal box runs its own message loop, which keeps this timer ticking; action returns
        ' only after the tick closes the box.
        Dim closer As New Timer() With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.OfType(Of Form)().ToArray()
                    If f IsNot form AndAlso Not seen.Contains(f) Then
                        seen.Add(f)
                        f.Close()
                    End If
                Next
            End Sub
        closer.Start()
        action()
        closer.Stop()
        closer.Dispose()
        Return seen.Count
    End Function

    Private Function Pick(ByVal box As ComboBox, ByVal value As String) As Integer
        ' IndexOf gives -1 for a value not in the list, and that clears the selection instead of
        ' picking a digit.
        Return Boxes(Sub() box.SelectedIndex = box.Items.IndexOf(value))
    End Function

    Private ReadOnly Property Divisor As Integer
        Get
            Return CInt(form.TextBox11.Text)
        End Get
    End Property

    Private ReadOnly Property Dividend As Integer
        Get
            ' The three digit boxes join as text, e.g. "4", "3", "2" gives 432.
            Return CInt(form.TextBox1.Text & form.TextBox2.Text & form.TextBox3.Text)
        End Get
    End Property

    ' The quotient as three digits, a leading "0" for a two-digit one.
    Private ReadOnly Property Quotient As String
        Get
            ' For example 96 \ 4 = 24, formatted as "024".
            Return (Dividend \ Divisor).ToString("000")
        End Get
    End Property

    Private Function Product(ByVal digit As Char) As String
        ' Two digits with a leading zero, e.g. divisor 3 and digit '2' give "06".
        Return (Divisor * Val(digit)).ToString("00")
    End Function

    <Fact>
    Public Sub StartDrawsAThreeDigitQuotientProblem()
        Assert.InRange(Divisor, 2, 9)
        Assert.InRange(Dividend, 100, 999)
        ' The problem must divide evenly with a quotient of at least three digits.
        Assert.Equal(0, Dividend Mod Divisor)
        Assert.True(Dividend \ Divisor >= 100)
    End Sub

    <Fact>
    Public Sub NextFollowsTheModeAndLayout()
        Dim designerTop As Integer = form.ComboBox7.Top
        form.RadioButton2.Checked = True
        form.Button1.PerformClick()
        ' This mode gives a two-digit quotient, and the working row starts as a copy of the
        ' dividend, raised to its line.
        Assert.True(Dividend \ Divisor < 100)
        Assert.Equal(0, Dividend Mod Divisor)
        Assert.Equal(form.TextBox1.Text & form.TextBox2.Text & form.TextBox3.Text,
                     form.ComboBox7.Text & form.ComboBox8.Text & form.ComboBox9.Text)
        Assert.Equal(form.TextBox1.Top, form.ComboBox7.Top)
        Assert.Equal(form.ComboBox4.Top, form.ComboBox10.Top)

        ' A stray entry here must be cleared by the next problem.
        form.ComboBox16.Text = "5"
        form.RadioButton1.Checked = True
        form.Button1.PerformClick()
        Assert.True(Dividend \ Divisor >= 100)
        Assert.Equal(designerTop, form.ComboBox7.Top)
        Assert.Equal("", form.ComboBox7.Text)
        Assert.Equal("", form.ComboBox16.Text)

        form.RadioButton3.Checked = True
        form.Button1.PerformClick()
        Assert.InRange(Dividend, 100, 999)
        Assert.Equal(0, Dividend Mod Divisor)
    End Sub

    <Fact>
    Public Sub QuotientDigitIsSilentWhenRightAndWarnsWhenWrong()
        Dim q As String = Quotient
        Assert.Equal(0, Pick(form.ComboBox1, q(0)))
        Assert.Equal(0, Pick(form.ComboBox2, q(1)))
        Assert.Equal(0, Pick(form.ComboBox3, q(2)))
        ' Adding 1 mod 10 always gives a wrong digit, e.g. 9 becomes "0", so exactly one warning
        ' is expected.
        Assert.Equal(1, Pick(form.ComboBox3, ((Val(q(2)) + 1) Mod 10).ToString()))

        form.RadioButton2.Checked = True
        form.Button1.PerformClick()
        q = Quotient
        Assert.Equal(0, Pick(form.ComboBox2, q(1)))
        ' A two-digit quotient has "0" first, so "1" in the hundreds box is wrong.
        Assert.Equal(1, Pick(form.ComboBox1, "1"))
    End Sub

    <Fact>
    Public Sub ProductChecksJoinTheirDigits()
        Dim q As String = Quotient
        Pick(form.ComboBox1, q(0))
        Pick(form.ComboBox2, q(1))
        Pick(form.ComboBox3, q(2))
        Dim p As String = Product(q(0))
        ' Val reads the whole product, e.g. "56" gives 57 mod 10 = 7, which differs from the last
        ' digit 6.
        Assert.Equal(1, Pick(form.ComboBox4, ((Val(p) + 1) Mod 10).ToString()))
        Assert.Equal(0, Pick(form.ComboBox4, p(1)))

        p = Product(q(1))
        Pick(form.ComboBox10, p(0))
        Assert.Equal(1, Pick(form.ComboBox11, ((Val(p(1)) + 1) Mod 10).ToString()))
        Assert.Equal(0, Pick(form.ComboBox11, p(1)))

        p = Product(q(2))
        Pick(form.ComboBox14, p(0))
        Assert.Equal(1, Pick(form.ComboBox13, ((Val(p(1)) + 1) Mod 10).ToString()))
        Assert.Equal(0, Pick(form.ComboBox13, p(1)))
    End Sub

    <Fact>
    Public Sub SubtractionsWorkAProblemToTheEnd()
        Dim q As String = Quotient
        Dim p As String
        Assert.Equal(0, Pick(form.ComboBox1, q(0)))
        Assert.Equal(0, Pick(form.ComboBox4, Product(q(0))(1)))
        Assert.Equal(0, Boxes(Sub() form.Button2.PerformClick()))
        ' E.g. 432 with divisor 4 and first quotient digit 1 leaves 432 - 400 = 32, shown as
        ' "032".
        Assert.Equal((Dividend - Divisor * Val(q(0)) * 100).ToString("000"),
                     form.ComboBox7.Text & form.ComboBox8.Text & form.ComboBox9.Text)

        p = Product(q(1))
        Assert.Equal(0, Pick(form.ComboBox2, q(1)))
        Pick(form.ComboBox10, p(0))
        Assert.Equal(0, Pick(form.ComboBox11, p(1)))
        Boxes(Sub() form.Button3.PerformClick())

        p = Product(q(2))
        Assert.Equal(0, Pick(form.ComboBox3, q(2)))
        Pick(form.ComboBox14, p(0))
        Assert.Equal(0, Pick(form.ComboBox13, p(1)))
        ' The last subtraction ends the problem with one box and a zero remainder.
        Assert.Equal(1, Boxes(Sub() form.Button4.PerformClick()))
        Assert.Equal("00", form.ComboBox15.Text & form.ComboBox19.Text)
    End Sub

    <Fact>
    Public Sub SubtractionBelowZeroWarnsAndClearsTheRow()
        ' Subtracting 999 from 100 goes below zero; the nines are typed inside Boxes so any box
        ' they raise is closed.
        form.ComboBox7.Text = "1"
        Boxes(Sub()
                  form.ComboBox4.Text = "9"
                  form.ComboBox5.Text = "9"
                  form.ComboBox6.Text = "9"
              End Sub)
        Assert.Equal(1, Boxes(Sub() form.Button2.PerformClick()))
        Assert.Equal("", form.ComboBox7.Text & form.ComboBox8.Text & form.ComboBox9.Text)
    End Sub
End Class
