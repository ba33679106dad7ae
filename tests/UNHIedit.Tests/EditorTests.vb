Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Xunit

''' <summary>
''' The program's own start: My.MyApplication creates the main form.
''' </summary>
Friend Class Start
    Inherits Global.UNHIedit.My.MyApplication

    ''' <summary>
    ''' Builds the main form the way the program does at start-up, by letting OnCreateMainForm set
    ''' MainForm, and hands that form back without showing it or starting a message loop.
    ''' </summary>
    Function Created() As Form1
        OnCreateMainForm()
        Return MainForm
    End Function
End Class

''' <summary>
''' Each test runs Form1 as the program starts it, on its own STA thread under Xvfb. Dialogs and message
''' boxes are forms in Application.OpenForms under Mono: a Timer answers them as a user would.
''' </summary>
Public Class EditorTests
    ' Each row: its text boxes' prefix, its colour box and the offset of its blue byte (then green, red, alpha).
    Private Shared ReadOnly Rows As (Box As String, Pb As String, Offset As Integer)() = {
        ("tSB", "pbSB", 192), ("tSF", "pbSF", 196), ("tSM", "pbSM", 296), ("tSPM", "pbSPM", 300),
        ("tSPF", "pbSPF", 304), ("tSPD", "pbSPD", 328), ("tHPm", "pbHPm", 536), ("tHPX", "pbHPX", 540),
        ("tHPY", "pbHPY", 588), ("tHPF", "pbHPF", 544), ("tMSB", "pbMSB2", 672), ("tMSF", "pbMSF2", 676),
        ("tMS1", "pbMS2", 776), ("tMS1f", "pbMS2f", 780)}
    ''' <summary>
    ''' These are the suffix letters for a row's four boxes, in byte order: index 0 is blue at the
    ''' row's offset, so box tSBr reads byte 192 + 2 = 194.
    ''' </summary>
    Private Const Bgra As String = "bgra"

    ' Filled by the Timer: what each message box said, as "title: text".
    Private Shared Seen As List(Of String)
    ''' <summary>
    ''' OpenFile is the path the Timer types into the Open tag dialog, or Nothing to cancel that
    ''' dialog; PickRgb is "r,g,b" for the Color dialog, or Nothing to cancel it.
    ''' </summary>
    Private Shared OpenFile, PickRgb As String

    ''' <summary>
    ''' Runs one test on a fresh thread, waits up to 60 seconds for it, and rethrows any failure on
    ''' the calling thread so that xUnit reports it.
    ''' </summary>
    Private Shared Sub Run(test As Action(Of Form1))
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                ' The Timer is created on the form's thread, so its Tick comes
                                ' from that thread's message loop, which keeps running while a
                                ' modal dialog blocks the test.
                                Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler answer.Tick, AddressOf AnswerDialogs
                                Try
                                    Dim f = New Start().Created()
                                    f.Show()
                                    answer.Start()
                                    test(f)
                                    f.Dispose()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                ' This sits outside the Try, so the Timer is disposed whether the
                                ' test passed or threw.
                                answer.Dispose()
                            End Sub)
        ' Both are reset before the thread starts, so the Timer never sees a previous test's
        ' messages or file; Seen keeps its entries after Run for the test to assert on.
        Seen = New List(Of String)
        OpenFile = Nothing
        ' WinForms controls and the common dialogs need a single-threaded apartment.
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        ' Join returns False on timeout, which fails the test instead of leaving it waiting.
        Assert.True(t.Join(60000), "the test's window did not finish")
        ' ToString carries the inner stack trace from the form's thread into the new exception's
        ' message.
        If failure IsNot Nothing Then Throw New Exception(failure.ToString())
    End Sub

    ''' <summary>
    ''' Every 50 ms, on the form's thread, this answers each modal form by its title and records
    ''' every other modal form as a message box.
    ''' </summary>
    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        ' ToArray takes a snapshot, because clicking or closing a dialog changes
        ' Application.OpenForms while the loop runs.
        For Each d In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
            Dim buttons = d.Controls.OfType(Of Button)()
            If d.Text = "Open tag" Then
                ' A Nothing OpenFile means the test wants this open to be cancelled.
                If OpenFile Is Nothing Then
                    buttons.First(Function(b) b.Text = "Cancel").PerformClick()
                Else
                    ' The file name entry is taken as the first combo box with DropDown style, the
                    ' style that accepts typed text.
                    d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = OpenFile
                    buttons.First(Function(b) b.Text = "Open").PerformClick()
                End If
            ElseIf d.Text = "Color" AndAlso PickRgb Is Nothing Then
                ' Cancelling leaves the row's boxes and preview as they were.
                buttons.First(Function(b) b.Text = "Cancel").PerformClick()
            ElseIf d.Text = "Color" Then
                ' The dialog's red, green and blue boxes are the right column; it takes typed values.
                Dim rgb = d.Controls.OfType(Of TextBox)().OrderBy(Function(b) b.Left).ThenBy(Function(b) b.Top).Skip(3).ToArray()
                For i = 0 To 2
                    ' OnKeyPress is protected, so it is reached by reflection to send one key to
                    ' the box before its Text is set.
                    GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(rgb(i), {New KeyPressEventArgs("0"c)})
                    ' For PickRgb "3,103,203", boxes 0, 1 and 2 get 3, 103 and 203 in turn.
                    rgb(i).Text = PickRgb.Split(","c)(i)
                Next
                buttons.First(Function(b) b.Text = "OK").PerformClick()
            Else
                ' The text comes from the private msgbox_text field, so a box titled Error adds
                ' "Error: " followed by its message.
                Seen.Add(d.Text & ": " & d.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d))
                d.Close()
            End If
        Next
    End Sub

    Private Shared Function Box(f As Form1, name As String) As Control
        ' Find searches nested containers too; Single fails the test if a name is missing or
        ' repeated.
        Return f.Controls.Find(name, True).Single()
    End Function

    ' A tag whose byte n holds n Mod 256, so its 56 colour bytes all differ.
    Private Shared Function NewTag() As String
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".unhi")
        ' The 800 bytes reach past the last colour byte, 780 + 3 = 783; byte 589, for example,
        ' holds 589 Mod 256 = 77.
        IO.File.WriteAllBytes(file, Enumerable.Range(0, 800).Select(Function(n) CByte(n Mod 256)).ToArray())
        Return file
    End Function

    Private Shared Sub Open(f As Form1, file As String)
        ' OpenFile is set only for the length of the click, because the Timer answers the dialog
        ' while PerformClick is still running.
        OpenFile = file
        f.OpenunhiTagToolStripMenuItem.PerformClick()
        OpenFile = Nothing
    End Sub

    Private Shared Function Shown(f As Form1, row As Integer) As Color
        ' For tSB reading b=192, g=193, r=194 and a=195, this gives ARGB (195, 194, 193, 192);
        ' rows from index 2 on ignore their alpha box and are opaque.
        Dim v = Bgra.Select(Function(c) CInt(Box(f, Rows(row).Box & c).Text)).ToArray()
        Return Color.FromArgb(If(row < 2, v(3), 255), v(2), v(1), v(0))
    End Function

    <Fact>
    Sub StartShowsTheEditorWithItsMenusToolbarAndArt()
        Run(Sub(f)
                Assert.Equal("UNHI editor", f.Text)
                Assert.Equal({"File", "Options", "Help"}, f.MainMenuStrip.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                Assert.Equal({"Open tag", "Save tag", "Preview colors"}, f.ToolStrip1.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
                Assert.All(f.ToolStrip1.Items.Cast(Of ToolStripItem)(), Sub(i) Assert.NotNull(i.Image))
                Assert.NotNull(f.Icon)
            End Sub)
    End Sub

    <Fact>
    Sub HowToUseShowsTheHelpWindow()
        Run(Sub(f)
                f.HowToUseToolStripMenuItem.PerformClick()
                ' The window is looked up after the click returns, which works only if it is
                ' modeless, because the Timer would close a modal one as a message box.
                Dim help = Application.OpenForms.Cast(Of Form)().Single(Function(w) w.Text = "How to use")
                Dim text = help.Controls.OfType(Of TextBox)().Single().Text
                Assert.Contains("File > Open *.unhi tag", text)
                Assert.Contains("File > Save changes", text)
                ' Run disposes only the main form, so the help window is disposed here.
                help.Dispose()
            End Sub)
    End Sub

    <Fact>
    Sub ExitClosesTheEditor()
        Run(Sub(f)
                ' Exit must dispose the form before PerformClick returns.
                f.ExitToolStripMenuItem.PerformClick()
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Sub OpenFillsEveryBoxFromItsByteAndPreviewsTheColours()
        Dim tag = NewTag()
        Run(Sub(f)
                Open(f, tag)
                Assert.Equal("UNHI editor - " & Path.GetFileName(tag), f.Text)
                ' Each box must show its own byte, so tHPYg, at 588 + 1 = 589, shows 77, and each
                ' preview must match the colour that Shown rebuilds.
                For row = 0 To 13
                    For i = 0 To 3
                        Assert.Equal(CStr((Rows(row).Offset + i) Mod 256), Box(f, Rows(row).Box & Bgra(i)).Text)
                    Next
                    Assert.Equal(Shown(f, row), Box(f, Rows(row).Pb).BackColor)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub CancelledOrTooShortOpenKeepsTheOpenedTagForTheToolbarSave()
        Dim tag = NewTag()
        Dim tooShort = NewTag()
        ' Cutting the file to 783 bytes leaves it one byte short of holding index 783, the last
        ' colour byte.
        File.WriteAllBytes(tooShort, File.ReadAllBytes(tooShort).Take(783).ToArray())
        Run(Sub(f)
                OpenFile = tag
                ' The toolbar's first button opens a tag the same way as the menu item.
                f.ToolStripButton1.PerformClick()
                OpenFile = Nothing
                ' Byte 194 is tSB's red, at 192 + 2.
                f.tSBr.Text = "7"
                ' OpenFile is Nothing here, so this open is cancelled.
                f.OpenunhiTagToolStripMenuItem.PerformClick()
                ' The short file must be refused with an error, leaving the earlier tag's name and
                ' the typed 7 in place.
                Open(f, tooShort)
                Assert.Equal("UNHI editor - " & Path.GetFileName(tag), f.Text)
                Assert.Equal("7", f.tSBr.Text)
                ' The toolbar's third button saves, and it must save to the first tag.
                f.ToolStripButton3.PerformClick()
            End Sub)
        ' Byte 194 must now hold 7 in the first tag, while the short file still has its 783 bytes,
        ' so nothing was written to it.
        Assert.Equal(7, File.ReadAllBytes(tag)(194))
        Assert.Equal(783, File.ReadAllBytes(tooShort).Length)
        ' Only the two message boxes are recorded, in order; the cancelled open adds nothing.
        Assert.Equal({"Error: '" & Path.GetFileName(tooShort) & "' is too short to be a UNHI tag",
                      "UNHI editor: Save of '" & Path.GetFileName(tag) & "' completed"}, Seen)
    End Sub

    <Fact>
    Sub SaveWritesOnlyTheColourBytesInPlace()
        Dim tag = NewTag()
        Dim before = File.ReadAllBytes(tag)
        Run(Sub(f)
                Open(f, tag)
                f.tSBr.Text = "1"
                f.tHPYg.Text = "2"
                f.tMS1fa.Text = "3"
                f.SaveCurrentTagToolStripMenuItem.PerformClick()
            End Sub)
        ' Each edited box maps to one byte: tSBr is 192+2=194, tHPYg is 588+1=589 and tMS1fa is
        ' 780+3=783; every other byte must stay as it was read.
        before(194) = 1 : before(589) = 2 : before(783) = 3
        Assert.Equal(before, File.ReadAllBytes(tag))
        Assert.Equal({"UNHI editor: Save of '" & Path.GetFileName(tag) & "' completed"}, Seen)
    End Sub

    <Fact>
    Sub SaveReportsAMissingTagOrABadValueAndKeepsTheByte()
        ' The save error is this prefix and a line break, followed by the exception's own message.
        Const Failed = "Error: Make sure a tag is loaded and all values are numbers between zero and 255." & vbCrLf
        ' With no tag opened, saving fails with the framework's ArgumentNullException for "path".
        Run(Sub(f) f.SaveCurrentTagToolStripMenuItem.PerformClick())
        Assert.Equal({Failed & New ArgumentNullException("path").Message}, Seen)

        Dim tag = NewTag()
        Dim before = File.ReadAllBytes(tag)
        Run(Sub(f)
                Open(f, tag)
                ' 256 does not fit in a byte, so converting it throws OverflowException.
                f.tHPXr.Text = "256"
                f.SaveCurrentTagToolStripMenuItem.PerformClick()
            End Sub)
        ' Save refreshes the previews first, so the preview error comes before the save error, and
        ' the file must stay byte for byte as it was.
        Assert.Equal({"Error generating color previews: Make sure all of you values are valid numbers between zero and 255.",
                      Failed & New OverflowException().Message}, Seen)
        Assert.Equal(before, File.ReadAllBytes(tag))
    End Sub

    <Fact>
    Sub PreviewShowsTypedValuesAndStopsAtTheFirstBadRow()
        Run(Sub(f)
                For row = 0 To 13
                    For i = 0 To 3
                        ' Row r gets blue 16r, green 16r+1, red 16r+2 and alpha 16r+3, so the
                        ' largest value is 13*16+3 = 211.
                        Box(f, Rows(row).Box & Bgra(i)).Text = CStr(row * 16 + i)
                    Next
                Next
                f.RefreshColorsToolStripMenuItem.PerformClick()
                Dim colours = Enumerable.Range(0, 14).Select(Function(row) Shown(f, row)).ToArray()
                Assert.Equal(colours, Rows.Select(Function(r) Box(f, r.Pb).BackColor))

                For row = 0 To 13
                    ' Row 6, tHPm, gets 256, which is out of range.
                    Box(f, Rows(row).Box & "b").Text = If(row = 6, "256", "250")
                Next
                f.ToolStripButton2.PerformClick()
                For row = 0 To 13
                    ' Rows 0 to 5 show the new blue of 250; row 6 and later keep their earlier
                    ' colour, because the preview stops at the first bad row.
                    Assert.Equal(If(row < 6, 250, colours(row).B), Box(f, Rows(row).Pb).BackColor.B)
                Next
            End Sub)
        ' One error box is expected, from the bad preview run, and none from the good one.
        Assert.Equal({"Error generating color previews: Make sure all of you values are valid numbers between zero and 255."}, Seen)
    End Sub

    <Fact>
    Sub EachColourBoxPicksIntoItsOwnRow()
        Run(Sub(f)
                For row = 0 To 13
                    PickRgb = $"{row},{row + 100},{row + 200}"
                    ' OnClick is protected, so it is invoked by reflection to click the picture
                    ' box as a user would.
                    GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box(f, Rows(row).Pb), {EventArgs.Empty})
                    Dim boxes = Rows(row).Box
                    ' A pick fills the boxes in b, g, r, a order and always sets alpha to 255.
                    Assert.Equal({CStr(row + 200), CStr(row + 100), CStr(row), "255"}, Bgra.Select(Function(c) Box(f, boxes & c).Text))
                    Assert.Equal(Color.FromArgb(row, row + 100, row + 200).ToArgb(), Box(f, Rows(row).Pb).BackColor.ToArgb())
                Next
                PickRgb = Nothing
                ' With PickRgb Nothing the dialog is cancelled, so row 0 keeps 0,100,200 from the
                ' loop's first pick.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.pbSB, {EventArgs.Empty})
                Assert.Equal({"200", "100", "0", "255"}, Bgra.Select(Function(c) Box(f, "tSB" & c).Text))
                Assert.Equal(Color.FromArgb(0, 100, 200).ToArgb(), f.pbSB.BackColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Sub AboutShowsItsBox()
        Run(Sub(f) f.AboutToolStripMenuItem.PerformClick())
        ' Only the title before the first colon is checked.
        Assert.Equal("About UNHI Editor", Seen.Single().Split(":"c)(0))
    End Sub
End Class
