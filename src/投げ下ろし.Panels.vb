' Draws velocity–time and distance–time graphs of a fall into the picvt picture box, and handles
' the clicks that show and hide its panels. Both graph routines read form-level results (t, vt,
' yt, v0, vf, ballname) and call fall repeatedly, reading the shared v and y back after each call,
' so those fields must already hold a computed case; the graph buttons open a graph only once
' calcflag is set. The numbered L/R buttons copy one preset row into the left or right input
' slots. fallcalc works separately: it turns a typed height into a fall time and speed, shown only
' in text boxes.
Partial Public Class 投げ下ろし
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Renders into a fresh bitmap sized to picvt and swaps it in at the end. Velocity grows
    ''' downward from the axis at y = ys, and time runs right from x = xs. For example, with t = 3
    ''' the time axis spans tend = 6, so xscale = 8·xs/6 and the marker for t lands at xs + 4·xs,
    ''' the middle of the plot area.
    ''' </summary>
    Private Sub vt2graph()
        '落下時間でグラフ描画　要fall

        Dim p0, p1 As Point
        picvt.Visible = True

        ' Any runtime error in the drawing code skips the rest of the method and is reported in a
        ' message box. picvt has already been made visible, and its previous image stays in place.
        On Error GoTo Err1

        Dim xs As Integer = picvt.Width / 10
        Dim ys As Integer = picvt.Height / 10
        Dim tend As Double = t * 2
        ' The larger of v0 and vf maps to 8·ys below the axis, so both the start speed and the
        ' terminal-speed line fit in the plot.
        Dim vmax As Double
        If v0 > vf Then
            vmax = v0
        Else
            vmax = vf
        End If


        Dim dt As Double = tend / 100 'dt 間隔
        Dim dx As Double = xs * 8 / 100
        Dim xscale As Double = xs * 8 / tend
        Dim yscale As Double = ys * 8 / vmax
        Dim yline0 As Double = ys * 0.1   'V 軸上の単位
        Dim yline1 As Double = ys * 0.5
        Dim xline1 As Double = xs * 0.1

        Dim bmp As New Bitmap(picvt.Width, picvt.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim f As New Font("MS UI Gothic", 10)
        Dim myPen As New Pen(System.Drawing.Color.Black)

        myPen.DashStyle = Drawing2D.DashStyle.Dash
        p0.X = xs * 0.1
        p0.Y = ys * 9.6
        g.DrawString("速度", f, System.Drawing.Brushes.Black, p0)
        '値 上から  終端速度は桁数を小数点1位にする
        vf = vf.ToString("#,0.0")
        g.DrawString(CStr(vf), f, Brushes.Black, xline1, ys + vf * yscale - 5)
        'v0
        If v0 <> 0 Then
            v0 = v0.ToString("#,0.0")
            g.DrawString(CStr(v0), f, Brushes.Red, xs / 4, ys + v0 * yscale - 5)
        End If
        g.DrawString("m/s", f, System.Drawing.Brushes.Black, xs / 6, 2 * ys)
        g.DrawString("0", f, System.Drawing.Brushes.Black, xs * 0.5, ys - 2) ' 0の値を表示
        g.DrawString("v = v0 + gt", f, System.Drawing.Brushes.Black, 2 * xs, 8.5 * ys) 'v=v0+gtと表示

        g.DrawString("終端速度", f, System.Drawing.Brushes.Black, 7 * xs, ys + vf * yscale + 5)

        'タイトル
        g.DrawString("time (s)", f, System.Drawing.Brushes.Red, xs / 10, yline0)
        g.DrawString("depth (m)", f, System.Drawing.Brushes.Blue, xs / 10, yline1)

        'vo直線描画
        p0.X = xs
        p0.Y = ys + v0 * yscale
        p1.X = xs * 9
        ' tend·xscale is exactly 8·xs, so the dashed line ends at x = 9·xs. It shows v0 + g0·t
        ' with no drag, for comparison with the red curve.
        p1.Y = ys + (v0 + g0 * tend) * yscale
        g.DrawLine(myPen, p0, p1)

        'vf 直線描画
        g.DrawLine(Pens.Blue, xs, CSng(ys + vf * yscale), xs * 10, CSng(ys + vf * yscale))

        '値の表示
        t = t.ToString("0.00")
        g.DrawString(CStr(t), f, Brushes.Red, xs + t * xscale - 5, yline0)
        ' Copies the stored results for time t into v and y. The dashed red marker lines below are
        ' placed from these values.
        v = vt
        v = v.ToString("#,0.0")
        g.DrawString(CStr(v), f, Brushes.Red, xline1, ys + v * yscale - 5)
        y = yt
        y = y.ToString("#,0.00")
        g.DrawString(CStr(y), f, Brushes.Blue, xs + t * xscale - 5, yline1)


        '縦線描画
        myPen.Dispose()
        myPen = New Pen(System.Drawing.Color.Red)
        myPen.DashStyle = Drawing2D.DashStyle.Dash
        p0.X = xs + t * xscale
        p0.Y = ys + v * yscale
        p1.X = xs + t * xscale
        p1.Y = ys
        g.DrawLine(myPen, p0, p1)
        '横線描画
        p0.X = xs
        p0.Y = ys + v * yscale
        p1.X = xs + t * xscale
        p1.Y = ys + v * yscale
        g.DrawLine(myPen, p0, p1)

        tend = tend.ToString("0.0")
        g.DrawString(CStr(tend), f, Brushes.Red, xs + tend * xscale - 10, yline0)
        p0.X = xs + tend * xscale
        p0.Y = ys
        p1.X = p0.X
        p1.Y = ys * 1.02
        g.DrawLine(Pens.Black, p0, p1)

        Dim s3 As String
        ' Calling fall at tend overwrites the shared v and y, and the depth label at the tend tick
        ' is read from y. The loop below changes them again, leaving v and y at the values for its
        ' last time step.
        Call fall(r, m, v0, tend)
        s3 = y.ToString("0.0")
        g.DrawString(s3, f, Brushes.Blue, xs + tend * xscale - 10, yline1)
        g.DrawLine(Pens.Black, xs, ys, xs, ys * 10)
        g.DrawLine(Pens.Black, xs, ys, xs * 10, ys)

        f.Dispose()
        f = New Font("MS UI Gothic", 13)
        p0.X = xs * 4.5
        p0.Y = ys * 5
        g.DrawString(ballname + "の速度変化", f, Brushes.Red, p0)
        f.Dispose()
        f = New Font("MS UI Gothic", 10)
        ' dx is 8·xs/100, so this is about 9/0.08 ≈ 112 steps. The red curve therefore runs to
        ' roughly 1.12·tend, near the right edge at 10·xs, past the tend tick.
        Dim ix As Integer = CInt(xs * 9 / dx)
        Dim z(ix) As Point
        Dim i As Integer
        For i = 0 To ix
            z(i).X = xs + i * dx
            Call fall(r, m, v0, i * dt)
            ' Relies on fall leaving the velocity for time i·dt in the shared v.
            z(i).Y = ys + v * yscale
        Next
        g.DrawLines(Pens.Red, z)
        g.Dispose()
        myPen.Dispose()
        f.Dispose()
        ' The old bitmap is disposed before it is replaced, so repeated redraws do not keep
        ' earlier images alive.
        If picvt.Image IsNot Nothing Then picvt.Image.Dispose()
        picvt.Image = bmp

        Exit Sub
Err1:
        MsgBox("error" + ErrorToString())
    End Sub

    ''' <summary>
    ''' Distance grows upward from a baseline at 9/10 of the height. It draws the vacuum parabola in
    ''' black and the fall curve from fall in red, with dashed markers at time t for both. t and yt
    ''' must be nonzero, because both scales divide by them.
    ''' </summary>
    Private Sub ytgraph()
        'Y-Tグラフを描画する 等加速度運動 常にpicvt中央に表示
        vtfig.BackColor = Color.PeachPuff
        ytfig.BackColor = Color.LightPink

        picvt.Visible = True
        table1.Visible = False
        Dim xs As Integer = picvt.Width / 10
        ' ys here is the baseline 9/10 of the way down, not a tenth of the height as in vt2graph.
        Dim ys As Integer = picvt.Height / 10 * 9
        Dim dt As Double = t / 100
        Dim Dx As Double = xs * 8 / 150
        y = yt
        ' Scales distance so that yt sits 0.45·ys above the baseline, which leaves headroom for
        ' the faster vacuum curve.
        Dim dy As Double = ys * 0.9 / y / 2
        ' 150 steps of Dx cover 8·xs while 100 steps of dt reach t. So the curves span 1.5·t, and
        ' t itself lands at xs + 8·xs/1.5 ≈ 6.33·xs, consistent with this xscale.
        Dim xscale As Double = xs * 8 / t / 1.5
        Dim p1, p2 As Point
        Dim syline As Integer = ys * 1.02
        Dim bmp As New Bitmap(picvt.Width, picvt.Height)
        Dim g As Graphics = Graphics.FromImage(bmp)
        Dim f As New Font("MS UI Gothic", 10)
        Dim myPen As New Pen(System.Drawing.Color.Black)
        myPen.DashStyle = Drawing2D.DashStyle.Dash

        ' The first font is replaced straight away by a size-13 title font, then switched back to
        ' size 10 for the labels.
        f.Dispose()
        f = New Font("MS UI Gothic", 13)
        p1.X = xs * 2
        p1.Y = ys * 0.1
        g.DrawString(ballname & "の落下距離", f, Brushes.Red, p1)
        'ト 軸描画
        f.Dispose()
        f = New Font("MS UI Gothic", 10)
        g.DrawLine(Pens.Black, xs, 0, xs, ys)
        g.DrawLine(Pens.Black, xs, ys, xs * 10, ys)
        p1.X = 0
        p1.Y = ys * 0.02
        g.DrawString("距離:m", f, Brushes.Black, p1)
        p1.X = xs * 0.5
        p1.Y = ys - 5
        g.DrawString("0", f, Brushes.Black, p1) ' 0の値を表示
        p1.X = 0
        p1.Y = syline
        g.DrawString("time(s) →", f, Brushes.Red, p1)
        p1.X = 4 * xs
        p1.Y = ys * 0.3
        s = "y = v0t + gt*t/2"
        g.DrawString(s, f, Brushes.Black, p1)
        p1.X = xs * 4.5
        p1.Y = ys * 0.35
        s = "（真空中）"
        g.DrawString(s, f, Brushes.Black, p1)


        '軌道描画
        Dim points(150) As Point
        Dim yt1 As Double
        Dim t1 As Double
        Dim i As Integer

        For i = 0 To 150
            points(i).X = xs + i * Dx
            t1 = i * dt
            ' Closed form with no drag: y = v0·t + g0·t²/2, sampled at the same 151 times as the
            ' red curve.
            yt1 = v0 * t1 + g0 * t1 * t1 / 2
            points(i).Y = ys - yt1 * dy
        Next
        g.DrawLines(Pens.Black, points)
        '実際の軌道を描画
        For i = 0 To 150
            points(i).X = xs + i * Dx
            t1 = i * dt
            ' Reads the distance for time t1 back from the shared y after fall runs.
            Call fall(r, m, v0, t1)
            points(i).Y = ys - y * dy
        Next
        ' After the loop the shared results belong to time 1.5·t. Calling fall at t makes them
        ' match time t again.
        Call fall(r, m, v0, t)
        g.DrawLines(Pens.Red, points)

        'tの軌道上を表示
        Dim yt2 As Double = v0 * t + g0 * t * t / 2
        p1.X = xs + t * xscale
        p1.Y = ys
        p2.X = p1.X
        p2.Y = ys - yt2 * dy
        g.DrawLine(myPen, p1, p2)

        '横線描画
        p1.X = xs
        p1.Y = ys - yt2 * dy
        g.DrawLine(myPen, p1, p2)

        p1.X = xs * 0.2
        p1.Y = ys - yt2 * dy - 5
        s = yt2.ToString("#0.00")
        g.DrawString(s, f, Brushes.Black, p1)

        s = t.ToString("0.00")
        p1.X = xs + t * xscale - 5
        p1.Y = syline
        g.DrawString(s, f, Brushes.Red, p1)
        y = yt
        s = y.ToString("0.00")
        p1.X = xs * 0.2
        p1.Y = ys - y * dy - 5
        g.DrawString(s, f, Brushes.Red, p1)
        myPen.Dispose()
        myPen = New Pen(System.Drawing.Color.Red)
        myPen.DashStyle = Drawing2D.DashStyle.Dash
        '縦線描画
        p1.X = xs + t * xscale
        p1.Y = ys - y * dy
        p2.X = p1.X
        p2.Y = ys
        g.DrawLine(myPen, p1, p2)

        '横線描画
        p1.X = xs
        p1.Y = ys - y * dy
        p2.X = xs + t * xscale
        p2.Y = p1.Y
        g.DrawLine(myPen, p1, p2)

        g.Dispose()
        myPen.Dispose()
        f.Dispose()
        If picvt.Image IsNot Nothing Then picvt.Image.Dispose()
        picvt.Image = bmp
    End Sub

    ''' <summary>
    ''' Clicking the graph hides it.
    ''' </summary>
    Private Sub picvt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picvt.Click
        picvt.Visible = False
    End Sub

    Private Sub vtfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtfig.Click

        ' calcflag is checked first, because the graph routines read results that only a finished
        ' calculation provides.
        If calcflag = False Then
            MsgBox("no data → 計算へ")
        Else
            vtgraph()
        End If
    End Sub

    Private Sub ytfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ytfig.Click

        If calcflag = False Then
            MsgBox("no data → 計算へ")
        Else
            ytgraph()
        End If
    End Sub

    ''' <summary>
    ''' Hides kyuutai and table1 together.
    ''' </summary>
    Private Sub kyuutai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyuutai.Click
        kyuutai.Visible = False
        table1.Visible = False
    End Sub

    Private Sub picQ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picQ.Click
        picQ.Visible = False
    End Sub

    ''' <summary>
    ''' Each L/R pair copies the name, dd and dm texts of one preset row. L fills Lname1, d1 and m1;
    ''' R fills Rname1, d2 and m2. Rows 1 to 11 follow the same pattern.
    ''' </summary>
    Private Sub L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L1.Click
        Lname1.Text = dname1.Text
        d1.Text = dd1.Text
        m1.Text = dm1.Text
    End Sub

    Private Sub R1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R1.Click
        Rname1.Text = dname1.Text
        d2.Text = dd1.Text
        m2.Text = dm1.Text
    End Sub

    Private Sub L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L2.Click
        Lname1.Text = dname2.Text
        d1.Text = dd2.Text
        m1.Text = dm2.Text
    End Sub

    Private Sub R2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R2.Click
        Rname1.Text = dname2.Text
        d2.Text = dd2.Text
        m2.Text = dm2.Text
    End Sub

    Private Sub L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L3.Click
        Lname1.Text = dname3.Text
        d1.Text = dd3.Text
        m1.Text = dm3.Text
    End Sub

    Private Sub R3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3.Click
        Rname1.Text = dname3.Text
        d2.Text = dd3.Text
        m2.Text = dm3.Text
    End Sub

    Private Sub L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L4.Click
        Lname1.Text = dname4.Text
        d1.Text = dd4.Text
        m1.Text = dm4.Text
    End Sub

    Private Sub R4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R4.Click
        Rname1.Text = dname4.Text
        d2.Text = dd4.Text
        m2.Text = dm4.Text
    End Sub

    Private Sub L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L5.Click
        Lname1.Text = dname5.Text
        d1.Text = dd5.Text
        m1.Text = dm5.Text
    End Sub

    Private Sub R5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R5.Click
        Rname1.Text = dname5.Text
        d2.Text = dd5.Text
        m2.Text = dm5.Text
    End Sub

    Private Sub L6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L6.Click
        Lname1.Text = dname6.Text
        d1.Text = dd6.Text
        m1.Text = dm6.Text
    End Sub

    Private Sub R6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R6.Click
        Rname1.Text = dname6.Text
        d2.Text = dd6.Text
        m2.Text = dm6.Text
    End Sub

    Private Sub L7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L7.Click
        Lname1.Text = dname7.Text
        d1.Text = dd7.Text
        m1.Text = dm7.Text
    End Sub

    Private Sub Siyouhou_Click(sender As System.Object, e As System.EventArgs) Handles siyouhou.Click
        使用法.Show()
    End Sub

    Private Sub R7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R7.Click
        Rname1.Text = dname7.Text
        d2.Text = dd7.Text
        m2.Text = dm7.Text
    End Sub

    Private Sub L8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L8.Click
        Lname1.Text = dname8.Text
        d1.Text = dd8.Text
        m1.Text = dm8.Text
    End Sub

    Private Sub R8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R8.Click
        Rname1.Text = dname8.Text
        d2.Text = dd8.Text
        m2.Text = dm8.Text
    End Sub

    Private Sub L9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L9.Click
        Lname1.Text = dname9.Text
        d1.Text = dd9.Text
        m1.Text = dm9.Text
    End Sub

    Private Sub R9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R9.Click
        Rname1.Text = dname9.Text
        d2.Text = dd9.Text
        m2.Text = dm9.Text
    End Sub

    Private Sub L10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L10.Click
        Lname1.Text = dname10.Text
        d1.Text = dd10.Text
        m1.Text = dm10.Text
    End Sub

    Private Sub R10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R10.Click
        Rname1.Text = dname10.Text
        d2.Text = dd10.Text
        m2.Text = dm10.Text
    End Sub

    Private Sub L11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L11.Click
        Lname1.Text = dname11.Text
        d1.Text = dd11.Text
        m1.Text = dm11.Text
    End Sub

    Private Sub R11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R11.Click
        Rname1.Text = dname11.Text
        d2.Text = dd11.Text
        m2.Text = dm11.Text
    End Sub


    Private Sub gH_click(sender As System.Object, e As System.EventArgs) Handles gH.Click
        gH.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles between the gH panel and the graph, so exactly one of them is visible after each
    ''' click.
    ''' </summary>
    Private Sub gHlabel_Click(sender As System.Object, e As System.EventArgs) Handles gHlabel.Click
        If gH.Visible = False Then
            picvt.Visible = False
            gH.Visible = True
        Else
            picvt.Visible = True
            gH.Visible = False
        End If
    End Sub

    Private Sub fallcalc_Click(sender As System.Object, e As System.EventArgs) Handles fallcalc.Click

        ' t and vt are declared locally here. They shadow the form-level values, so this
        ' calculation does not change what the graphs show.
        Dim v1, k, ex, t, vt As Double

        If Not IsNumeric(htxt.Text) Then
            MsgBox("高さを入れる")
            Exit Sub
        End If

        ' v1 is the speed at which k2·v1² equals (m − k0)·g0. It is real only while m is greater
        ' than k0.
        v1 = Math.Sqrt((m - k0) * g0 / k2) '終端速度(下向きプラス）
        k = 2 * v1 * k2 / m     'kの逆数=微小時間
        ' Empty or non-numeric text was sent back above. A negative height makes ex < 1 and t NaN;
        ' a height of zero gives t = 0.
        ex = Math.Exp(k2 * CDbl(htxt.Text) / m)    'e^k2y/mの計算値
        ' With v = v1·tanh(k·t/2), the distance is (m/k2)·ln cosh(k·t/2). Setting that equal to
        ' the height gives cosh(k·t/2) = ex. The log expression is arcosh(ex), solved for t. For
        ' example, ex = 2 gives arcosh 2 = ln(2 + √3) ≈ 1.317, so t ≈ 2.634/k.
        t = 2 / k * Math.Log(ex + Math.Sqrt(ex * ex - 1))  '落下時間の計算 感覚加速度 t=0でy=0

        ttxt.Text = t.ToString("0.0000")

        ' The speed at the computed time equals v1·√(ex² − 1)/ex. For ex = 2 that is √3/2, about
        ' 0.866 of v1.
        vt = v1 * Math.Tanh(k * t / 2)  '落下速度の計算
        vtxt.Text = vt.ToString("0.0000")
    End Sub

    ''' <summary>
    ''' Closes the gH panel without changing picvt's visibility.
    ''' </summary>
    Private Sub closegH_Click(sender As System.Object, e As System.EventArgs) Handles closegH.Click
        gH.Visible = False
    End Sub
End Class
