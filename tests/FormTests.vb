Public Class FormTests

    ' As Sub Main makes it; under Mono a button's PerformClick does nothing until its form is shown.
    Private Shared Function Shown() As form1
        Dim form As New form1
        form.Show()
        Return form
    End Function

    Private Shared Sub Click(ByVal form As form1, ByVal name As String)
        CType(form.Controls(name), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub StartLaysOutEveryControlFromTheResources()
        Using form = Shown()
            Assert.Equal(28, form.Controls.Count)
            For Each c As Control In form.Controls
                Assert.True(c.Visible AndAlso c.Enabled, c.Name)
                Assert.True(form.ClientRectangle.Contains(c.Bounds), c.Name & " lies outside the client area")
                For Each other As Control In form.Controls
                    Assert.False(other IsNot c AndAlso other.Bounds.IntersectsWith(c.Bounds), c.Name & " overlaps " & other.Name)
                Next
                Assert.True(c.Width >= c.Font.Height AndAlso c.Height >= c.Font.Height, c.Name & " is too small to read")
                If Not TypeOf c Is TextBox Then Assert.NotEqual("", c.Text)
            Next
            Assert.NotEqual("", form.Text)
            ' Each row on one line, left to right: its label, then its boxes in order; and the two buttons.
            For Each row In {"Label1 t1 t2 t3 t4 t5 t6 T7", "Label2 d1 d2 d3 d4 d5 d6 d7", "Label3 s1 s2 s3 s4 s5 s6 s7", "Label4 h1", "Button1 Button2"}
                Dim names = row.Split(" "c)
                For i = 1 To names.Length - 1
                    Dim before = form.Controls(names(i - 1)), c = form.Controls(names(i))
                    Assert.True(c.Top = before.Top AndAlso c.Left >= before.Right, names(i) & " does not follow " & names(i - 1))
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DrawFillsSevenDigitsAndTheirTotal()
        Using form = Shown()
            ' A few draws, as one draw's last digit can be 0 and hide a total that leaves it out.
            For draw = 1 To 5
                Click(form, "Button1")
                Dim total = 0
                For i = 1 To 7
                    Dim digit = form.Controls("t" & i).Text
                    Assert.Matches("^[0-9]$", digit)
                    total += CInt(digit)
                Next
                Assert.Equal(total.ToString(), form.Controls("h1").Text)
            Next
            ' Each start draws anew: Rnd(-1) puts the generator back to one fixed state, and a new
            ' form's first draw from that state must not repeat the older form's.
            Dim digits = Function(f As form1) String.Concat(Enumerable.Range(1, 7).Select(Function(i) f.Controls("t" & i).Text))
            Rnd(-1)
            Click(form, "Button1")
            Dim before = digits(form)
            Rnd(-1)
            Using again = Shown()
                Click(again, "Button1")
                Assert.NotEqual(before, digits(again))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DrawMarksEachDigitBigOrSmallAndOddOrEven()
        Using form = Shown()
            For draw = 1 To 50
                Click(form, "Button1")
                For i = 1 To 7
                    Dim digit = CInt(form.Controls("t" & i).Text)
                    Assert.Equal(If(digit <= 4, "小", "大"), form.Controls("d" & i).Text)
                    Assert.Equal(If(digit Mod 2 = 1, "单", "双"), form.Controls("s" & i).Text)
                Next
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesAndDisposesTheForm()
        Dim form = Shown()
        Click(form, "Button2")
        Assert.True(form.IsDisposed)
    End Sub
End Class
