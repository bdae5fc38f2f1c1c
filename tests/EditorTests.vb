Imports System.Windows.Forms
Imports Xunit

' The forms are the program's shared default instances: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the editor forms through clicks, the same way a user does. xUnit calls Dispose after each
''' test, and Dispose closes every open form, so each test starts from new default instances.
''' </summary>
Public Class EditorTests
    Implements IDisposable

    ' The value boxes in the order their values stand in the handling line.
    Private Shared ReadOnly LineOrder As String() = {"massetxt", "dragtxt", "supertxt", "xtxt", "ytxt", "ztxt",
        "driverbiastxt", "drivergearstxt", "dirverforcetxt", "inertiatxt", "kmhtxt", "Brakeforcetxt", "Brakebiastxt", "locktxt",
        "trcurvemax", "trcurvemin", "trcurvelat", "trcurvelong", "trspring", "trbias",
        "TextBox7", "TextBox6", "TextBox5", "TextBox4", "TextBox3", "TextBox2", "TextBox8",
        "TextBox14", "TextBox13", "TextBox12", "TextBox11"}

    ' The default instance, as Auswahl's buttons and the menus reach it.
    Private Shared Function DefaultInstance(ByVal formName As String) As Form
        ' Reads the property named formName on My.Forms. This returns the same default instance
        ' that the program's own code reaches.
        Return CType(CallByName(Handling_Editor_IV.My.MyProject.Forms, formName, CallType.Get), Form)
    End Function

    Private Shared Function Shown(ByVal form As Form) As Boolean
        ' A form that has been closed is disposed, so IsDisposed is checked before Visible.
        Return Not form.IsDisposed AndAlso form.Visible
    End Function

    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' Searches nested containers too. If no control has that name, the index (0) throws, which
        ' fails the test.
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The ToList copy is needed because closing a form removes it from OpenForms while the
        ' loop is still running.
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>
    ''' Each case gives an Auswahl button, the form it should show, and that form's expected
    ''' caption.
    ''' </summary>
    <Theory>
    <InlineData("Button1", "Einstelllungen", "Auto")>
    <InlineData("Button4", "Rad", "Motorrad")>
    <InlineData("Button2", "Boote", "Boote")>
    <InlineData("Button3", "Flugzeug", "Flugzeuge")>
    Public Sub MainWindowButtonShowsItsEditor(ByVal button As String, ByVal formName As String, ByVal title As String)
        Dim main As Form = DefaultInstance("Auswahl")
        main.Show()

        Find(Of Button)(main, button).PerformClick()

        Dim editor As Form = DefaultInstance(formName)
        Assert.True(Shown(editor))
        Assert.Equal(title, editor.Text)
    End Sub

    <Theory>
    <InlineData("Einstelllungen", "ADMIRAL")>
    <InlineData("Rad", "HELLFURY      ")>
    <InlineData("Boote", "JETMAX")>
    <InlineData("Flugzeug", "DODO")>
    Public Sub ErstellenWritesTheHandlingLine(ByVal formName As String, ByVal model As String)
        Dim editor As Form = DefaultInstance(formName)
        editor.Show()
        ' Putting 1 to 31 into the boxes in LineOrder makes each number in the expected line show
        ' where that box's value lands.
        For i As Integer = 0 To LineOrder.Length - 1
            Find(Of TextBox)(editor, LineOrder(i)).Text = CStr(i + 1)
        Next
        Dim erstellen As Button = Find(Of Button)(editor, "Button1")
        Dim output As TextBox = Find(Of TextBox)(editor, "TextBox1")
        ' The expected line with no model selected, so it starts with the tab.
        Dim values As String = vbTab & "     1  2   3" & vbTab & "4 5 6   " & vbTab & vbTab & "7  8  9  10 11 12 13 14" &
            vbTab & vbTab & "15  16 17 18 19 20" & vbTab & vbTab & "21  22  23  24  25  26  27  " & vbTab & vbTab & "28  29  30  31"

        erstellen.PerformClick()
        Assert.Equal(values, output.Text)

        ' Once an item is selected, ListBox1.Text returns that item's text, trailing spaces
        ' included, and it becomes the prefix of the line.
        Find(Of ListBox)(editor, "ListBox1").SelectedItem = model
        erstellen.PerformClick()
        Assert.Equal(model & values, output.Text)
    End Sub

    <Theory>
    <InlineData("Einstelllungen")>
    <InlineData("Rad")>
    <InlineData("Boote")>
    <InlineData("Flugzeug")>
    Public Sub MenuOpensTheNamedEditorsAndSchliessenCloses(ByVal formName As String)
        Dim editor As Form = DefaultInstance(formName)
        editor.Show()
        Dim menu As MenuStrip = Find(Of MenuStrip)(editor, "MenuStrip1")
        Dim opened As New List(Of String)

        For Each item As ToolStripMenuItem In menu.Items
            ' Datei holds Schließen and opens no editor. The remaining captions are mapped to form
            ' names; the & marks the access key.
            If item.Text = "&Datei" Then Continue For
            Dim target As String = item.Text.Replace("&Auto", "Einstelllungen").Replace("&Motorräder", "Rad").Replace("&Flugzeuge", "Flugzeug").Replace("&Boote", "Boote")
            ' The form must be hidden before the click, so that the click is what shows it.
            Assert.False(Shown(DefaultInstance(target)))
            item.PerformClick()
            Assert.True(Shown(DefaultInstance(target)), item.Text)
            opened.Add(target)
        Next
        ' The menu lists the three other editors and never the form it belongs to.
        Assert.Equal(3, opened.Count)
        Assert.DoesNotContain(formName, opened)

        ' Datei is the first item in the menu, and Schließen is the first entry in its drop-down.
        Dim datei As ToolStripMenuItem = CType(menu.Items(0), ToolStripMenuItem)
        datei.DropDownItems(0).PerformClick()
        Assert.False(Shown(editor))
    End Sub
End Class
