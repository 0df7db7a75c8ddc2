''' <summary>
''' Serves as a launcher menu: each of its 48 click handlers is bound by a Handles clause to one
''' button and opens one other form through that form's Visual Basic default instance. Every handler
''' performs the same two steps, closing the target form and then showing it. The handlers share no
''' fields, and none of them depends on another or on the order of calls. Button numbers do not
''' follow form numbers, so the button-to-form pairing has to be read from each handler rather than
''' inferred.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing first disposes an already open Form11, and the default-instance property then
        ' builds a new form for the following Show call. As a result, the window reopens in its
        ' initial state instead of keeping the input from its earlier visit.
        Form11.Close()
        Form11.Show()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form12.Close()
        Form12.Show()

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Form13.Close()
        Form13.Show()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Button4 opens Form20, not Form14, which belongs to Button5. When adding or renumbering
        ' buttons, check the form named in each handler instead of assuming the numbers match.
        Form20.Close()
        Form20.Show()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form14.Close()
        Form14.Show()

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form21.Close()
        Form21.Show()

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' If Form22's own closing code cancels the close, the instance is not disposed. Show then
        ' leaves that same instance on screen with its current contents.
        Form22.Close()
        Form22.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Form23.Close()
        Form23.Show()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Button9 is skipped in this run of handlers; its method appears after Button16 and opens
        ' Form27.
        Form15.Close()
        Form15.Show()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Form16.Close()
        Form16.Show()

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form24.Close()
        Form24.Show()

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Form25.Close()
        Form25.Show()

    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Form26.Close()
        Form26.Show()

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Form17.Close()
        Form17.Show()

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Form18.Close()
        Form18.Show()

    End Sub

    ''' <summary>
    ''' The Handles clause, not the method's position in the class, ties Button9 to this method, so
    ''' handlers can be reordered freely.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Form27.Close()
        Form27.Show()

    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Form30.Close()
        ' Show is modeless and returns at once, so this menu stays usable and several launched
        ' forms can be open together.
        Form30.Show()

    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Form32.Close()
        Form32.Show()

    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Form40.Close()
        Form40.Show()

    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Form42.Close()
        Form42.Show()

    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Form28.Close()
        Form28.Show()

    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Form43.Close()
        Form43.Show()

    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Form44.Close()
        Form44.Show()

    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Form45.Close()
        Form45.Show()

    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Form46.Close()
        Form46.Show()

    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Form50.Close()
        Form50.Show()

    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Form51.Close()
        Form51.Show()

    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Form52.Close()
        Form52.Show()

    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Form53.Close()
        Form53.Show()

    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Form54.Close()
        Form54.Show()

    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Form55.Close()
        Form55.Show()

    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Form56.Close()
        Form56.Show()

    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Form57.Close()
        Form57.Show()

    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Form58.Close()
        Form58.Show()

    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Form59.Close()
        Form59.Show()

    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Form60.Close()
        Form60.Show()

    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Form61.Close()
        Form61.Show()

    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Form62.Close()
        Form62.Show()

    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Form63.Close()
        Form63.Show()

    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Form29.Close()
        Form29.Show()

    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Form33.Close()
        Form33.Show()

    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Form64.Close()
        Form64.Show()

    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        ' Button43 opens Form66 and Button44 opens Form65, so these two consecutive buttons target
        ' forms in descending order.
        Form66.Close()
        Form66.Show()

    End Sub


    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Form65.Close()
        Form65.Show()

    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Form67.Close()
        Form67.Show()

    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        Form70.Close()
        Form70.Show()

    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Form71.Close()
        Form71.Show()

    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        ' Show is called without an owner argument, so Form72 is not owned by this menu and is not
        ' minimized or hidden along with it.
        Form72.Close()
        Form72.Show()

    End Sub

End Class
