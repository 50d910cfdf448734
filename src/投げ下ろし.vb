' Computes the fall of a sphere thrown straight down through a fluid and shows its depth, velocity
' and terminal velocity, along with a velocity-time graph. Each of three input rows converts its
' text to SI units, calls fall, then writes results using the format string that Display builds
' from Digit. The first two rows take a diameter and a mass, and the third takes only a diameter
' and derives the mass. fall and vtgraph share state through class fields, and fall overwrites v,
' y and vf on every call. That is why the handlers copy v and y into vt and yt before vtgraph,
' which calls fall again for each plotted point.
Partial Public Class 投げ下ろし
    Inherits System.Windows.Forms.Form

    Friend WithEvents dd11 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents dm11 As System.Windows.Forms.Label
    Friend WithEvents R11 As System.Windows.Forms.Label
    Friend WithEvents vtfig As System.Windows.Forms.Label
    Friend WithEvents ytfig As System.Windows.Forms.Label
    Friend WithEvents gHlabel As System.Windows.Forms.Label
    Friend WithEvents gH As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents vtxt As System.Windows.Forms.TextBox
    Friend WithEvents ttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents htxt As System.Windows.Forms.TextBox
    Friend WithEvents fallcalc As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents closegH As System.Windows.Forms.Button
    Friend WithEvents Digit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents siyouhou As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Rname1 As System.Windows.Forms.TextBox
    Friend WithEvents Lname1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shared results of fall: r radius in m, m mass in kg, t time in s, y distance fallen, v
    ''' velocity, v0 initial velocity, vf terminal velocity.
    ''' </summary>
    Dim r, m, t, y, v, v0, vf As Double
    ''' <summary>
    ''' Force coefficients and closed-form constants set inside fall, kept as fields so any caller
    ''' sees the last computation.
    ''' </summary>
    Dim k0, k1, k2, a, b, p, Q As Double
    ''' <summary>
    ''' Snapshot of v and y at the entered time, taken before vtgraph reruns fall for other times.
    ''' </summary>
    Dim vt, yt As Double
    ''' <summary>
    ''' s is the number format chosen by Display; situmonrei and vtgraph declare their own local s
    ''' that hides this one.
    ''' </summary>
    Dim ballname, s As String

    Private Sub 投げ下ろし_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dispw, disph As Double
        ' The form covers 90% by 85% of its screen, and pop-up panels get fixed sizes and stay
        ' hidden until requested; picvt's size sets the graph scale.
        Location = New Point(0, 0)
        dispw = Screen.GetBounds(Me).Width
        disph = Screen.GetBounds(Me).Height
        Width = dispw * 0.9
        Height = disph * 0.85
        picQ.Width = 620 : picQ.Height = 180 : picQ.Visible = False
        picvt.Width = 425 : picvt.Height = 370 : picvt.Visible = False
        gH.Width = 250 : gH.Height = 330 : gH.Visible = False
        kyuutai.Visible = False : table1.Visible = False
    End Sub

    Private Sub keisan1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keisan1.Click
        ' Any run-time error from here on, such as converting empty or non-numeric text to Double,
        ' jumps to ERR.
        On Error GoTo ERR
        calcflag = True
        gH.Visible = False
        ' Diameter text divided by 200 gives the radius in metres for a diameter in cm, e.g. 7
        ' gives 0.035; mass text divided by 1000 gives kg from grams.
        r = d1.Text / 200.0
        m = m1.Text / 1000.0
        t = t1.Text
        v0 = v01.Text
        fall(r, m, v0, t)
        Display()
        y1.Text = y.ToString(s)
        v1.Text = v.ToString(s)
        ' With no drag there is no terminal velocity, so vf is not recomputed by fall; the row
        ' shows 光速 and no graph is drawn.
        If k3Radio.Checked Then
            vf1.Text = "光速"
            Exit Sub
        Else
            vf1.Text = vf.ToString(s)
        End If
        ' vt and yt keep this result because vtgraph overwrites v and y while plotting.
        ballname = Lname1.Text : vt = v : yt = y : vtgraph()
        Exit Sub
ERR:
        MessageBox.Show("直径d、質量m、初速度v0、落下時間t を入力してください." & vbCrLf & vbCrLf & "または、直径を大きくするか、落下時間を小さくしてください")
    End Sub

    Private Sub keisan2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keisan2.Click
        On Error GoTo ERR
        calcflag = True
        r = d2.Text / 200.0
        m = m2.Text / 1000.0
        t = t2.Text
        v0 = v02.Text
        fall(r, m, v0, t)
        Display()
        y2.Text = y.ToString(s)
        v2.Text = v.ToString(s)
        If k3Radio.Checked Then
            vf2.Text = "光速"
            Exit Sub
        Else
            vf2.Text = vf.ToString(s)
        End If
        ballname = Rname1.Text : vt = v : yt = y : vtgraph()
        Exit Sub
ERR:
        MessageBox.Show("直径d、質量m、初速度v0、落下時間t を入力してください." & vbCrLf & vbCrLf & "または、直径を大きくするか、落下時間を小さくしてください")
    End Sub

    Private Sub keisan3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles keisan3.Click
        On Error GoTo ERR
        calcflag = True
        ' Here the diameter is in mm, e.g. 2 gives r = 0.001 m; mass is 1000 times the sphere
        ' volume, about 4.19e-6 kg, and the text shows m*1000000, 4.1888.
        r = d3.Text / 2000.0
        m = 4 * pai * r ^ 3 / 3 * 1000
        m3.Text = Format(m * 1000000, "####0.####")
        t = t3.Text
        v0 = v03.Text
        fall(r, m, v0, t)
        Display()
        y3.Text = y.ToString(s)
        v3.Text = v.ToString(s)
        If k3Radio.Checked Then
            vf3.Text = "光速"
            Exit Sub
        Else
            vf3.Text = vf.ToString(s)
        End If
        ballname = water.Text : vt = v : yt = y : vtgraph()
        Exit Sub
ERR:
        MessageBox.Show("直径d、質量m、初速度v0、落下時間t を入力してください." & vbCrLf & vbCrLf & "または、直径を大きくするか、落下時間を小さくしてください")
    End Sub

    Private Sub Display()
        ' Digit n selects n decimals, e.g. 3 gives "0.000", so 12.34567 prints 12.346; a value
        ' outside 0 to 6 leaves s unchanged.
        Select Case Digit.Value
            Case 0 : s = "0"
            Case 1 : s = "0.0"
            Case 2 : s = "0.00"
            Case 3 : s = "0.000"
            Case 4 : s = "0.0000"
            Case 5 : s = "0.00000"
            Case 6 : s = "0.000000"
        End Select
    End Sub

    Private Sub fall(ByVal r As Double, ByVal m As Double, ByVal v0 As Double, ByVal t As Double)
        ' k0 is d times the sphere volume and is subtracted from m, so (m - k0)*g0 is the net
        ' driving force; k1 is linear drag with e, k2 quadratic drag.
        k0 = d * 4 * pai * r ^ 3 / 3
        k1 = 6 * pai * r * e
        k2 = pai * r * r * d / 4
        If k0Radio.Checked Then k0 = 0
        If k11Radio.Checked Then k1 = 0
        ' Linear drag only: v relaxes exponentially from v0 toward vf = (m-k0)g0/k1 with time
        ' constant m/k1, and y is the integral of v with y(0) = 0.
        If k2Radio.Checked Then
            vf = (m - k0) * g0 / k1
            v = vf + (v0 - vf) * Math.Exp(-k1 * t / m)
            y = vf * t + m / k1 * (vf - v0) * (Math.Exp(-k1 * t / m) - 1)
        ElseIf k3Radio.Checked Then
            ' No drag: constant acceleration g0; vf keeps whatever value it had.
            y = v0 * t + g0 * t ^ 2 / 2
            v = v0 + g0 * t
        Else
            ' a and -b are the roots of k2*v^2 + k1*v - (m-k0)*g0 = 0, so the net force is
            ' -k2(v-a)(v+b) and a is the terminal velocity.
            a = (-k1 + Math.Sqrt(k1 * k1 + 4 * k2 * (m - k0) * g0)) / 2 / k2
            b = (k1 + Math.Sqrt(k1 * k1 + 4 * k2 * (m - k0) * g0)) / 2 / k2
            p = (a + b) * k2 / m
            ' When v0 equals a, Q's denominator would be zero; the sphere already moves at
            ' terminal speed, so v stays a and y grows linearly.
            If a = v0 Then
                vf = a : v = a : y = a * t
            Else
                ' Q makes v(0) = (aQ - b)/(1 + Q) equal v0; as t grows Q*exp(pt) dominates and v
                ' approaches a, and v0 > a gives negative Q so v falls toward a.
                Q = (b + v0) / (a - v0)
                y = (a + b) / p * Math.Log((1 + Q * Math.Exp(p * t)) / (1 + Q)) - b * t
                v = (a * Q * Math.Exp(p * t) - b) / (1 + Q * Math.Exp(p * t))
                vf = a
            End If
        End If

    End Sub

    ''' <summary>
    ''' End terminates the whole application at once, not just this form.
    ''' </summary>
    Private Sub end1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles end1.Click
        End
    End Sub

    Private Sub reset1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset1.Click
        ' Only the time, initial velocity and result boxes of this row are reset; diameter and
        ' mass keep their text.
        calcflag = False
        t1.Text = "1.0" : v01.Text = "0"
        y1.Text = "?" : v1.Text = "?" : vf1.Text = "?"
    End Sub

    Private Sub reset2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset2.Click
        calcflag = False
        t2.Text = "1.0" : v02.Text = "0"
        y2.Text = "?" : v2.Text = "?" : vf2.Text = "?"
    End Sub

    Private Sub reset3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reset3.Click
        calcflag = False
        t3.Text = "1.0" : v03.Text = "0"
        y3.Text = "?" : v3.Text = "?" : vf3.Text = "?"
    End Sub

    Private Sub situmonrei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles situmonrei.Click
        ' The question list is drawn onto a bitmap at 20-pixel line spacing and shown in picQ; per
        ' the last line, clicking the image closes it.
        Dim pic As New Bitmap(picQ.Width, picQ.Height)
        Dim gra As Graphics = Graphics.FromImage(pic)
        Dim f1 As New Font("MS UI Gothic", 12)
        Dim y As Byte = 20
        Dim s As String
        s = "・ 10階建てビル（高さ35m）からボーリングの玉とパチンコ玉を落としたらどちらが先に着地するか？"
        gra.DrawString(s, f1, Brushes.Black, 0, y)
        s = "・ 人が落下すると終端速度はいくらくらいになるか？"
        gra.DrawString(s, f1, Brushes.Black, 0, y * 2)
        s = "　（質量60kgの人が身体を丸めると直径50㎝くらいの球体になる：人の比重≒１）"
        gra.DrawString(s, f1, Brushes.Black, 0, y * 3)
        s = "・ 上空から人、ボーリング玉、パチンコ玉が同時に落下したら着地する順番は？"
        gra.DrawString(s, f1, Brushes.Black, 0, y * 4)
        s = " ・ 雨滴はどのくらいでほぼ等速落下になるか？"
        gra.DrawString(s, f1, Brushes.Black, 0, y * 5)
        s = " ・ 風船やシャボン玉の落下にも適用できるか？"
        gra.DrawString(s, f1, Brushes.Black, 0, y * 6)
        s = "  （ この画面をクリックすると閉じる ）"
        gra.DrawString(s, f1, Brushes.Red, 0, y * 7.5)
        gra.DrawRectangle(Pens.Black, 0, 0, picQ.Width - 1, picQ.Height - 1)
        gra.Dispose() : f1.Dispose()
        ' The previous image is disposed before replacement so repeated clicks do not accumulate
        ' bitmaps.
        If picQ.Image IsNot Nothing Then picQ.Image.Dispose()
        picQ.Image = pic : picQ.Visible = True
    End Sub

    Private Sub kyuutairei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyuutairei.Click
        ' Toggles the example table; showing it hides the graph so the two do not overlap.
        If table1.Visible = False Then
            picvt.Visible = False
            table1.Visible = True : kyuutai.Visible = True
        Else
            table1.Visible = False : kyuutai.Visible = False
        End If
    End Sub

    Private Sub 投げ上げへ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 投げ上げへ.Click
        ' Hide rather than Close keeps this form and its inputs alive for returning later.
        Me.Hide()
        投げ上げ.Show()
    End Sub

    Private Sub vtgraph()
        Dim sp, ep As Point
        vtfig.BackColor = Color.LightPink : ytfig.BackColor = Color.PeachPuff
        ' When vt2 is checked, the alternative graph is drawn instead, before the error handler is
        ' set.
        If vt2.Checked = True Then vt2graph() : Exit Sub
        On Error GoTo ERR
        picvt.Visible = True
        ' Sx is one tenth of the width and Sy the baseline at 9/10 of the height; with Load's 425
        ' by 370, Sx = 42 and Sy = 333.
        Dim Sx As Integer = picvt.Width / 10
        Dim Sy As Integer = picvt.Height / 10 * 9
        ' The time axis spans twice the entered time, and tex maps Tend onto 8*Sx pixels.
        Dim Tend As Double = t * 2
        Dim Vmax As Double
        ' Vmaxy scales the larger of v0 and vf to 90% of Sy.
        If v0 > vf Then Vmax = v0 Else Vmax = vf
        Dim dtimex As Double = Tend / 100
        Dim dvex As Double = Sx * 8 / 100
        Dim Vmaxy As Double = Sy * 0.9 / Vmax
        Dim tex As Double = Sx * 8 / Tend
        Dim timey As Double = Sy * 1.02
        Dim disparway As Double = Sy * 1.06
        Dim s As String
        Dim pic As New Bitmap(picvt.Width, picvt.Height)
        Dim gra As Graphics = Graphics.FromImage(pic)
        Dim f1 As New Font("MS UI Gothic", 10)
        Dim p1 As Pen = New Pen(Color.Black)
        p1.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        gra.DrawLine(Pens.Black, Sx, 0, Sx, Sy)
        gra.DrawLine(Pens.Black, Sx, Sy, Sx * 10, Sy)
        sp.X = Sx * 0.2 : sp.Y = Sy * 0.02
        gra.DrawString("速度  (m/s)", f1, Brushes.Black, sp)
        s = vf.ToString("0.0")
        sp.X = Sx * 0.4 : sp.Y = Sy - CInt(vf * Vmaxy) - 5
        gra.DrawString(s, f1, Brushes.Black, sp)
        If (v0 <> 0) Then
            s = v0.ToString("0.0") : sp.X = Sx / 4 : sp.Y = Sy - v0 * Vmaxy - 5
            gra.DrawString(s, f1, Brushes.Black, sp)
        End If
        gra.DrawString("  0", f1, Brushes.Black, Sx * 0.4, Sy - 5)
        gra.DrawString("v = v0 + gt", f1, Brushes.Black, Sx * 3, Sy / 50)
        gra.DrawString("終端速度", f1, Brushes.Black, Sx * 7, Sy - vf * Vmaxy - 15)
        gra.DrawString("time (s)", f1, Brushes.Red, Sx * 0.1, timey)
        gra.DrawString("depth (m)", f1, Brushes.Blue, Sx * 0.1, disparway)
        ' Dashed black line is the no-drag velocity v0 + g0*t from time 0 to Tend, ending at x =
        ' 9*Sx.
        sp.X = Sx : sp.Y = Sy - v0 * Vmaxy
        ep.X = Sx * 9 : ep.Y = Sy - (v0 + g0 * Tend) * Vmaxy
        gra.DrawLine(p1, sp, ep)
        sp.X = Sx : sp.Y = Sy - vf * Vmaxy : ep.X = Sx * 10 : ep.Y = sp.Y
        gra.DrawLine(Pens.Blue, sp, ep)
        s = t.ToString("0.0")
        sp.X = Sx + t * tex - 8 : sp.Y = timey
        gra.DrawString(s, f1, Brushes.Red, sp)
        ' v and y come back from the caller's snapshot and mark the red dashed crosshair at time
        ' t.
        v = vt
        s = v.ToString("0.0")
        gra.DrawString(s, f1, Brushes.Red, Sx * 0.4, Sy - v * Vmaxy - 5)
        y = yt
        s = y.ToString("0.0")
        gra.DrawString(s, f1, Brushes.Blue, Sx + t * tex - 8, disparway)
        p1.Dispose()
        p1 = New Pen(Color.Red)
        p1.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        sp.X = Sx + t * tex : sp.Y = Sy - v * Vmaxy
        ep.X = sp.X : ep.Y = Sy
        gra.DrawLine(p1, sp, ep)
        sp.X = Sx : sp.Y = Sy - v * Vmaxy
        ep.X = Sx + t * tex : ep.Y = sp.Y
        gra.DrawLine(p1, sp, ep)
        s = Tend.ToString("0.0")
        sp.X = Sx + Tend * tex - 8 : sp.Y = timey
        gra.DrawString(s, f1, Brushes.Red, sp)
        sp.X = Sx + Tend * tex : sp.Y = Sy : ep.X = sp.X : ep.Y = Sy * 0.98
        gra.DrawLine(Pens.Black, sp, ep)
        ' Running fall at Tend overwrites the shared fields to label the depth reached at Tend.
        fall(r, m, v0, Tend) : s = y.ToString("0.0")
        gra.DrawString(s, f1, Brushes.Blue, Sx + Tend * tex - 8, Sy * 1.06)
        f1.Dispose()
        f1 = New Font("MS UI Gothic", 13)
        sp.X = Sx * 4.5 : sp.Y = Sy * 0.6
        gra.DrawString(ballname & "の速度変化", f1, Brushes.Red, sp)
        f1.Dispose()
        f1 = New Font("MS UI Gothic", 10)
        ' dvex is 0.08*Sx, so Num is about 112 and the curve runs to about 1.12*Tend at the axis
        ' end; each point reruns fall at its own time.
        Dim Num As Integer = Sx * 9 / dvex
        Dim pts(Num) As Point
        For i1 = 0 To Num
            pts(i1).X = Sx + i1 * dvex
            fall(r, m, v0, i1 * dtimex)
            pts(i1).Y = Sy - v * Vmaxy
        Next
        gra.DrawLines(Pens.Red, pts)
        gra.Dispose() : p1.Dispose()
        f1.Dispose()
        ' The old graph bitmap is disposed before the new one replaces it.
        If picvt.Image IsNot Nothing Then picvt.Image.Dispose()
        picvt.Image = pic
        Exit Sub
ERR:
        ' Drawing errors, such as a coordinate too large to convert to Integer, end here with a
        ' message.
        MsgBox("error " & ErrorToString())
    End Sub
End Class
