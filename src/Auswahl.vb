''' <summary>
''' Acts as a selection menu: each button's Click handler opens one other form with Show, so several
''' of those forms can be open at once.
''' </summary>
Public Class Auswahl

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show returns without waiting for the opened form to close, unlike ShowDialog, so this
        ' menu stays usable meanwhile.
        Einstelllungen.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Rad.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Boote.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Flugzeug.Show()
    End Sub
End Class
