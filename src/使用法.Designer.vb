<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 使用法
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.setumei = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'setumei
        '
        Me.setumei.BackColor = System.Drawing.Color.White
        Me.setumei.Dock = System.Windows.Forms.DockStyle.Fill
        Me.setumei.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setumei.Name = "setumei"
        Me.setumei.Padding = New System.Windows.Forms.Padding(8)
        Me.setumei.Text = "・ 直径 d、質量 m、初速度 V0、落下時間 t を入れて「計算１」「計算２」を押すと、" & _
            "落下距離 y、落下速度 v、終端速度 vf が出ます。" & vbCrLf & _
            "・ 右の列は水滴（雨滴）です。直径を㎜で入れて「計算３」を押すと、質量は直径から求めて表示されます。" & vbCrLf & _
            "・ 「抵抗係数を0にしてみる」で、k0=0（浮力無視）、k1=0（粘性抵抗無視）、k2=0（慣性抵抗無視）、" & _
            "Σk=0（真空落下）を選べます。" & vbCrLf & _
            "・ 計算すると v-t 図が表示されます。「v-t 図表示」「y-t 図表示」で図を切り替えます。" & _
            "vt-1、vt-2 で v-t 図の描き方を選びます。図をクリックすると閉じます。" & vbCrLf & _
            "・ 「球体例データ表示」で球体の例の表が出ます。L をクリックすると左の列に、" & _
            "R をクリックすると中央の列に、名前、直径、質量が入ります。" & vbCrLf & _
            "・ 「高さｈからの落下計算」では、計算したあとに高さを入れると、落下時間と落下速度が出ます。" & vbCrLf & _
            "・ 「小数点以下の表示桁数」で結果の桁数（0～6）を選びます。" & vbCrLf & _
            "・ 「リセット」で時間と初速度を初めの値に戻します。" & vbCrLf & _
            "・ 「質問例」で問題の例が出ます。クリックすると閉じます。" & vbCrLf & _
            "・ 「投げ上げへ」で投げ上げの画面に移ります。「End」で終わります。"
        '
        '使用法
        '
        Me.ClientSize = New System.Drawing.Size(720, 400)
        Me.Controls.Add(Me.setumei)
        Me.Name = "使用法"
        Me.Text = "使用法"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents setumei As System.Windows.Forms.Label
End Class
