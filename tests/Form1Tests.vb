Imports Xunit

' Drives Form1 as a user would, through its own controls and handlers. Needs an X display.
Public Class Form1Tests

    ' Reaches the start form that My.MyApplication names, as the program's Main does.
    Private Class StartProbe
        Inherits Random_String_Generator.My.MyApplication

        ''' <summary>
        ''' Runs OnCreateMainForm so that MainForm gets assigned, then returns that form without
        ''' calling Run, so no message loop starts.
        ''' </summary>
        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ''' <summary>
    ''' Read from the assembly that holds Form1, so the title and About checks follow whatever
    ''' version is built.
    ''' </summary>
    Private ReadOnly Version As String = GetType(Form1).Assembly.GetName().Version.ToString()

    ''' <summary>
    ''' Length is taken as text so tests can type values that are not valid Integers; leaving prefix
    ''' as Nothing keeps Starts-with unticked.
    ''' </summary>
    Private Shared Function Generated(length As String, Optional advanced As Boolean = False, Optional prefix As String = Nothing) As Form1
        Dim f As New Form1()
        ' PerformClick raises Click only when the button can be selected, so the form must be
        ' shown before Generate is clicked.
        f.Show()
        f.Length.Text = length
        f.cbAdvanced.Checked = advanced
        If prefix IsNot Nothing Then
            f.cbStartsWith.Checked = True
            f.StartsWith.Text = prefix
        End If
        f.btnGenerate.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub StartOpensForm1TitledWithTheVersion()
        Dim f As Form = New StartProbe().CreatedMainForm()
        f.Show()
        Assert.IsType(Of Form1)(f)
        Assert.Equal("Random String Generator v" & Version, f.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GenerateGivesThatManyLetters()
        Dim f = Generated("12")
        Assert.Matches("^[A-Za-z]{12}$", f.txResult.Text)

        ' A length past Integer's range gives a message (closed here) instead of a crash.
        Using closer As New Timer() With {.Interval = 200}
            ' Runs on the UI thread while the click is still in progress, closing the first open
            ' form that is not f.
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o IsNot f)?.Close()
            closer.Start()
            f.Length.Text = "99999999999"
            f.btnGenerate.PerformClick()
        End Using
        ' A failed generate must leave the earlier twelve-letter result in place.
        Assert.Matches("^[A-Za-z]{12}$", f.txResult.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AdvancedAddsDigitsAndSymbols()
        Dim f = Generated("300", advanced:=True)
        Assert.Matches("^[A-Za-z0-9!@#$%^&*()]{300}$", f.txResult.Text)
        ' With 300 characters, at least one digit or symbol must appear, so the advanced set is
        ' actually used and not merely allowed.
        Assert.Matches("[0-9!@#$%^&*()]", f.txResult.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub StartsWithPutsThePrefixFirst()
        Dim f = Generated("5", prefix:="pre")
        Assert.Matches("^pre[A-Za-z]{5}$", f.txResult.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub HistoryKeepsEveryResultWithItsPrefix()
        Dim f = Generated("4", prefix:="x")
        Dim first As String = f.txResult.Text
        f.btnGenerate.PerformClick()
        ' Both clicks add their full result, prefix included, in the order they were generated.
        Assert.Equal({first, f.txResult.Text}, f.ListBox1.Items.Cast(Of String)())
        f.Close()
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesBoxesTicksAndHistory()
        Dim f = Generated("4", advanced:=True, prefix:="x")
        f.Button1.PerformClick()
        ' Joining the three texts gives an empty string only if each one is empty.
        Assert.Equal("", f.Length.Text & f.StartsWith.Text & f.txResult.Text)
        Assert.False(f.cbAdvanced.Checked Or f.cbStartsWith.Checked)
        Assert.Empty(f.ListBox1.Items)
        f.Close()
    End Sub

    <Fact>
    Public Sub CopyPutsTheSelectedRowOnTheClipboard()
        Dim f = Generated("8")
        ' The clipboard is seeded first so that a copy with no row selected can be seen to leave
        ' it unchanged.
        Clipboard.SetText("before")
        f.CopyToClipboardToolStripMenuItem.PerformClick()
        Assert.Equal("before", Clipboard.GetText())
        f.ListBox1.SelectedIndex = 0
        f.CopyToClipboardToolStripMenuItem.PerformClick()
        Assert.Equal(f.txResult.Text, Clipboard.GetText())
        f.Close()
    End Sub

    <Fact>
    Public Sub AboutOpensShowingTheVersion()
        Dim f = Generated("1")
        f.ToolStripButton1.PerformClick()
        ' Single also checks that exactly one About window opened.
        Dim about = Application.OpenForms.OfType(Of About)().Single()
        Assert.Contains(Version, about.lblVersion.Text)
        about.btnOK.PerformClick()
        Assert.True(about.IsDisposed)
        f.Close()
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f = Generated("1")
        f.ExitToolStripMenuItem.PerformClick()
        ' Exit must hide the window, so the test calls no Close of its own here.
        Assert.False(f.Visible)
    End Sub
End Class
