Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 投げ上げ
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dd10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking L11 or R11 copies row 11's name, dd11 and dm11 into the left or right input slot.
    ''' </summary>
    Friend WithEvents L11 As System.Windows.Forms.Label
    Friend WithEvents dm11 As System.Windows.Forms.Label
    Friend WithEvents R11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its handler reads the left slot and fills y1, v1, th1 and h1, then fills tL1 and vL1 after
    ''' ytgraph has set them.
    ''' </summary>
    Friend WithEvents keisan1 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tL1 As System.Windows.Forms.TextBox
    Friend WithEvents tL2 As System.Windows.Forms.TextBox
    Friend WithEvents vL1 As System.Windows.Forms.TextBox
    Friend WithEvents vL2 As System.Windows.Forms.TextBox
    Friend WithEvents tL3 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents vL3 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking it shows gH and hides picvt, or the reverse.
    ''' </summary>
    Friend WithEvents gHlabel As System.Windows.Forms.Label
    Friend WithEvents gH As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' fallcalc reads a height from htxt and writes a fall time to ttxt and a speed to vtxt, to
    ''' four decimals.
    ''' </summary>
    Friend WithEvents vtxt As System.Windows.Forms.TextBox
    Friend WithEvents ttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents htxt As System.Windows.Forms.TextBox
    Friend WithEvents fallcalc As System.Windows.Forms.Button
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents closegH As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' Display turns its value, 0 to 6, into the format string s that the result boxes use.
    ''' </summary>
    Friend WithEvents Digit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Rname1 As System.Windows.Forms.TextBox
    Friend WithEvents Lname1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' throwup sets th, h, y, v and the k coefficients, and freefall then continues from h and
    ''' those coefficients. Both graphs call them again, so these fields change on each redraw.
    ''' </summary>
    Dim r As Double
    Dim m As Double
    Dim t As Double
    Dim tt As Double
    Dim y As Double
    Dim v As Double
    Dim v0 As Double
    Dim th As Double
    Dim h As Double
    Dim tL As Double
    Dim vL As Double
    Dim k0 As Double
    Dim k1 As Double
    Dim k2 As Double
    ''' <summary>
    ''' p, a, b, C and Q mean different things in throwup and freefall, so read them only right
    ''' after the call that set them.
    ''' </summary>
    Dim p As Double
    Dim a As Double
    Dim b As Double
    Dim C As Double
    Dim vf As Double
    Dim Q As Double
    ''' <summary>
    ''' vt and yt copy v and y before ytgraph reruns the calculations.
    ''' </summary>
    Dim vt As Double
    Dim yt As Double
    ''' <summary>
    ''' ballname is the prefix of the graph titles.
    ''' </summary>
    Dim ballname, s As String
End Class
