<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests the 投げ下ろし window with the same UI helpers. The assembly attribute above turns off xUnit's
''' parallel runs, so these tests run one after another with the other classes' tests.
''' </summary>
Public Class 投げ下ろしTests

    ''' <summary>
    ''' Shared by both empty-input checks and compared with StartsWith, so the box may add text
    ''' after it.
    ''' </summary>
    Private Const 入力を求める As String = "直径d、質量m、初速度v0、落下時間t を入力してください."

    <Fact>
    Sub 計算1から3は落下距離と速度と終端速度を出してv_t図を描く()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Click(w, "keisan1")
                        Click(w, "keisan2")
                        Click(w, "keisan3")
                        Assert.Equal({"4.01", "6.81", "8.29"}, {Read(w, "y1"), Read(w, "v1"), Read(w, "vf1")})
                        Assert.Equal({"4.86", "9.63", "43.35"}, {Read(w, "y2"), Read(w, "v2"), Read(w, "vf2")})
                        ' Column 3 is also checked on m3, which must read 4.1888 after the three
                        ' clicks.
                        Assert.Equal({"4.1888", "3.66", "5.80", "6.40"}, {Read(w, "m3"), Read(w, "y3"), Read(w, "v3"), Read(w, "vf3")})
                        Dim graph = CType(Find(w, "picvt"), PictureBox)
                        Assert.True(graph.Visible)
                        Assert.NotNull(graph.Image)
                    End Sub)
    End Sub

    <Fact>
    Sub 空の欄や数でない欄は入力を求める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Type(w, "t1", "")
                        Assert.StartsWith(入力を求める, MessageAfterClick(w, "keisan1"))
                        ' A non-numeric m2 gives the same prompt, and y2 stays at "?", so no
                        ' result is written from failed input.
                        Type(w, "m2", "abc")
                        Assert.StartsWith(入力を求める, MessageAfterClick(w, "keisan2"))
                        Assert.Equal("?", Read(w, "y2"))
                    End Sub)
    End Sub

    <Theory>
    <InlineData("k0Radio", "4.0662", "6.8895", Nothing)>
    <InlineData("k11Radio", "4.0171", "6.8203", Nothing)>
    <InlineData("k2Radio", "4.8212", "9.6384", "3839.8")>
    <InlineData("k3Radio", "4.8985", "9.7970", "光速")>
    Sub 抵抗係数を0にすると左の列はその式で計算する(radio As String, y As String, v As String, vf As String)
        ' Each row pins y1 and v1 to four digits. A vf of Nothing leaves vf1 unchecked. 光速 must
        ' appear literally, and 3839.8 is compared after rounding to one decimal, so only that
        ' decimal is pinned.
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        CType(Find(w, "Digit"), NumericUpDown).Value = 4
                        Check(w, radio)
                        Click(w, "keisan1")
                        Assert.Equal({y, v}, {Read(w, "y1"), Read(w, "v1")})
                        If vf = "光速" Then Assert.Equal(vf, Read(w, "vf1"))
                        If vf = "3839.8" Then Assert.Equal(3839.8, Math.Round(CDbl(Read(w, "vf1")), 1))
                    End Sub)
    End Sub

    <Fact>
    Sub k2が0でも初速度のある落下の速度は距離の変化の速さになる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        CType(Find(w, "Digit"), NumericUpDown).Value = 4
                        ' With k2Radio checked and an initial speed of 5 in column 1, y1 must read
                        ' 9.8149 and v1 14.6258.
                        Check(w, "k2Radio")
                        Type(w, "v01", "5")
                        Click(w, "keisan1")
                        Assert.Equal({"9.8149", "14.6258"}, {Read(w, "y1"), Read(w, "v1")})
                    End Sub)
    End Sub

    <Fact>
    Sub 表示桁数は結果の小数点以下の桁を決める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        CType(Find(w, "Digit"), NumericUpDown).Value = 0
                        Click(w, "keisan1")
                        ' Zero digits rounds the defaults 4.01, 6.81 and 8.29 to 4, 7 and 8.
                        Assert.Equal({"4", "7", "8"}, {Read(w, "y1"), Read(w, "v1"), Read(w, "vf1")})
                        CType(Find(w, "Digit"), NumericUpDown).Value = 6
                        Click(w, "keisan1")
                        ' Six digits must give six decimals, the first two of them agreeing with
                        ' the two-digit result 4.01.
                        Assert.Matches("^4\.01\d{4}$", Read(w, "y1"))
                    End Sub)
    End Sub

    <Fact>
    Sub リセットは時間と初速度を戻し結果を消して図をno_dataにする()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Type(w, "t1", "2")
                        Type(w, "v01", "3")
                        Click(w, "keisan1")
                        Click(w, "reset1")
                        ' reset1 puts t1 back to 1.0 and v01 back to 0, and sets y1, v1 and vf1 to
                        ' "?".
                        Assert.Equal({"1.0", "0", "?", "?", "?"}, {Read(w, "t1"), Read(w, "v01"), Read(w, "y1"), Read(w, "v1"), Read(w, "vf1")})
                        Assert.Equal("no data → 計算へ", MessageAfterClick(w, "ytfig"))
                    End Sub)
    End Sub

    <Fact>
    Sub 計算の前の図はno_dataと答え計算の後はv_tとy_tの図を描きクリックで閉じる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Dim graph = CType(Find(w, "picvt"), PictureBox)
                        Assert.Equal("no data → 計算へ", MessageAfterClick(w, "vtfig"))
                        Assert.Null(graph.Image)
                        ' vt2 is checked before keisan2, so the calculation leaves a v-t image in
                        ' picvt. Clicking ytfig must then replace that image object and mark ytfig
                        ' LightPink, with y2 still at 4.86.
                        Check(w, "vt2")
                        Click(w, "keisan2")
                        Dim vt2 = graph.Image
                        Assert.NotNull(vt2)
                        Click(w, "ytfig")
                        Assert.NotSame(vt2, graph.Image)
                        Assert.Equal(Color.LightPink, Find(w, "ytfig").BackColor)
                        Assert.Equal("4.86", Read(w, "y2"))
                        ' Checking vt1 and clicking vtfig marks vtfig LightPink; clicking the
                        ' picture then hides it.
                        Check(w, "vt1")
                        Click(w, "vtfig")
                        Assert.Equal(Color.LightPink, Find(w, "vtfig").BackColor)
                        Click(w, "picvt")
                        Assert.False(graph.Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 質問例は問いを描きクリックで閉じる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        ' situmonrei shows picQ holding an image, and clicking picQ hides it.
                        Click(w, "situmonrei")
                        Dim questions = CType(Find(w, "picQ"), PictureBox)
                        Assert.True(questions.Visible)
                        Assert.NotNull(questions.Image)
                        Click(w, "picQ")
                        Assert.False(questions.Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 球体例のLとRはその行を左と中央の列に入れ見出しのクリックで表を閉じる()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Click(w, "kyuutairei")
                        Assert.True(Find(w, "table1").Visible)
                        ' Row L3 fills Lname1, d1 and m1, and row R9 fills Rname1, d2 and m2.
                        Click(w, "L3")
                        Click(w, "R9")
                        Assert.Equal({"ビー玉", "1.7", "6.54"}, {Read(w, "Lname1"), Read(w, "d1"), Read(w, "m1")})
                        Assert.Equal({"ボーリング球", "21.8", "2721"}, {Read(w, "Rname1"), Read(w, "d2"), Read(w, "m2")})
                        Click(w, "kyuutai")
                        Assert.False(Find(w, "table1").Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 高さhからの落下時間と速度を出し空や数でない高さには高さを求める()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Click(w, "keisan1")
                        Click(w, "gHlabel")
                        Assert.True(Find(w, "gH").Visible)
                        Assert.Equal("高さを入れる", MessageAfterClick(w, "fallcalc"))
                        Type(w, "htxt", "abc")
                        Assert.Equal("高さを入れる", MessageAfterClick(w, "fallcalc"))
                        Type(w, "htxt", "35")
                        Click(w, "fallcalc")
                        ' A height of 35 gives ttxt 4.8146 and vtxt 8.2961. The pair is read time
                        ' first, the reverse of the 投げ上げ check.
                        Assert.Equal({"4.8146", "8.2961"}, {Read(w, "ttxt"), Read(w, "vtxt")})
                        Click(w, "closegH")
                        Assert.False(Find(w, "gH").Visible)
                    End Sub)
    End Sub

    <Fact>
    Sub 使用方法は使用法の窓を開く()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        Click(w, "siyouhou")
                        Dim help = OpenWindow(Of 使用法)()
                        Assert.True(help.Visible)
                        ' Single requires exactly one 使用法 window, with exactly one control whose
                        ' text contains 球体例データ表示.
                        Assert.Contains("球体例データ表示", help.Controls.Cast(Of Control)().Single().Text)
                    End Sub)
    End Sub

    <Fact>
    Sub 投げ上げへはこの窓を隠して投げ上げを開く()
        OnOwnThread(Sub()
                        Dim w = Shown(Of 投げ下ろし)()
                        ' The window hides rather than closes, and exactly one 投げ上げ form must then
                        ' be open.
                        Click(w, "投げ上げへ")
                        Assert.False(w.Visible)
                        Assert.True(OpenWindow(Of 投げ上げ)().Visible)
                    End Sub)
    End Sub
End Class
