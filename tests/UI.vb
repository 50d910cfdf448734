Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's windows as a user does: shows a window, types into its boxes, clicks its
''' buttons and labels, and reads what it shows. Each test runs on a thread of its own, so that it
''' gets its own default forms (My.Forms keeps them per thread).
''' </summary>
Module UI

    Sub OnOwnThread(body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                             f.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        If Not worker.Join(120000) Then Throw New TimeoutException("the window did not answer")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Function Shown(Of T As {Form, New})() As T
        Dim window As New T()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Function Find(window As Form, name As String) As Control
        Return window.Controls.Find(name, True).Single()
    End Function

    Function Read(window As Form, name As String) As String
        Return Find(window, name).Text
    End Function

    Sub Type(window As Form, name As String, text As String)
        Find(window, name).Text = text
    End Sub

    Sub Check(window As Form, name As String)
        CType(Find(window, name), RadioButton).Checked = True
    End Sub

    ''' <summary>A Button takes PerformClick; a Label that serves as a button gets the Click a mouse gives it.</summary>
    Sub Click(window As Form, name As String)
        Dim target = Find(window, name)
        If TypeOf target Is Button Then
            CType(target, Button).PerformClick()
        Else
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks, and closes the message box that the click opens; returns its text, or Nothing.</summary>
    Function MessageAfterClick(window As Form, name As String) As String
        Dim message As String = Nothing
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler watcher.Tick, Sub()
                                     For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                         message = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)
                                         box.Close()
                                     Next
                                 End Sub
        watcher.Start()
        Click(window, name)
        watcher.Dispose()
        Return message
    End Function

    Function OpenWindow(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function
End Module
