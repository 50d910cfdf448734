' Computes the vertical motion of a ball thrown straight up, for three input rows that each have
' their own calculate and reset buttons. A calculate handler reads its row's text boxes into
' shared fields and calls throwup for the rise. It calls freefall for the fall only when the
' requested time is past the time to the top. Both routines read the same radio buttons to decide
' which coefficients to keep. Display then picks the number format, the row's output boxes are
' filled, and y and v are copied before ytgraph is called.
Partial Public Class 投げ上げ
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sizes the form to 85% of the screen at the top-left corner, and starts with the sample panel
    ''' and graph boxes hidden.
    ''' </summary>
    Private Sub 投げ上げ_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Location = New Point(0, 0)
        Me.Width = Screen.GetBounds(Me).Width * 0.85
        Me.Height = Screen.GetBounds(Me).Height * 0.85
        table1.Location = New Point(kyuutai.Location.X, kyuutai.Location.Y + kyuutai.Height)

        kyuutai.Visible = False
        picvt.Width = 425
        picvt.Height = 370
        picvt.Visible = False
        gH.Visible = False
    End Sub

    ''' <summary>
    ''' End stops the whole application at once, not just this form.
    ''' </summary>
    Private Sub end1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles end1.Click
        End
    End Sub

    Private Sub keisan1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles keisan1.Click
        ' If CType can't convert a text box, the error jumps to L0, which shows the input prompt
        ' instead of any result.
        On Error GoTo L0
        calcflag = True
        ' Example: d1 "5" gives r = 0.025, and m1 "10" gives m = 0.01.
        r = CType(d1.Text, Double) / 200
        m = CType(m1.Text, Double) / 1000
        t = CType(t1.Text, Double)
        v0 = CType(v01.Text, Double)
        throwup(r, m, v0, t)
        ' The rise formulas hold only up to th. Past that point, freefall takes over with tt
        ' measured from the top, starts at height h, and overwrites y and v.
        If t > th Then
            tt = t - th
            freefall(tt)
        End If
        ' Display must run before the ToString calls, because they read the format string s that
        ' it sets.
        Display()
        y1.Text = y.ToString(s)
        v1.Text = v.ToString(s)
        th1.Text = th.ToString(s)
        h1.Text = h.ToString(s)
        ballname = Lname1.Text
        ' vt and yt are copied before ytgraph runs, and tL and vL are read only after it.
        vt = v
        yt = y
        ytgraph()
        tL1.Text = tL.ToString(s)
        vL1.Text = vL.ToString(s)
        Exit Sub
L0:
        MessageBox.Show("直径d、質量m、初速度v0、上昇時間t を入力してください.                                                                    " & ControlChars.CrLf & ControlChars.CrLf & "または、直径を大きくするか、上昇時間を小さくしてください")
    End Sub

    Private Sub keisan2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles keisan2.Click
        On Error GoTo L0
        calcflag = True
        ' Same steps as keisan1, but with the second row's controls and name label.
        r = CType(d2.Text, Double) / 200
        m = CType(m2.Text, Double) / 1000
        t = CType(t2.Text, Double)
        v0 = CType(v02.Text, Double)
        throwup(r, m, v0, t)
        If t > th Then
            tt = t - th
            freefall(tt)
        End If
        Display()
        y2.Text = y.ToString(s)
        v2.Text = v.ToString(s)
        th2.Text = th.ToString(s)
        h2.Text = h.ToString(s)
        ballname = Rname1.Text
        vt = v
        yt = y
        ytgraph()
        tL2.Text = tL.ToString(s)
        vL2.Text = vL.ToString(s)
        Exit Sub
L0:
        MessageBox.Show("直径d、質量m、初速度v0、上昇時間t を入力してください.                                                                    " & ControlChars.CrLf & ControlChars.CrLf & "または、直径を大きくするか、上昇時間を小さくしてください")
    End Sub

    Private Sub keisan3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles keisan3.Click
        On Error GoTo L0
        calcflag = True
        ' This row reads no mass: m is 4πr³/3 times 1000, written back to m3 scaled by one
        ' million. Example: d3 "2" gives r = 0.001 and m ≈ 4.18879e-6, so m3 shows "4.1888".
        r = CType(d3.Text, Double) / 2000
        m = 4 * pai * r ^ 3 / 3 * 1000
        m3.Text = Format(m * 1000000, "####0.####")
        t = CType(t3.Text, Double)
        v0 = CType(v03.Text, Double)
        throwup(r, m, v0, t)
        If t > th Then
            tt = t - th
            freefall(tt)
        End If
        Display()
        y3.Text = y.ToString(s)
        v3.Text = v.ToString(s)
        th3.Text = th.ToString(s)
        h3.Text = h.ToString(s)
        ballname = water.Text
        vt = v
        yt = y
        ytgraph()
        tL3.Text = tL.ToString(s)
        vL3.Text = vL.ToString(s)
        Exit Sub
L0:
        MessageBox.Show("直径d、質量m、初速度v0、上昇時間t を入力してください.                                                                    " & ControlChars.CrLf & ControlChars.CrLf & "または、直径を大きくするか、上昇時間を小さくしてください")
    End Sub

    Private Sub Display()
        ' Example: Digit.Value 3 gives "0.000", so 1.23456 shows as 1.235. A value outside 0 to 6
        ' leaves s unchanged.
        Select Case Digit.Value
            Case 0
                s = "0"
                Exit Sub
            Case 1
                s = "0.0"
                Exit Sub
            Case 2
                s = "0.00"
                Exit Sub
            Case 3
                s = "0.000"
                Exit Sub
            Case 4
                s = "0.0000"
                Exit Sub
            Case 5
                s = "0.00000"
                Exit Sub
            Case 6
                s = "0.000000"
                Exit Sub
        End Select
    End Sub

    Private Sub throwup(ByVal r As Double, ByVal m As Double, ByVal v0 As Double, ByVal t As Double)
        ' k0, k1 and k2 are computed from r first, then a checked k0Radio or k11Radio zeroes k0 or
        ' k1 before a branch is chosen.
        k0 = d * 4 * pai * r ^ 3 / 3
        k1 = 6 * pai * r * e
        k2 = pai * r * r * d / 4
        If k0Radio.Checked = True Then k0 = 0
        If k11Radio.Checked = True Then k1 = 0
        ' k2Radio zeroes k2 and falls through to the exponential formulas below. k3Radio jumps to
        ' L0, which uses no coefficients. Otherwise both k1 and k2 are kept.
        If k2Radio.Checked = True Then
            k2 = 0
        ElseIf k3Radio.Checked = True Then
            GoTo L0
        Else
            ' Completing the square with b = k1/(2·k2) makes the velocity a tangent of time. th is
            ' the t at which that tangent gives v = 0, and h is y evaluated at th.
            b = k1 / 2 / k2
            a = (m - k0) * g0 - k2 * b * b
            C = Math.Atan(Math.Sqrt(k2 / a) * (v0 + b))
            p = (Math.Sqrt(k2 * a)) / m
            th = (C - Math.Atan(Math.Sqrt(k2 / a) * b)) / p
            y = m / k2 * Math.Log(Math.Cos(C - p * t) / Math.Cos(C)) - b * t
            v = (Math.Sqrt(a / k2)) * Math.Tan(C - p * t) - b
            h = m / k2 * Math.Log(Math.Cos(C - p * th) / Math.Cos(C)) - b * th
            Exit Sub
        End If
        ' Without k2, velocity decays exponentially toward -vf. th solves (v0 + vf)·exp(-k1·t/m) =
        ' vf, which gives th = m/k1·ln(1 + v0/vf).
        vf = (m - k0) * g0 / k1
        th = m / k1 * Math.Log(1 + v0 / vf)
        v = (v0 + vf) * Math.Exp(-k1 * t / m) - vf
        y = m / k1 * (v0 + vf) * (1 - Math.Exp(-k1 * t / m)) - vf * t
        h = m / k1 * (v0 + vf) * (1 - Math.Exp(-k1 * th / m)) - vf * th
        Exit Sub
L0:
        ' Example: v0 = 10 and t = 0.5 give y = 5 - g0/8 and v = 10 - 0.5·g0.
        y = v0 * t - g0 * t * t / 2
        v = v0 - g0 * t
        th = v0 / g0
        h = v0 * v0 / 2 / g0
    End Sub

    Private Sub freefall(ByVal tt As Double)
        ' The branch matches the one throwup took, because the same radio buttons are read and h,
        ' m, k0, k1 and k2 carry over from it.
        If k0Radio.Checked = True Then k0 = 0
        If k11Radio.Checked = True Then k1 = 0
        If k2Radio.Checked = True Then
            GoTo L0
        ElseIf k3Radio.Checked = True Then
            GoTo L1
        End If
        ' a is the positive root of k2·a² + k1·a = (m - k0)·g0. As tt grows, v approaches -a, and
        ' that value is stored in vf.
        a = (-k1 + Math.Sqrt(k1 * k1 + 4 * k2 * (m - k0) * g0)) / 2 / k2
        b = a + k1 / k2
        p = (a + b) * k2 / m
        Q = b / a
        y = h - m / k2 * Math.Log((1 + Q * Math.Exp(p * tt)) / (1 + Q)) + b * tt
        v = -((b * Math.Exp(p * tt) - b) / (1 + Q * Math.Exp(p * tt)))
        vf = -a
        Exit Sub
L0:
        ' Here vf is negative: it is the limit that v approaches, starting from 0, when only k1
        ' acts.
        vf = -(m - k0) * g0 / k1
        v = vf * (1 - Math.Exp(-k1 * tt / m))
        y = h + (vf * tt + m / k1 * vf * (Math.Exp(-k1 * tt / m) - 1))
        Exit Sub
L1:
        ' With no coefficients, the fall from h is plain constant acceleration.
        y = h - g0 * tt * tt / 2
        v = -g0 * tt
    End Sub

    Private Sub reset1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles reset1.Click
        ' Only the time, initial speed and outputs are reset; the other inputs keep their values.
        calcflag = False
        t1.Text = "0.5"
        v01.Text = "10"
        y1.Text = "?"
        v1.Text = "?"
        th1.Text = "?"
        h1.Text = "?"
        tL1.Text = "?"
        vL1.Text = "?"
    End Sub

    Private Sub reset2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles reset2.Click
        calcflag = False
        t2.Text = "0.5"
        v02.Text = "10"
        y2.Text = "?"
        v2.Text = "?"
        th2.Text = "?"
        h2.Text = "?"
        tL2.Text = "?"
        vL2.Text = "?"
    End Sub

    Private Sub reset3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles reset3.Click
        calcflag = False
        t3.Text = "0.5"
        v03.Text = "10"
        y3.Text = "?"
        v3.Text = "?"
        th3.Text = "?"
        h3.Text = "?"
        tL3.Text = "?"
        vL3.Text = "?"
    End Sub

    Private Sub kyuutairei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyuutairei.Click
        ' Showing the sample table also hides picvt, while hiding the table leaves picvt as it is.
        If table1.Visible = False Then
            picvt.Visible = False
            table1.Visible = True
            kyuutai.Visible = True
        Else
            table1.Visible = False
            kyuutai.Visible = False
        End If
    End Sub

    Private Sub 投げ下ろしへ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 投げ下ろしへ.Click
        ' This form is hidden rather than closed, so its entries remain when it is shown again.
        Me.Hide()
        投げ下ろし.Show()
    End Sub
End Class
