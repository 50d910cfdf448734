' Windows form holding instance-level numeric fields and a calculation flag, with a constructor
' that builds its designer controls and a Dispose override that releases them.
Partial Public Class 投げ下ろし
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Dim d As Double = 1.205
    Dim g0 As Double = 9.797
    Dim e As Double = 0.000018
    Dim pai As Double = 3.141592
    Dim calcflag As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
