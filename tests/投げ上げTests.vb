''' <summary>
''' Checks the 投げ上げ window end to end through the UI module. Each test runs on its own STA thread
''' through OnOwnThread and shows a fresh window with Shown. It then types into boxes, checks radio
''' buttons and clicks buttons or labels, and compares the texts the window then shows. Results are
''' read a column at a time with Column. A click that opens a message box goes through
''' MessageAfterClick, which reads the box's text and closes it.
''' </summary>
Public Class 投げ上げTests

    <Fact>
    Sub 計算1から3は高さと速度と最高点と着地を出してy_t図を描く()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' Nothing is typed first, so all three columns calculate from the inputs
                        ' the window starts with.
                        Click(w, "keisan1")
                        Click(w, "keisan2")
                        Click(w, "keisan3")
                        ' Each column is compared in Column's order (y, v, th, h, tL, vL), at the
                        ' two decimals the window shows by default.
                        Assert.Equal({"2.88", "2.53", "0.75", "3.20", "1.63", "-6.38"}, Column(w, 1))
                        Assert.Equal({"3.73", "4.95", "1.00", "4.97", "2.02", "-9.74"}, Column(w, 2))
                        Assert.Equal({"2.47", "1.53", "0.65", "2.59", "1.46", "-5.36"}, Column(w, 3))
                        ' The picvt box must already be visible and hold an image after the
                        ' calculation, before any figure label is clicked.
                        Dim graph = CType(Find(w, "picvt"), PictureBox)
                        Assert.True(graph.Visible)
                        Assert.NotNull(graph.Image)
                    End Sub)
    End Sub

    <Fact>
    Sub 最高点を過ぎた時間ではどの列も落下を続ける()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' Only the middle column's d and m are changed. With t set to 2 in columns
                        ' 1 and 2, both must then show the same y of -2.57 and v of -7.42.
                        Type(w, "d2", "4.0")
                        Type(w, "m2", "2.7")
                        For Each n In {"1", "2"}
                            Type(w, "t" & n, "2")
                            Click(w, "keisan" & n)
                            Assert.Equal({"-2.57", "-7.42"}, {Read(w, "y" & n), Read(w, "v" & n)})
                        Next
                    End Sub)
    End Sub

    <Fact>
    Sub 空の欄は入力を求める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' An emptied v03 makes keisan3 open a message box. StartsWith allows
                        ' further text after the prompt.
                        Type(w, "v03", "")
                        Assert.StartsWith("直径d、質量m、初速度v0、上昇時間t を入力してください.", MessageAfterClick(w, "keisan3"))
                    End Sub)
    End Sub

    <Fact>
    Sub 抵抗係数をすべて0にすると真空中の投げ上げになる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        Check(w, "k3Radio")
                        Click(w, "keisan2")
                        ' Only five of column 2's six values are compared. The Where drops index
                        ' 1, the v entry, and keeps y, th, h, tL and vL.
                        Assert.Equal({"3.78", "1.02", "5.10", "2.04", "-10.00"}, Column(w, 2).Where(Function(value, i) i <> 1))
                    End Sub)
    End Sub

    <Theory>
    <InlineData("k0Radio", 2.8652, 2.4763, 0.7456, 3.1651, 1.6103, -6.4076)>
    <InlineData("k11Radio", 2.8812, 2.5359, 0.755, 3.1997, 1.6314, -6.385)>
    <InlineData("k2Radio", 3.791, 5.1653, 1.0349, 5.1721, 2.0706, -9.9826)>
    Sub 抵抗係数を0にすると左の列はその式で投げ上げを計算する(radio As String, y As Double, v As Double, th As Double, h As Double, tL As Double, vL As Double)
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' Four display digits with a tolerance of 0.002 let each value stray by
                        ' under two units in the third decimal. For example, an expected y of
                        ' 2.8652 passes for any shown value from 2.8633 to 2.8671.
                        CType(Find(w, "Digit"), NumericUpDown).Value = 4
                        Check(w, radio)
                        Click(w, "keisan1")
                        Dim expected = {y, v, th, h, tL, vL}
                        Dim results = Column(w, 1)
                        For i = 0 To 5
                            ' On failure, the message lists all six shown results beside all six
                            ' expected values.
                            Assert.True(Math.Abs(CDbl(results(i)) - expected(i)) < 0.002, $"{String.Join(" ", results)} against {String.Join(" ", expected)}")
                        Next
                    End Sub)
    End Sub

    <Fact>
    Sub 表示桁数は結果の小数点以下の桁を決める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        CType(Find(w, "Digit"), NumericUpDown).Value = 0
                        Click(w, "keisan1")
                        ' With zero digits, column 1 shows the two-decimal defaults rounded to
                        ' whole numbers: 2.88 gives 3, 0.75 gives 1, 1.63 gives 2 and -6.38 gives
                        ' -6.
                        Assert.Equal({"3", "3", "1", "3", "2", "-6"}, Column(w, 1))
                    End Sub)
    End Sub

    <Fact>
    Sub リセットは時間と初速度を戻し結果を消して図をno_dataにする()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        Type(w, "t2", "0.8")
                        Type(w, "v02", "5")
                        Click(w, "keisan2")
                        ' reset2 must put t2 back to 0.5 and v02 back to 10, whatever was typed.
                        ' It must set every column 2 result to "?" and drop the figure data, so
                        ' vtfig again answers with the no data message.
                        Click(w, "reset2")
                        Assert.Equal({"0.5", "10"}, {Read(w, "t2"), Read(w, "v02")})
                        Assert.All(Column(w, 2), Sub(value) Assert.Equal("?", value))
                        Assert.Equal("no data → 計算へ", MessageAfterClick(w, "vtfig"))
                    End Sub)
    End Sub

    <Fact>
    Sub 計算の前の図はno_dataと答え計算の後はv_tとy_tの図を描きクリックで閉じる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        Dim graph = CType(Find(w, "picvt"), PictureBox)
                        ' Before any calculation, a figure label opens the no data message and
                        ' picvt holds no image.
                        Assert.Equal("no data → 計算へ", MessageAfterClick(w, "ytfig"))
                        Assert.Null(graph.Image)
                        Click(w, "keisan1")
                        Dim yt = graph.Image
                        Click(w, "vtfig")
                        ' NotSame compares references, so switching from the y-t figure to the v-t
                        ' figure must put a new image object into picvt. The clicked figure label
                        ' is then marked LightPink.
                        Assert.NotSame(yt, graph.Image)
                        Assert.Equal(Color.LightPink, Find(w, "vtfig").BackColor)
                        Click(w, "ytfig")
                        Assert.Equal(Color.LightPink, Find(w, "ytfig").BackColor)
                        ' Drawing figures must leave column 1's results exactly as keisan1
                        ' produced them.
                        Assert.Equal({"2.88", "2.53", "0.75", "3.20", "1.63", "-6.38"}, Column(w, 1))
                        ' Clicking the picture itself hides it.
                        Click(w, "picvt")
                        Assert.False(graph.Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 球体例のLとRはその行を左と中央の列に入れ見出しのクリックで表を閉じる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' kyuutairei shows table1. L5 fills the left column (Lname1, d1, m1) from
                        ' its row and R8 fills the middle one (Rname1, d2, m2). Clicking the
                        ' kyuutai heading hides the table again.
                        Click(w, "kyuutairei")
                        Assert.True(Find(w, "table1").Visible)
                        Click(w, "L5")
                        Click(w, "R8")
                        Assert.Equal({"テニスボール", "6.7", "58"}, {Read(w, "Lname1"), Read(w, "d1"), Read(w, "m1")})
                        Assert.Equal({"ゴルフボール", "4.3", "46"}, {Read(w, "Rname1"), Read(w, "d2"), Read(w, "m2")})
                        Click(w, "kyuutai")
                        Assert.False(Find(w, "table1").Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 高さhに届く初速度と上昇時間を出し空や数でない高さには高さを求める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        Click(w, "keisan1")
                        Click(w, "gHlabel")
                        Assert.True(Find(w, "gH").Visible)
                        ' gHlabel opens the gH panel. fallcalc must answer 高さを入れる for the empty
                        ' box and again for the non-numeric one. Only a number, here 3, fills vtxt
                        ' and ttxt, at four decimals.
                        Assert.Equal("高さを入れる", MessageAfterClick(w, "fallcalc"))
                        Type(w, "htxt", "abc")
                        Assert.Equal("高さを入れる", MessageAfterClick(w, "fallcalc"))
                        Type(w, "htxt", "3")
                        Click(w, "fallcalc")
                        Assert.Equal({"9.5291", "0.7346"}, {Read(w, "vtxt"), Read(w, "ttxt")})
                        Click(w, "closegH")
                        Assert.False(Find(w, "gH").Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 投げ下ろしへはこの窓を隠して投げ下ろしを開く()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ上げ)()
                        ' Clicking 投げ下ろしへ hides this window rather than closing it. OpenWindow
                        ' uses Single, so exactly one 投げ下ろし form must then be open.
                        Click(w, "投げ下ろしへ")
                        Assert.False(w.Visible)
                        Assert.True(OpenWindow(Of 投げ下ろし)().Visible)
                    End Sub)
    End Sub

    ''' <summary>y, v, th, h, tL and vL of one column.</summary>
    Private Function Column(w As Form, n As Integer) As String()
        ' Box names are built by appending n, so Column(w, 2) reads y2, v2, th2, h2, tL2 and vL2.
        Return {"y", "v", "th", "h", "tL", "vL"}.Select(Function(box) Read(w, box & n)).ToArray()
    End Function
End Class
