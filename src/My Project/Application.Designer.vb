Namespace My

    ''' <summary>
    ''' The start: the compiler writes the rest of MyApplication and its Sub Main; this part names
    ''' the menu as the main form.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            MainForm = Global.分数の基礎.Form1
        End Sub

    End Class

End Namespace
