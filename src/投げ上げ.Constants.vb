' Declares numeric fields and a Boolean flag shared across this partial form, plus its constructor
' and disposal of designer components.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Threading.Thread
Partial Public Class 投げ上げ
    Inherits System.Windows.Forms.Form

    Dim d As Double = 1.205
    Dim g0 As Double = 9.797
    Dim e As Double = 0.000018
    Dim pai As Double = 3.141592
    Dim calcflag As Boolean = False

    ''' <summary>
    ''' InitializeComponent runs here so the designer-created controls exist before any other code
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
       Try
           ' Components are released only on an explicit Dispose, not from a finalizer.
           If disposing AndAlso components IsNot Nothing Then
               components.Dispose()
           End If
       Finally
           ' In the Finally block, base form disposal runs even if releasing the components
           ' throws.
           MyBase.Dispose(disposing)
       End Try
    End Sub

    'Windows フォーム デザイナーで必要です。

End Class
