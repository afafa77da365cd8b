Imports System.IO
Imports RandomGenerator

Public Class RNDTests

    ''' <summary>
    ''' Shows the form before returning it so the tests can work its controls and click its buttons,
    ''' and each caller disposes it through Using.
    ''' </summary>
    Private Shared Function ShowForm() As RND
        Dim f As New RND
        f.Show()
        Return f
    End Function

    ''' <summary>Presses the Open or Save dialog's own OK or Cancel button once it is up; on OK the job reads the FileName the test set.</summary>
    Private Shared Sub CloseDialogSoon(f As RND, result As DialogResult)
        ' The timer is armed before the button click that opens the dialog, so it can fire while
        ' the click is still waiting on the dialog. Each tick scans every open form other than the
        ' main one and presses its default or cancel button.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot of the open forms, because pressing a
                               ' button can close a form and change the collection while the loop
                               ' runs.
                               For Each other As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If other IsNot f Then
                                       t.Stop()
                                       Dim button = If(result = DialogResult.OK, other.AcceptButton, other.CancelButton)
                                       button.PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Public Sub AddPutsOneCodeInTheList()
        Using f = ShowForm()
            f.tbValue.Text = "7"
            f.btnAdd.PerformClick()
            f.btnAdd.PerformClick()

            ' The second click comes after the text box was cleared, so the count stays at one.
            Assert.Equal(1, f.lbResult.Items.Count)
            ' An item reads like "0007: 12; Group 1", so splitting on colon and semicolon gives
            ' the padded code, the number with a leading space (CInt accepts it), and " Group n".
            Dim parts = f.lbResult.Items(0).ToString().Split(":"c, ";"c)
            Assert.Equal("0007", parts(0))
            Assert.InRange(CInt(parts(1)), 0, 50)
            Assert.Matches("^ Group [12]$", parts(2))
            Assert.Equal("", f.tbValue.Text)

            f.nRangeFrom.Value = 60
            f.tbValue.Text = "8"
            f.btnAdd.PerformClick()
            ' With nRangeFrom at 60, the second number is expected to fall between 50 and 60.
            Assert.InRange(CInt(f.lbResult.Items(1).ToString().Split(":"c, ";"c)(1)), 50, 60)
        End Using
    End Sub

    <Fact>
    Public Sub DivideBySplitsAtTheMidpointOrByEvenOdd()
        Using f = ShowForm()
            ' By default 25 falls in Group 1 and 26 in Group 2, so the split lies between them; in
            ' even/odd mode even numbers go to Group 2 and odd ones to Group 1.
            Assert.Equal("Group 1", f.GetGroup(25))
            Assert.Equal("Group 2", f.GetGroup(26))
            f.rbEvenOdd.Checked = True
            Assert.Equal("Group 2", f.GetGroup(24))
            Assert.Equal("Group 1", f.GetGroup(27))
        End Using
    End Sub

    <Fact>
    Public Sub ModeEnablesOnePanel()
        Using f = ShowForm()
            ' Checking one option button clears the other, and each change enables one panel and
            ' disables the other.
            f.rbFile.Checked = True
            Assert.True(f.pFile.Enabled)
            Assert.False(f.pSingle.Enabled)
            f.rbSingle.Checked = True
            Assert.False(f.pFile.Enabled)
            Assert.True(f.pSingle.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFileAddsEachCodeInOrder()
        Dim path = IO.Path.GetTempFileName()
        ' The blank line and "abc" are expected to be skipped, while 12 and 3 become 0012 and 0003
        ' in file order.
        File.WriteAllLines(path, {"12", "", "abc", "3"})
        Using f = ShowForm()
            f.rbFile.Checked = True
            f.ofdTXTFile.FileName = path
            CloseDialogSoon(f, DialogResult.Cancel)
            f.btnLoad.PerformClick()
            ' Cancel loads nothing.
            Assert.Empty(f.lbResult.Items)

            f.ofdTXTFile.FileName = path
            CloseDialogSoon(f, DialogResult.OK)
            f.btnLoad.PerformClick()

            Assert.Equal(2, f.lbResult.Items.Count)
            Assert.StartsWith("0012: ", f.lbResult.Items(0).ToString())
            Assert.StartsWith("0003: ", f.lbResult.Items(1).ToString())
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ExportWritesTheListAndAppends()
        ' A fresh file name that does not exist yet, so checking that it still doesn't exist shows
        ' a cancelled export writes nothing.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Using f = ShowForm()
            f.lbResult.Items.AddRange({"0001: 4; Group 1", "0002: 40; Group 2"})
            f.sfdSaveResult.FileName = path
            CloseDialogSoon(f, DialogResult.Cancel)
            f.bExport.PerformClick()
            Assert.False(File.Exists(path))

            f.sfdSaveResult.FileName = path
            CloseDialogSoon(f, DialogResult.OK)
            f.bExport.PerformClick()
            Assert.Equal({"0001: 4; Group 1", "0002: 40; Group 2"}, File.ReadAllLines(path))

            f.sfdSaveResult.FileName = path
            CloseDialogSoon(f, DialogResult.OK)
            f.bExport.PerformClick()
            ' The second export appends the same two lines instead of overwriting them, so the
            ' file ends with 2 + 2 = 4 lines.
            Assert.Equal(4, File.ReadAllLines(path).Length)
        End Using
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheList()
        Using f = ShowForm()
            f.lbResult.Items.Add("0001: 4; Group 1")
            f.bClear.PerformClick()
            Assert.Empty(f.lbResult.Items)
        End Using
    End Sub

End Class
