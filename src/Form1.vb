''' <summary>
''' A Windows Forms window that builds random strings of a requested length, optionally prefixed
''' with user text, and keeps each result in a history list box. The Generate handler checks the
''' input, then picks either the letters-only generator or the extended generator with digits and
''' symbols. Both generators draw each character through RandomIndex, which uses a cryptographic
''' random number generator. The other handlers clear inputs and history, copy the selected history
''' entry to the clipboard, show the About window and exit.
''' </summary>
Public Class Form1

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        About.Show()
    End Sub

    Private Sub btnGenerate_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerate.Click
        If Length.Text = "" Then
            MsgBox("Please enter a Length!")
            Exit Sub
        End If
        If cbStartsWith.CheckState = Windows.Forms.CheckState.Checked Then
            If StartsWith.Text = "" Then
                MsgBox("Please enter a string to start with!")
                Exit Sub
            End If
        End If
        ' Val returns a Double, so lengths an Integer cannot hold are rejected here before the
        ' conversion below. Non-numeric text gives 0 and passes.
        If Val(Length.Text) > Integer.MaxValue Or Val(Length.Text) < Integer.MinValue Then
            MsgBox("That Length is out of range!")
            Exit Sub
        End If

        ' The Double is rounded to an Integer, so "3.7" gives 4. A length of zero or less runs the
        ' generator loop no times, leaving only the prefix or an empty result.
        Dim resultLength As Integer = Val(Length.Text)
        Dim startsString As String = StartsWith.Text

        Select Case cbAdvanced.CheckState
            Case CheckState.Checked
                Select Case cbStartsWith.CheckState
                    Case CheckState.Checked
                        ' The prefix is added in front, so the output is longer than the requested
                        ' length by the prefix's length.
                        txResult.Text = startsString & ADVgen(resultLength)
                    Case CheckState.Unchecked
                        txResult.Text = ADVgen(resultLength)
                End Select
            Case CheckState.Unchecked
                Select Case cbStartsWith.CheckState
                    Case CheckState.Checked
                        txResult.Text = startsString & gen(resultLength)
                    Case CheckState.Unchecked
                        txResult.Text = gen(resultLength)
                End Select
        End Select

        ' Every result goes into the history, including an empty one.
        ListBox1.Items.Add(txResult.Text)

    End Sub

    Function ADVgen(ByRef length As Integer) As String
        Dim ALFA As String
        Dim I As Integer

        ALFA = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789!@#$%^&*()"
        For I = 1 To length
            ' Mid is 1-based, so the 0-based index from RandomIndex is shifted by one. The return
            ' value starts as Nothing, which concatenation treats as empty.
            ADVgen = ADVgen + Mid(ALFA, RandomIndex(Len(ALFA)) + 1, 1)
        Next I
    End Function

    Function gen(ByRef length As Integer) As String
        Dim ALFA As String
        Dim I As Integer

        ALFA = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
        For I = 1 To length
            gen = gen + Mid(ALFA, RandomIndex(Len(ALFA)) + 1, 1)
        Next I
    End Function

    Private Shared Function RandomIndex(ByVal count As Integer) As Integer
        Dim buffer(3) As Byte
        ' The limit is the largest multiple of count that fits in a UInteger. For count 52,
        ' MaxValue mod 52 is 47, so values from 4294967248 up are drawn again. Each remainder is
        ' then equally likely.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(count))
        Dim value As UInteger
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Do
                rng.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
        End Using
        Return CInt(value Mod CUInt(count))
    End Function

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim ver As String = My.Application.Info.Version().ToString
        Me.Text = "Random String Generator v" & ver
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ClearAll(Me)
    End Sub

    Private Sub ClearAll(ByVal C As Control)
        Dim c1 As Control
        Dim [ctype] As String

        ' Text boxes are emptied and check boxes unticked. Any other control with children is
        ' searched recursively, so nested containers are cleared too.
        For Each c1 In C.Controls
            [ctype] = TypeName(c1)
            Select Case [ctype]
                Case "TextBox"
                    c1.Text = ""
                Case "CheckBox"
                    Dim chb As CheckBox
                    chb = c1
                    chb.Checked = False
                Case Else
                    If c1.Controls.Count > 0 Then
                        Call ClearAll(c1)
                    End If
            End Select
        Next

        ' This runs at each level of the recursion, emptying the history.
        ListBox1.Items.Clear()
    End Sub

    Private Sub CopyToClipboardToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToClipboardToolStripMenuItem.Click
        Dim selectedText As String
        selectedText = ListBox1.SelectedItem

        ' SelectedItem is Nothing when no entry is selected, so the clipboard is left unchanged
        ' then.
        If Not String.IsNullOrEmpty(selectedText) Then
            System.Windows.Forms.Clipboard.SetText(selectedText)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        System.Windows.Forms.Application.Exit()
    End Sub
End Class
