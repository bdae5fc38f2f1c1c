Public Class Rad

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Fields go out in the handling line's column order, not the boxes' numeric order: suspension
        ' is TextBox7, 6, 5, 4, 3, 2, 8 and damage is TextBox14, 13, 12, 11. Text is copied
        ' unchecked, so with no selection the name is blank and the padding on HELLFURY stays in.
        TextBox1.Text = ListBox1.Text & vbTab & "     " & massetxt.Text & "  " & dragtxt.Text & "   " & supertxt.Text & vbTab & xtxt.Text & " " & ytxt.Text & " " & ztxt.Text & "   " & vbTab & vbTab & driverbiastxt.Text & "  " & drivergearstxt.Text & "  " & dirverforcetxt.Text & "  " & inertiatxt.Text & " " & kmhtxt.Text & " " & Brakeforcetxt.Text & " " & Brakebiastxt.Text & " " & locktxt.Text & vbTab & vbTab & trcurvemax.Text & "  " & trcurvemin.Text & " " & trcurvelat.Text & " " & trcurvelong.Text & " " & trspring.Text & " " & trbias.Text & vbTab & vbTab & TextBox7.Text & "  " & TextBox6.Text & "  " & TextBox5.Text & "  " & TextBox4.Text & "  " & TextBox3.Text & "  " & TextBox2.Text & "  " & TextBox8.Text & "  " & vbTab & vbTab & TextBox14.Text & "  " & TextBox13.Text & "  " & TextBox12.Text & "  " & TextBox11.Text

    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BooteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BooteToolStripMenuItem.Click
        Boote.Show()
    End Sub

    Private Sub AutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoToolStripMenuItem.Click
        Einstelllungen.Show()
    End Sub

    Private Sub FlugzeugeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlugzeugeToolStripMenuItem.Click
        Flugzeug.Show()
    End Sub
End Class
