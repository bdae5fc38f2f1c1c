''' <summary>
''' Builds one text line in TextBox1 from the list box selection and many input fields, and its menu
''' items close this window or open the Boote, Rad and Einstelllungen windows.
''' </summary>
Public Class Flugzeug

    ''' <summary>
    ''' Replaces TextBox1 on each click, with the list box text first and then the field values in a
    ''' fixed order. Tabs separate the groups and one to five spaces separate the values, so moving
    ''' a field shifts every later column. An empty field still leaves its separators.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = ListBox1.Text & vbTab & "     " & massetxt.Text & "  " & dragtxt.Text & "   " & supertxt.Text & vbTab & xtxt.Text & " " & ytxt.Text & " " & ztxt.Text & "   " & vbTab & vbTab & driverbiastxt.Text & "  " & drivergearstxt.Text & "  " & dirverforcetxt.Text & "  " & inertiatxt.Text & " " & kmhtxt.Text & " " & Brakeforcetxt.Text & " " & Brakebiastxt.Text & " " & locktxt.Text & vbTab & vbTab & trcurvemax.Text & "  " & trcurvemin.Text & " " & trcurvelat.Text & " " & trcurvelong.Text & " " & trspring.Text & " " & trbias.Text & vbTab & vbTab & TextBox7.Text & "  " & TextBox6.Text & "  " & TextBox5.Text & "  " & TextBox4.Text & "  " & TextBox3.Text & "  " & TextBox2.Text & "  " & TextBox8.Text & "  " & vbTab & vbTab & TextBox14.Text & "  " & TextBox13.Text & "  " & TextBox12.Text & "  " & TextBox11.Text
    End Sub

    Private Sub SchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchließenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub BooteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BooteToolStripMenuItem.Click
        ' My.Forms returns the project's default instance, so repeated clicks show the same Boote
        ' window rather than opening new copies.
        My.Forms.Boote.Show()
    End Sub

    Private Sub MotorräderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorräderToolStripMenuItem.Click
        My.Forms.Rad.Show()
    End Sub
    Private Sub AutoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoToolStripMenuItem.Click
        My.Forms.Einstelllungen.Show()
    End Sub
End Class
