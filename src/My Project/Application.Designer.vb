Namespace My

    'MyType WindowsForms の My.Application がこのフォームを開いてプログラムを始めます。
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.空中投射.投げ下ろし
        End Sub
    End Class
End Namespace
