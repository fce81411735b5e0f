Public Class Alfa

    ''' <summary>
    ''' All 36 buttons share this handler; a new button must be added to the Handles list.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click, Button26.Click, Button31.Click, Button28.Click, Button27.Click, Button30.Click, Button33.Click, Button35.Click, Button29.Click, Button32.Click, Button34.Click, Button36.Click, Button19.Click, Button21.Click, Button23.Click, Button11.Click, Button13.Click, Button15.Click, Button17.Click, Button1.Click, Button3.Click, Button5.Click, Button7.Click, Button9.Click, Button20.Click, Button22.Click, Button24.Click, Button12.Click, Button14.Click, Button16.Click, Button18.Click, Button10.Click, Button2.Click, Button4.Click, Button6.Click, Button8.Click
        ' Replaces the main category box's text rather than appending; the caption is read
        ' late-bound from sender.
        EF23.iMainCat.Text = sender.text
    End Sub
End Class
