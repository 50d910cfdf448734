<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 投げ下ろし
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

End Class
