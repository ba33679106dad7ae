' Edits fourteen colours stored at fixed byte offsets in a tag file. Opening copies 56 bytes into
' text boxes, which are the only working copy while editing, and saving writes them back into a
' copy of the file's bytes. Each colour takes four consecutive bytes stored as blue, green, red,
' alpha, and has a preview box drawn from its row of boxes. Clicking a preview runs PickColor,
' which fills shared fields that the handler then copies into its row. Save runs the preview
' refresh first and needs path, set by opening a tag. Toolbar buttons route to the menu handlers
' through PerformClick, so both share one code path.
Imports System.Drawing.Imaging
Imports System
Imports System.IO
Imports Microsoft.VisualBasic

''' <summary>
''' No parsed model of the tag is kept: between open and save the colour values live only as text in
''' the boxes, so anything typed there is what save converts and writes.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' path is the file that save writes to and tagName is its file name for messages. a, r, g and b hold
    ''' the last colour from PickColor as text, ready to copy into a row's boxes.
    ''' </summary>
    Public path, a, r, g, b, tagName As String
    ''' <summary>
    ''' Holds the whole colour from the last confirmed pick, so a clicked preview takes the colour
    ''' directly rather than rebuilding it from the text fields.
    ''' </summary>
    Public pickedColor As Color

    ''' <summary>
    ''' Loads the 56 colour bytes of the chosen tag into the text boxes, then redraws every preview.
    ''' A file too short to hold them all is refused before the title, tagName, path or any box changes.
    ''' </summary>
    Private Sub OpenunhiTagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenunhiTagToolStripMenuItem.Click
        Dim openDialog As New OpenFileDialog
        Dim oname As String
        Dim tagFile As System.IO.FileInfo
        ' Both filter entries lead to the same reads, so a meta file is decoded with the same
        ' fixed offsets as a plain tag.
        openDialog.Filter = "Unit HUD Interface tags (*.unhi)|*.unhi|UNHI Meta files (*.unhi.meta)|*.unhi.meta"
        openDialog.Title = "Open tag"
        ' Cancelling leaves path, tagName and all boxes as they were, so a later save still targets the
        ' previous tag.
        If openDialog.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        tagFile = New FileInfo(openDialog.FileName)
        oname = tagFile.Name
        ' 784 is the highest offset read (783) plus one. A 783-byte file is refused here, because
        ' ReadByte at 783 would return -1 and that would become the text "-1" in a box.
        If tagFile.Length < 784 Then
            MsgBox("'" + oname + "' is too short to be a UNHI tag", , "Error")
            Exit Sub
        End If
        ' The title, tagName and path change only after the size check passes and before any byte
        ' is read.
        Me.Text = "UNHI editor - " + oname
        tagName = oname
        path = openDialog.FileName
        ' The stream is opened read-only and closed by Using before the previews are built. Each
        ' Seek is absolute from the start, so no read depends on where the previous one left the
        ' position.
        Using NewFs1 As New FileStream(path, FileMode.Open, FileAccess.Read)
            Dim offset As Integer
            ' The first colour spans 192 to 195, and every four-byte group below follows the same
            ' blue, green, red, alpha order. ReadByte returns an Integer that becomes decimal
            ' text, so a byte of 200 shows as "200".
            offset = 192
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSBb.Text = NewFs1.ReadByte
            offset = 193
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSBg.Text = NewFs1.ReadByte
            offset = 194
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSBr.Text = NewFs1.ReadByte
            offset = 195
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSBa.Text = NewFs1.ReadByte
            offset = 196
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSFb.Text = NewFs1.ReadByte
            offset = 197
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSFg.Text = NewFs1.ReadByte
            offset = 198
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSFr.Text = NewFs1.ReadByte
            offset = 199
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSFa.Text = NewFs1.ReadByte

            ' Bytes 200 to 295 are never read or written; save keeps them as they are in the file.
            offset = 296
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSMb.Text = NewFs1.ReadByte
            offset = 297
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSMg.Text = NewFs1.ReadByte
            offset = 298
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSMr.Text = NewFs1.ReadByte
            offset = 299
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSMa.Text = NewFs1.ReadByte

            ' 296 to 307 hold three colours back to back, each four bytes with no gap between
            ' them.
            offset = 300
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPMb.Text = NewFs1.ReadByte
            offset = 301
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPMg.Text = NewFs1.ReadByte
            offset = 302
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPMr.Text = NewFs1.ReadByte
            offset = 303
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPMa.Text = NewFs1.ReadByte

            offset = 304
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPFb.Text = NewFs1.ReadByte
            offset = 305
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPFg.Text = NewFs1.ReadByte
            offset = 306
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPFr.Text = NewFs1.ReadByte
            offset = 307
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPFa.Text = NewFs1.ReadByte

            ' A single colour sits at 328 to 331, apart from the run above it.
            offset = 328
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPDb.Text = NewFs1.ReadByte
            offset = 329
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPDg.Text = NewFs1.ReadByte
            offset = 330
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPDr.Text = NewFs1.ReadByte
            offset = 331
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tSPDa.Text = NewFs1.ReadByte

            ' 536 to 547 hold three adjacent colours: 536 for the HPm row, 540 for HPX and 544 for
            ' HPF.
            offset = 536
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPmb.Text = NewFs1.ReadByte
            offset = 537
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPmg.Text = NewFs1.ReadByte
            offset = 538
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPmr.Text = NewFs1.ReadByte
            offset = 539
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPma.Text = NewFs1.ReadByte

            offset = 540
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPXb.Text = NewFs1.ReadByte
            offset = 541
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPXg.Text = NewFs1.ReadByte
            offset = 542
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPXr.Text = NewFs1.ReadByte
            offset = 543
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPXa.Text = NewFs1.ReadByte

            ' The 588 group is read before the 544 group. Since every Seek is absolute, this order
            ' has no effect; only the pairing of offset and box matters, and save must use the
            ' same pairs.
            offset = 588
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPYb.Text = NewFs1.ReadByte
            offset = 589
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPYg.Text = NewFs1.ReadByte
            offset = 590
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPYr.Text = NewFs1.ReadByte
            offset = 591
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPYa.Text = NewFs1.ReadByte

            offset = 544
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPFb.Text = NewFs1.ReadByte
            offset = 545
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPFg.Text = NewFs1.ReadByte
            offset = 546
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPFr.Text = NewFs1.ReadByte
            offset = 547
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tHPFa.Text = NewFs1.ReadByte

            ' 672 to 679 hold a background colour and a foreground colour back to back, as at 192
            ' to 199.
            offset = 672
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSBb.Text = NewFs1.ReadByte
            offset = 673
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSBg.Text = NewFs1.ReadByte
            offset = 674
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSBr.Text = NewFs1.ReadByte
            offset = 675
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSBa.Text = NewFs1.ReadByte
            offset = 676
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSFb.Text = NewFs1.ReadByte
            offset = 677
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSFg.Text = NewFs1.ReadByte
            offset = 678
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSFr.Text = NewFs1.ReadByte
            offset = 679
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMSFa.Text = NewFs1.ReadByte
            ' 776 to 783 are the last eight bytes read, so this group is what sets the 784-byte
            ' minimum.
            offset = 776
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1b.Text = NewFs1.ReadByte
            offset = 777
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1g.Text = NewFs1.ReadByte
            offset = 778
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1r.Text = NewFs1.ReadByte
            offset = 779
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1a.Text = NewFs1.ReadByte
            offset = 780
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1fb.Text = NewFs1.ReadByte
            offset = 781
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1fg.Text = NewFs1.ReadByte
            offset = 782
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1fr.Text = NewFs1.ReadByte
            offset = 783
            NewFs1.Seek(offset, SeekOrigin.Begin)
            tMS1fa.Text = NewFs1.ReadByte

        End Using

        ' Every box now holds decimal text from 0 to 255 written by the reads above, so these
        ' implicit String to Integer conversions succeed without a Try. Only the first two rows
        ' pass alpha. The three-argument form gives alpha 255, so for example tSMa set to "0"
        ' still draws an opaque preview.
        pbSB.BackColor = Color.FromArgb(tSBa.Text, tSBr.Text, tSBg.Text, tSBb.Text)
        pbSF.BackColor = Color.FromArgb(tSFa.Text, tSFr.Text, tSFg.Text, tSFb.Text)
        pbSM.BackColor = Color.FromArgb(tSMr.Text, tSMg.Text, tSMb.Text)
        pbSPM.BackColor = Color.FromArgb(tSPMr.Text, tSPMg.Text, tSPMb.Text)
        pbSPF.BackColor = Color.FromArgb(tSPFr.Text, tSPFg.Text, tSPFb.Text)
        pbSPD.BackColor = Color.FromArgb(tSPDr.Text, tSPDg.Text, tSPDb.Text)
        pbHPm.BackColor = Color.FromArgb(tHPmr.Text, tHPmg.Text, tHPmb.Text)
        pbHPX.BackColor = Color.FromArgb(tHPXr.Text, tHPXg.Text, tHPXb.Text)
        pbHPY.BackColor = Color.FromArgb(tHPYr.Text, tHPYg.Text, tHPYb.Text)
        pbHPF.BackColor = Color.FromArgb(tHPFr.Text, tHPFg.Text, tHPFb.Text)
        pbMSB2.BackColor = Color.FromArgb(tMSBr.Text, tMSBg.Text, tMSBb.Text)
        pbMSF2.BackColor = Color.FromArgb(tMSFr.Text, tMSFg.Text, tMSFb.Text)
        pbMS2.BackColor = Color.FromArgb(tMS1r.Text, tMS1g.Text, tMS1b.Text)
        pbMS2f.BackColor = Color.FromArgb(tMS1fr.Text, tMS1fg.Text, tMS1fb.Text)
    End Sub

    ''' <summary>
    ''' Opens a tag through the menu handler, so the button and the menu share one code path.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        OpenunhiTagToolStripMenuItem.PerformClick()
    End Sub

    Private Sub RefreshColorsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshColorsToolStripMenuItem.Click
        ' Each box's text is converted to Integer by implicit conversion. "abc" fails that
        ' conversion, while "300" converts but FromArgb rejects it. Either way the exception lands
        ' in the Catch.
        Try
            ' Assignments run in order, so previews above a failing row have already changed when
            ' the error message appears. The alpha boxes of the three-argument rows are never
            ' checked here.
            pbSB.BackColor = Color.FromArgb(tSBa.Text, tSBr.Text, tSBg.Text, tSBb.Text)
            pbSF.BackColor = Color.FromArgb(tSFa.Text, tSFr.Text, tSFg.Text, tSFb.Text)
            pbSM.BackColor = Color.FromArgb(tSMr.Text, tSMg.Text, tSMb.Text)
            pbSPM.BackColor = Color.FromArgb(tSPMr.Text, tSPMg.Text, tSPMb.Text)
            pbSPF.BackColor = Color.FromArgb(tSPFr.Text, tSPFg.Text, tSPFb.Text)
            pbSPD.BackColor = Color.FromArgb(tSPDr.Text, tSPDg.Text, tSPDb.Text)
            pbHPm.BackColor = Color.FromArgb(tHPmr.Text, tHPmg.Text, tHPmb.Text)
            pbHPX.BackColor = Color.FromArgb(tHPXr.Text, tHPXg.Text, tHPXb.Text)
            pbHPY.BackColor = Color.FromArgb(tHPYr.Text, tHPYg.Text, tHPYb.Text)
            pbHPF.BackColor = Color.FromArgb(tHPFr.Text, tHPFg.Text, tHPFb.Text)
            pbMSB2.BackColor = Color.FromArgb(tMSBr.Text, tMSBg.Text, tMSBb.Text)
            pbMSF2.BackColor = Color.FromArgb(tMSFr.Text, tMSFg.Text, tMSFb.Text)
            pbMS2.BackColor = Color.FromArgb(tMS1r.Text, tMS1g.Text, tMS1b.Text)
            pbMS2f.BackColor = Color.FromArgb(tMS1fr.Text, tMS1fg.Text, tMS1fb.Text)
        Catch ex As Exception
            MsgBox("Make sure all of you values are valid numbers between zero and 255.", , "Error generating color previews")

        End Try

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        ' The toolbar refresh runs the same handler as the menu item.
        RefreshColorsToolStripMenuItem.PerformClick()
    End Sub

    Private Sub SaveCurrentTagToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCurrentTagToolStripMenuItem.Click
        Try
            ' The tag at path is read whole and written back only once all 56 colour bytes below
            ' are set, so it keeps its length and every other byte, and a bad value leaves it as it was.
            Using fs As New MemoryStream(File.ReadAllBytes(path))
                ' A bad box makes this refresh show its own message and then return normally. The
                ' writes below then fail on the same value, so the user sees two messages. A value
                ' such as "300" in tSMa passes this refresh, because it is not used, and fails
                ' only at its write.
                RefreshColorsToolStripMenuItem.PerformClick()
                ' The MemoryStream wraps the file's array and cannot grow. A file shorter than 784
                ' bytes therefore makes a WriteByte throw instead of extending the data, and the
                ' Catch is reached before anything is written to disk.
                Dim offset As Integer

                ' Bytes are set one at a time in this order.
                offset = 192
                fs.Seek(offset, SeekOrigin.Begin)
                ' CInt rounds text to the nearest Integer, halves to even, so "12.5" gives 12 and
                ' "13.5" gives 14. Passing the Integer to WriteByte narrows it to Byte, so -1 or
                ' 256 throw OverflowException here.
                fs.WriteByte(CInt(tSBb.Text))
                offset = 193
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSBg.Text))
                offset = 194
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSBr.Text))
                offset = 195
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSBa.Text))
                offset = 196
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSFb.Text))
                offset = 197
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSFg.Text))
                offset = 198
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSFr.Text))
                offset = 199
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSFa.Text))

                ' Each write uses the same offset as the matching read in the open handler;
                ' changing one side without the other would mix up colours.
                offset = 296
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSMb.Text))
                offset = 297
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSMg.Text))
                offset = 298
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSMr.Text))
                offset = 299
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSMa.Text))

                offset = 300
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPMb.Text))
                offset = 301
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPMg.Text))
                offset = 302
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPMr.Text))
                offset = 303
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPMa.Text))

                offset = 304
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPFb.Text))
                offset = 305
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPFg.Text))
                offset = 306
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPFr.Text))
                offset = 307
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPFa.Text))

                offset = 328
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPDb.Text))
                offset = 329
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPDg.Text))
                offset = 330
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPDr.Text))
                offset = 331
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tSPDa.Text))

                offset = 536
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPmb.Text))
                offset = 537
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPmg.Text))
                offset = 538
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPmr.Text))
                offset = 539
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPma.Text))

                offset = 540
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPXb.Text))
                offset = 541
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPXg.Text))
                offset = 542
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPXr.Text))
                offset = 543
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPXa.Text))

                ' Written in the same order as it is read, before the 544 group. Absolute seeks
                ' make that order harmless.
                offset = 588
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPYb.Text))
                offset = 589
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPYg.Text))
                offset = 590
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPYr.Text))
                offset = 591
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPYa.Text))

                offset = 544
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPFb.Text))
                offset = 545
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPFg.Text))
                offset = 546
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPFr.Text))
                offset = 547
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tHPFa.Text))

                offset = 672
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSBb.Text))
                offset = 673
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSBg.Text))
                offset = 674
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSBr.Text))
                offset = 675
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSBa.Text))
                offset = 676
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSFb.Text))
                offset = 677
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSFg.Text))
                offset = 678
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSFr.Text))
                offset = 679
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMSFa.Text))

                ' 783, the last offset in this block, is the highest one written, and it must fall
                ' inside the array read from path.
                offset = 776
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1b.Text))
                offset = 777
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1g.Text))
                offset = 778
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1r.Text))
                offset = 779
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1a.Text))
                offset = 780
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1fb.Text))
                offset = 781
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1fg.Text))
                offset = 782
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1fr.Text))
                offset = 783
                fs.Seek(offset, SeekOrigin.Begin)
                fs.WriteByte(CInt(tMS1fa.Text))
                ' ToArray copies the whole array, including every byte not touched above.
                ' WriteAllBytes then replaces the file at path with data of the same length.
                File.WriteAllBytes(path, fs.ToArray())
            End Using

            ' Reached only if all 56 writes succeeded. tagName is the name from the last open, not
            ' re-read from path.
            MsgBox("Save of '" + tagName + "' completed", MsgBoxStyle.OkOnly, "UNHI editor")
        Catch ex As Exception
            ' An unset path makes File.ReadAllBytes throw for its null argument, which is why the
            ' message first asks for a loaded tag. ex.Message adds the specific cause.
            MsgBox("Make sure a tag is loaded and all values are numbers between zero and 255." + vbCrLf + ex.Message, , "Error")
        End Try

    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' Saves through the menu handler, so the button and the menu behave alike.
        SaveCurrentTagToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SaveTagAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim savea As New FolderBrowserDialog
        If savea.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' path stays replaced after this call, so every later save targets the new location until
        ' another tag is opened. SelectedPath and tagName are joined as plain strings.
        path = savea.SelectedPath + tagName
        ' The save reads its starting bytes from the new path and writes the result back there.
        SaveCurrentTagToolStripMenuItem.PerformClick()

    End Sub


    ''' <summary>
    ''' Each preview box follows the same pattern: pick a colour, then copy the shared fields into
    ''' its own row's boxes. A cancelled pick leaves the row as it was. The boxes are what gets
    ''' saved, not the preview colour.
    ''' </summary>
    Private Sub pbSB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSB.Click
        ' This row's four boxes map to file offsets 192 to 195. Its preview uses alpha both here
        ' and in the refresh.
        If Not PickColor() Then Exit Sub
        pbSB.BackColor = pickedColor
        tSBa.Text = a
        tSBr.Text = r
        tSBg.Text = g
        tSBb.Text = b
    End Sub

    ''' <summary>
    ''' Shows the colour dialog and stores the choice in pickedColor and in a, r, g, b as text. These fields
    ''' are set only when the dialog returns OK, and only then does it return True.
    ''' </summary>
    Function PickColor() As Boolean
        With ColorDialog1
            ' Assigning to the function's own name sets the return value, and that same name is
            ' then tested as a Boolean.
            PickColor = .ShowDialog() = Windows.Forms.DialogResult.OK
            If PickColor Then
                pickedColor = .Color
                ' Each Byte channel converts to decimal text, for example 255 becomes "255". This
                ' is the same form the open handler writes, so save reads it the same way.
                a = .Color.A
                r = .Color.R
                g = .Color.G
                b = .Color.B
            End If
        End With
    End Function

    Private Sub pbSF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSF.Click
        ' This row maps to offsets 196 to 199 and, like pbSB, keeps alpha in its preview during
        ' refresh.
        If Not PickColor() Then Exit Sub
        pbSF.BackColor = pickedColor
        tSFa.Text = a
        tSFr.Text = r
        tSFg.Text = g
        tSFb.Text = b
    End Sub

    Private Sub pbSM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSM.Click
        If Not PickColor() Then Exit Sub
        ' This row maps to 296 to 299. The preview takes pickedColor with its alpha, but a later
        ' refresh redraws it opaque from the red, green and blue boxes alone.
        pbSM.BackColor = pickedColor
        tSMa.Text = a
        tSMr.Text = r
        tSMg.Text = g
        tSMb.Text = b
    End Sub

    Private Sub pbSPM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSPM.Click
        ' This row maps to offsets 300 to 303.
        If Not PickColor() Then Exit Sub
        pbSPM.BackColor = pickedColor
        tSPMa.Text = a
        tSPMr.Text = r
        tSPMg.Text = g
        tSPMb.Text = b
    End Sub

    Private Sub pbSPF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSPF.Click
        ' This row maps to offsets 304 to 307.
        If Not PickColor() Then Exit Sub
        pbSPF.BackColor = pickedColor
        tSPFa.Text = a
        tSPFr.Text = r
        tSPFg.Text = g
        tSPFb.Text = b
    End Sub

    Private Sub pbSPD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSPD.Click
        ' This row maps to offsets 328 to 331.
        If Not PickColor() Then Exit Sub
        pbSPD.BackColor = pickedColor
        tSPDa.Text = a
        tSPDr.Text = r
        tSPDg.Text = g
        tSPDb.Text = b
    End Sub

    Private Sub pbHPm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHPm.Click
        ' This row maps to offsets 536 to 539.
        If Not PickColor() Then Exit Sub
        pbHPm.BackColor = pickedColor
        tHPma.Text = a
        tHPmr.Text = r
        tHPmg.Text = g
        tHPmb.Text = b
    End Sub

    Private Sub pbHPY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHPY.Click
        ' This row maps to offsets 588 to 591, away from the other rows beginning HP.
        If Not PickColor() Then Exit Sub
        pbHPY.BackColor = pickedColor
        tHPYa.Text = a
        tHPYr.Text = r
        tHPYg.Text = g
        tHPYb.Text = b
    End Sub

    Private Sub pbHPX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHPX.Click
        ' This row maps to offsets 540 to 543.
        If Not PickColor() Then Exit Sub
        pbHPX.BackColor = pickedColor
        tHPXa.Text = a
        tHPXr.Text = r
        tHPXg.Text = g
        tHPXb.Text = b
    End Sub

    Private Sub pbHPF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHPF.Click
        ' This row maps to offsets 544 to 547.
        If Not PickColor() Then Exit Sub
        pbHPF.BackColor = pickedColor
        tHPFa.Text = a
        tHPFr.Text = r
        tHPFg.Text = g
        tHPFb.Text = b
    End Sub

    Private Sub pbMSB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMSB2.Click
        ' This row maps to offsets 672 to 675.
        If Not PickColor() Then Exit Sub
        pbMSB2.BackColor = pickedColor
        tMSBa.Text = a
        tMSBr.Text = r
        tMSBg.Text = g
        tMSBb.Text = b
    End Sub

    Private Sub pbMSF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMSF2.Click
        ' This row maps to offsets 676 to 679.
        If Not PickColor() Then Exit Sub
        pbMSF2.BackColor = pickedColor
        tMSFa.Text = a
        tMSFr.Text = r
        tMSFg.Text = g
        tMSFb.Text = b
    End Sub

    Private Sub pbMS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMS2.Click
        ' The preview name ends in 2, but its boxes begin tMS1 and map to offsets 776 to 779.
        If Not PickColor() Then Exit Sub
        pbMS2.BackColor = pickedColor
        tMS1a.Text = a
        tMS1r.Text = r
        tMS1g.Text = g
        tMS1b.Text = b
    End Sub

    Private Sub pbMS2f_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMS2f.Click
        ' This row maps to offsets 780 to 783, the last four bytes the tag is required to hold.
        If Not PickColor() Then Exit Sub
        pbMS2f.BackColor = pickedColor
        tMS1fa.Text = a
        tMS1fr.Text = r
        tMS1fg.Text = g
        tMS1fb.Text = b
    End Sub

    Private Sub HowToUseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseToolStripMenuItem.Click

        ' Uses the Visual Basic default form instance, shown modelessly, so the editor stays
        ' usable while help is open.
        frmHelp.Show()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        MsgBox("Made by Jordan K. a.k.a. Falconer", MsgBoxStyle.Information, "About UNHI Editor")
    End Sub
End Class
