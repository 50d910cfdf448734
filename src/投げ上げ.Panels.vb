' Draws a velocity-time chart and a height-time chart of a thrown ball into a bitmap shown in
' picvt, and handles the form's panel buttons. Both chart routines scale time so the vacuum
' flight, 0 to 2*v0/g0, spans eight tenths of the picture width. Each draws a black vacuum
' reference and traces the air model by calling throwup up to time th and freefall after it,
' reading back the shared fields v and y. ytgraph's landing search writes tL and vL, which vtgraph
' then labels. Each chart ends by re-running the model at t so the shared fields again describe
' the current time. The other handlers check calcflag before charting, copy a chosen row into the
' left or right slot, toggle panels, and evaluate a closed-form drag relation in local variables.
Partial Public Class 投げ上げ
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the velocity chart. w is a tenth of the width, h1 is the plot bottom at 90% of the
    ''' height, and h2 is the zero-velocity baseline at 5/9 of h1. These divisions round to whole
    ''' pixels when stored in Integer. For a 500x400 picture, w=50, h1=360, h2=200, and a1=162/v0
    ''' puts +v0 at y=38, beside its label at h1/9=40.
    ''' </summary>
    Private Sub vtgraph()
        vtfig.BackColor = Color.LightPink
        ytfig.BackColor = Color.PeachPuff
        picvt.Visible = True
        table1.Visible = False
        Dim w, h1, h2 As Integer
        w = picvt.Width / 10
        h1 = picvt.Height / 10 * 9
        h2 = h1 * 5 / 9
        Dim th2 As Double
        th2 = v0 / g0
        Dim tf As Double
        tf = v0 * v0 / 2 / g0
        Dim s1, a1, a2, vscale, wscale As Double
        ' The curve's 201 samples are vscale seconds apart, covering 0 to 2*th2. wscale spreads
        ' them over 8w pixels, so sample i lands where i*vscale*a2 would.
        vscale = th2 / 100
        wscale = (w * 8) / 200
        a1 = h1 * 0.9 / v0 / 2
        ' a2 = 4w/th2 pixels per second, so the vacuum apex th2 falls at x=5w and 2*th2 at x=9w;
        ' for w=50 that is 250 and 450.
        a2 = 8 * w / th2 / 2
        Dim p1, p2 As Point
        Dim p(200) As Point
        Dim sf As Integer
        Dim fst As String
        ' sf and sf2 are the two label rows under the time axis, red for air-model times and black
        ' for vacuum times.
        sf = h1 * 1.02
        Dim sf2 As Integer
        sf2 = h1 * 1.06
        '描画するBitmapオブジェクトを作成する
        Dim canvas As New Bitmap(picvt.Width, picvt.Height)
        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(canvas)
        Dim fnt As New Font("MS UI Gothic", 10)
        Dim pen11 As New Pen(Color.Black)
        pen11.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        p1.X = 0
        p1.Y = h1 * 0.01
        g.DrawString("速度:m/s", fnt, Brushes.Black, p1)
        p1.X = w * 0.3
        p1.Y = h1 / 9 - 5
        g.DrawString(v0, fnt, Brushes.Black, p1)
        p1.X = w * 0.5
        p1.Y = h2 - 5
        g.DrawString("0", fnt, Brushes.Black, p1)
        p1.X = w * 4.2
        p1.Y = h1 * 0.4
        g.DrawString("v = v0 - gt", fnt, Brushes.Black, p1)
        '時間軸
        p1.X = 0
        p1.Y = sf
        g.DrawString("空気中(s) →", fnt, Brushes.Red, p1)
        p1.Y = sf2
        g.DrawString("真空中(s)→", fnt, Brushes.Black, p1)
        fst = th.ToString("0.00")
        ' Each time label sits at w + time*a2, moved 5 pixels left so the text centres on the
        ' matching guide line.
        p1.X = w + th * a2 - 5
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        fst = th2.ToString("0.00")
        p1.X = w + th2 * a2 - 5
        p1.Y = sf2
        g.DrawString(fst, fnt, Brushes.Black, p1)
        fst = tL.ToString("0.00")
        p1.X = w + tL * a2 - 5
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        fst = t.ToString("0.00")
        p1.X = w + t * a2 - 5
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        '速度軸
        fst = v.ToString("0.00")
        p1.X = w * 0.2
        p1.Y = h2 - v * a1 - 5
        g.DrawString(fst, fnt, Brushes.Red, p1)
        fst = vL.ToString("0.00")
        p1.X = w * 0.2
        p1.Y = h2 - vL * a1 - 5
        g.DrawString(fst, fnt, Brushes.Red, p1)
        fnt.Dispose()
        fnt = New Font("MS UI Gothic", 13)
        p1.X = w * 4
        p1.Y = h1 * 0.1
        g.DrawString(ballname + "の速度変化", fnt, Brushes.Red, p1)
        fnt.Dispose()
        fnt = New Font("MS UI Gothic", 10)
        p1.X = w
        p1.Y = h1 * 0.05
        p2.X = w
        p2.Y = h1
        'ycoordinate
        g.DrawLine(Pens.Black, p1, p2)
        g.DrawLine(Pens.Black, w, h1, w * 10, h1)
        'cordinates
        g.DrawLine(Pens.Black, w, h2, w * 10, h2)
        p1.X = w
        p1.Y = h1 / 9
        ' Black dashed vacuum line v = v0 - g0*t, from +v0 at time 0 to -v0 at 2*th2. Its end is
        ' at h2 + v0*a1, which is 362 in the 500x400 example, just below h1.
        p2.X = w + 2 * th2 * a2
        p2.Y = h2 - (v0 - g0 * th2 * 2) * a1
        g.DrawLine(pen11, p1, p2)
        ' Marks the vacuum apex th2, where the dashed line crosses the zero baseline.
        p1.X = w + th2 * a2
        p1.Y = h2
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        '赤点線plot
        pen11.Dispose()
        pen11 = New Pen(Color.Red)
        pen11.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        ' Red dashed guides link the current point (t, v) to both axes. This reads the shared v
        ' before it is replaced below.
        p1.X = w + t * a2
        p1.Y = h2 - v * a1
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        p1.X = w
        p1.Y = h2 - v * a1
        p2.X = w + t * a2
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        ' Replaces the shared v with the landing velocity vL so the next guides can reuse the same
        ' expressions. The model is run again at t after the sample loop.
        v = vL
        p1.X = w + tL * a2
        p1.Y = h2 - v * a1
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        p1.X = w
        p1.Y = h2 - v * a1
        p2.X = w + tL * a2
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        p1.X = w + th * a2
        p1.Y = h2
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        Dim i As Integer
        For i = 0 To 200
            p(i).X = w + i * wscale
            s1 = i * vscale
            If s1 <= th Then
                ' Samples up to th use throwup, and later ones use freefall with time counted from
                ' th. Each Y value is read from v after the call, so the red curve depends on both
                ' calls leaving the velocity in v.
                throwup(r, m, v0, s1)
            Else
                tt = s1 - th
                Call freefall(tt)
            End If
            p(i).Y = h2 - v * a1
        Next i
        g.DrawLines(Pens.Red, p)
        ' The loop left the model at the last sample, 2*th2. Running it again at t puts the shared
        ' fields back at the current time before vf is labelled.
        If t < th Then
            throwup(r, m, v0, t)
        Else
            tt = t - th
            Call freefall(tt)
        End If
        fst = vf.ToString("0.00")
        p1.X = w * 0.2
        p1.Y = h2 - vf * a1 - 5
        g.DrawString(fst, fnt, Brushes.Red, p1)
        p1.X = w
        p1.Y = h2 - vf * a1
        p2.X = 9.5 * w
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        g.Dispose()
        pen11.Dispose()
        '描画されたBitmapオブジェクトをpictureBox1に表示する
        fnt.Dispose()
        ' The previous chart bitmap is disposed before it is replaced, so repeated redraws do not
        ' hold earlier images until garbage collection.
        If picvt.Image IsNot Nothing Then picvt.Image.Dispose()
        picvt.Image = canvas
    End Sub
    ''' <summary>
    ''' Builds the height chart with the same w, h1 and a2 as the velocity chart. a1 = 0.9*h1/tf, so
    ''' the vacuum peak height tf plots at 0.1*h1; for h1=360 that is y=36.
    ''' </summary>
    Private Sub ytgraph()
        vtfig.BackColor = Color.PeachPuff
        ytfig.BackColor = Color.LightPink
        picvt.Visible = True
        table1.Visible = False
        Dim w, h1 As Integer
        w = picvt.Width / 10
        h1 = picvt.Height / 10 * 9
        Dim th2 As Double
        th2 = v0 / g0
        Dim tf As Double
        tf = v0 * v0 / 2 / g0
        Dim a1, a2 As Double
        a1 = h1 * 0.9 / tf
        a2 = 8 * w / th2 / 2
        Dim p1, p2 As Point
        Dim p() As Point, sf, sf2 As Integer
        Dim fst As String
        sf = h1 * 1.02
        sf2 = h1 * 1.06
        '描画するBitmapオブジェクトを作成する
        Dim canvas As New Bitmap(picvt.Width, picvt.Height)

        'ImageオブジェクトのGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(canvas)

        Dim fnt As New Font("MS UI Gothic", 10)
        Dim pen11 As New Pen(Color.Black)
        pen11.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        p1.X = 0
        p1.Y = h1 * 0.02
        g.DrawString("高さ:m ", fnt, Brushes.Black, p1)
        p1.X = 0
        p1.Y = h1 - tf * a1 - 5
        fst = tf.ToString("0.00")
        g.DrawString(fst, fnt, Brushes.Black, p1)
        p1.X = w * 0.3
        ' h and y are read as shared fields: the air-model peak height at th and the height at the
        ' current time t.
        p1.Y = h1 - h * a1 - 5
        fst = h.ToString("0.00")
        g.DrawString(fst, fnt, Brushes.Red, p1)
        p1.Y = h1 - y * a1 - 5
        fst = y.ToString("0.00")
        g.DrawString(fst, fnt, Brushes.Red, p1)
        p1.X = w * 0.5
        p1.Y = h1 - 5
        g.DrawString("0", fnt, Brushes.Black, p1)
        p1.X = w * 7
        p1.Y = h1 * 0.2
        g.DrawString("y = v0t - gt*t/2", fnt, Brushes.Black, p1)
        p1.X = w * 8
        p1.Y = h1 * 0.25
        g.DrawString("（真空中）", fnt, Brushes.Black, p1)
        '時間軸
        p1.X = 0
        p1.Y = sf
        g.DrawString("空気中(s) →", fnt, Brushes.Red, p1)
        p1.X = 0
        p1.Y = sf2
        g.DrawString("真空中(s) →", fnt, Brushes.Black, p1)
        fst = th2.ToString("0.00")
        p1.X = w + th2 * a2 - 5
        p1.Y = sf2
        g.DrawString(fst, fnt, Brushes.Black, p1)
        fst = (2 * th2).ToString("0.00")
        p1.X = w + 2 * th2 * a2 - 5
        p1.Y = sf2
        g.DrawString(fst, fnt, Brushes.Black, p1)
        fst = th.ToString("0.00")
        p1.X = w + th * a2 - 8
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        fst = t.ToString("0.00")
        p1.X = w + t * a2 - 8
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        '座標軸
        p1.X = w + th2 * a2
        p1.Y = h1
        p2.X = p1.X
        p2.Y = h1 - tf * a1
        g.DrawLine(pen11, p1, p2)
        p1.X = w
        p1.Y = h1 - tf * a1
        p2.X = w + th2 * a2
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        '赤点線plot
        pen11.Dispose()
        pen11 = New Pen(Color.Red)
        pen11.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        ' Red dashed guides run to the air peak (th, h) and to the current point (t, y).
        p1.X = w + th * a2
        p1.Y = h1 - h * a1
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        p1.X = w
        p1.Y = h1 - h * a1
        p2.X = w + th * a2
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        p1.X = w + t * a2
        p1.Y = h1 - y * a1
        p2.X = p1.X
        p2.Y = h1
        g.DrawLine(pen11, p1, p2)
        p1.X = w
        p1.Y = h1 - y * a1
        p2.X = w + t * a2
        p2.Y = p1.Y
        g.DrawLine(pen11, p1, p2)
        '点labereditor
        fnt.Dispose()
        fnt = New Font("MS UI Gothic", 13)
        p1.X = w * 6
        p1.Y = h1 * 0.05
        g.DrawString(ballname + "の高さ", fnt, Brushes.Red, p1)
        '軸線描画
        g.DrawLine(Pens.Black, w, 0, w, h1)
        'cordinates
        g.DrawLine(Pens.Black, w, h1, w * 10, h1)
        '真空中曲線描画
        Dim div As Integer
        ' The vacuum parabola uses 2001 points, tc = th2/1000 seconds apart and dx = 4w/1000
        ' pixels apart. The last point therefore lands at w + 8w, the same x as 2*th2*a2.
        div = 1000
        Dim tc As Double
        tc = th2 / div
        Dim dx As Double
        dx = (w * 8) / 2 / div
        ReDim p(div * 2)
        Dim ty As Double
        Dim yv As Double
        Dim i As Integer
        For i = 0 To UBound(p)
            p(i).X = w + i * dx
            ty = i * tc
            yv = v0 * ty - g0 * ty * ty / 2
            p(i).Y = h1 - yv * a1
        Next i
        g.DrawLines(Pens.Black, p)
        '投げ上げ期間中
        For i = 0 To UBound(p)
            ty = i * tc
            If ty <= th Then
                Call throwup(r, m, v0, ty)
            Else
                tt = ty - th
                freefall(tt)
            End If
            p(i).X = w + i * dx
            p(i).Y = h1 - y * a1
        Next i
        g.DrawLines(Pens.Red, p)
        '自由落下期間（終着を突きとめる）
        '空気中着地時間ーthが整数とはかぎらないので一つずつ時間を増して自由落下期間中の座標を求め、y<0になったら探索停止する
        '時間のスクリーニング（何個ずつ）
        div = 10000
        tc = th / div
        'tyのスタート位置
        Dim numerator As Integer
        numerator = div * 2
        For i = numerator To div * 3
            ty = i * tc
            tt = ty - th
            freefall(tt)
            If y <= 0 Then
                tL = ty
                vL = v
                Exit For
            End If
        Next i

        fnt.Dispose()
        fnt = New Font("MS UI Gothic", 10)
        fst = tL.ToString("0.00")
        ' This label is moved 25 pixels left, further than the other time labels, which are moved
        ' 5 or 8.
        p1.X = w + tL * a2 - 25
        p1.Y = sf
        g.DrawString(fst, fnt, Brushes.Red, p1)
        '投げ上げ期間
        If t < th Then
            throwup(r, m, v0, t)
        Else
            freefall(t - th)
        End If

        g.Dispose()
        pen11.Dispose()
        '描画されたBitmapオブジェクトをpictureBox1に表示する
        fnt.Dispose()
        If picvt.Image IsNot Nothing Then picvt.Image.Dispose()
        picvt.Image = canvas
    End Sub
    ''' <summary>
    ''' The charts read results of an earlier calculation, so drawing is refused until calcflag is
    ''' set.
    ''' </summary>
    Private Sub vtfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtfig.Click
        If calcflag = False Then
            MsgBox("no data → 計算へ")
            Return
        End If
        vtgraph()
    End Sub

    Private Sub ytfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ytfig.Click
        If calcflag = False Then
            MsgBox("no data → 計算へ")
            Return
        End If
        ytgraph()
    End Sub

    ''' <summary>
    ''' Hides both the kyuutai control and the table.
    ''' </summary>
    Private Sub kyuutai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kyuutai.Click
        kyuutai.Visible = False
        table1.Visible = False
    End Sub

    ''' <summary>
    ''' Clicking the chart hides it.
    ''' </summary>
    Private Sub picvt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picvt.Click
        picvt.Visible = False
    End Sub


    ''' <summary>
    ''' Copies row 1's name, d and m into the left slot (Lname1, d1, m1). Each Rn button copies row
    ''' n into the right slot (Rname1, d2, m2), for rows 1 to 11.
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

    ''' <summary>
    ''' Row 11 is the last row wired; a new row needs its own L and R pair in this pattern.
    ''' </summary>
    Private Sub R11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R11.Click
        Rname1.Text = dname11.Text
        d2.Text = dd11.Text
        m2.Text = dm11.Text
    End Sub


    Private Sub gH_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gH.Click
        gH.Visible = False
    End Sub
    ''' <summary>
    ''' Toggles between the gH panel and the chart so only one of them is visible.
    ''' </summary>
    Private Sub gHlabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gHlabel.Click
        If gH.Visible = False Then
            picvt.Visible = False
            gH.Visible = True
            Return
        End If
        picvt.Visible = True
        gH.Visible = False
    End Sub

    ''' <summary>
    ''' h, v, t and vf are locals that shadow the class fields of the same names, so this
    ''' calculation leaves the chart state unchanged.
    ''' </summary>
    Private Sub fallcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fallcalc.Click
        Dim h As Double
        If Not IsNumeric(htxt.Text) Then
            MsgBox("高さを入れる")
            Return
        End If
        ' Empty or non-numeric text was sent back above, so this conversion does not throw.
        h = htxt.Text
        Dim c, v As Double
        ' c is (m - k0) scaled by g0, and v here is sqrt(k2*c)/m, the rate that turns the
        ' arctangent into seconds.
        c = (m - k0) * g0
        v = (Math.Sqrt(k2 * c)) / m
        Dim x, t, vf As Double
        ' Setting x = exp(2*k2*h/m) makes h = (m/(2*k2))*ln(1 + k2*vf^2/c) hold for the vf
        ' computed below. If 2*k2*h/m = ln 2, then x=2, sqrt(x-1)=1 and t = (pi/4)/v.
        x = Math.Exp(2 * k2 * h / m)
        ' sqrt(x-1) equals vf*sqrt(k2/c), so t is the arctangent of that ratio divided by v.
        t = (1 / v) * Math.Atan(Math.Sqrt(x - 1))
        ttxt.Text = t.ToString("0.0000")
        vf = Math.Sqrt((c / k2) * (x - 1))
        vtxt.Text = vf.ToString("0.0000")
    End Sub
    ''' <summary>
    ''' Closes gH without showing picvt again, unlike gHlabel, which brings the chart back.
    ''' </summary>
    Private Sub closegH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closegH.Click
        gH.Visible = False
    End Sub

End Class
