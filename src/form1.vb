''' <summary>
''' Rolls seven random digits from 0 to 9 when Button1 is clicked and shows them in t1 to T7, with
''' their total in h1. Each digit is then labelled twice: d1 to d7 get 小 for 0–4 or 大 for 5–9, and
''' s1 to s7 get 单 for odd digits or 双 otherwise. Randomize runs once in the constructor, so each
''' launch gives a new sequence. Button2 closes the form, which ends the program.
''' </summary>
Public Class form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Randomize()

    End Sub

    ''' <summary>
    ''' Entry point. Windows Forms needs the single-threaded apartment that STAThread sets.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New form1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rnd returns a value in [0,1), so Int(10*Rnd) is always 0–9. For example, 0.73 becomes
        ' 7.3, which becomes 7.
        t1.Text = CInt(Int((10 * Rnd()) + 0))
        t2.Text = CInt(Int((10 * Rnd()) + 0))
        t3.Text = CInt(Int((10 * Rnd()) + 0))
        t4.Text = CInt(Int((10 * Rnd()) + 0))
        t5.Text = CInt(Int((10 * Rnd()) + 0))
        t6.Text = CInt(Int((10 * Rnd()) + 0))
        T7.Text = CInt(Int((10 * Rnd()) + 0))
        ' Val turns each shown text back into a number, so h1 ranges from 0 to 63.
        h1.Text = Val(t1.Text) + Val(t2.Text) + Val(t3.Text) + Val(t4.Text) + Val(t5.Text) + Val(t6.Text) + Val(T7.Text)
        ' The text is converted implicitly for the numeric comparison, so 4 still gives 小 and 5
        ' gives 大.
        If t1.Text <= 4 Then
            d1.Text = "小"
        Else
            d1.Text = "大"
        End If
        If t2.Text <= 4 Then
            d2.Text = "小"
        Else
            d2.Text = "大"
        End If
        If t3.Text <= 4 Then
            d3.Text = "小"
        Else
            d3.Text = "大"
        End If
        If t4.Text <= 4 Then
            d4.Text = "小"
        Else
            d4.Text = "大"
        End If
        If t5.Text <= 4 Then
            d5.Text = "小"
        Else
            d5.Text = "大"
        End If
        If t6.Text <= 4 Then
            d6.Text = "小"
        Else
            d6.Text = "大"
        End If
        If T7.Text <= 4 Then
            d7.Text = "小"
        Else
            d7.Text = "大"
        End If
        ' Only the odd digits match here, so 0 falls through to 双.
        If t1.Text = 1 Or t1.Text = 3 Or t1.Text = 5 Or t1.Text = 7 Or t1.Text = 9 Then
            s1.Text = "单"
        Else
            s1.Text = "双"
        End If
        If t2.Text = 1 Or t2.Text = 3 Or t2.Text = 5 Or t2.Text = 7 Or t2.Text = 9 Then
            s2.Text = "单"
        Else
            s2.Text = "双"
        End If
        If t3.Text = 1 Or t3.Text = 3 Or t3.Text = 5 Or t3.Text = 7 Or t3.Text = 9 Then
            s3.Text = "单"
        Else
            s3.Text = "双"
        End If
        If t4.Text = 1 Or t4.Text = 3 Or t4.Text = 5 Or t4.Text = 7 Or t4.Text = 9 Then
            s4.Text = "单"
        Else
            s4.Text = "双"
        End If
        If t5.Text = 1 Or t5.Text = 3 Or t5.Text = 5 Or t5.Text = 7 Or t5.Text = 9 Then
            s5.Text = "单"
        Else
            s5.Text = "双"
        End If
        If t6.Text = 1 Or t6.Text = 3 Or t6.Text = 5 Or t6.Text = 7 Or t6.Text = 9 Then
            s6.Text = "单"
        Else
            s6.Text = "双"
        End If
        If T7.Text = 1 Or T7.Text = 3 Or T7.Text = 5 Or T7.Text = 7 Or T7.Text = 9 Then
            s7.Text = "单"
        Else
            s7.Text = "双"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing this startup form makes Application.Run return, which ends the program.
        Me.Close()
    End Sub
End Class
