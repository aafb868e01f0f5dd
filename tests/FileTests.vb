''' <summary>Opening, showing and writing the tweaked file through Main's own handlers.</summary>
<Collection("Window")>
Public Class FileTests

    <Fact>
    Public Sub StartShowsTheFileValuesAndReadShowsItsNewOnes()
        ' Bytes 6155775 and 6155776 are adjacent, so a single byte value sits right before a
        ' four-byte float, and the two must be read without overlap.
        Dim path As String = MakeFile(At(6155776, 1.1F), At(6155775, CByte(7)), At(6035032, CByte(5)), At(6035061, CByte(3)), At(6036920, 1.2F))
        Run(Sub()
                Using window As Main = Start(path)
                    Assert.Equal("1.1", window.FirstGroupTextBox16.Text)
                    Assert.Equal("7", window.FirstGroupTextBox15.Text)
                    Assert.Equal("5", window.SettingsComboBox0.Text)
                    Assert.Equal("3", window.SettingsComboBox29.Text)
                    Assert.Equal("1.2", window.TableOneTextBox84.Text)
                    ' The s-prefixed parts come from the placeholder string table.
                    ' FormatNumber(1200.12, 0) follows the current culture, giving 1,200 under
                    ' en-US.
                    Assert.Equal("s1772970332" & FormatNumber(1200.12, 0) & "s1772970315" & "0", window.Label2.Text)

                    ' The file is changed behind the window. Clicking toolStripButton1 must read
                    ' it again, so seeing 2.5 shows the values are reread and not cached.
                    Dim data As Byte() = File.ReadAllBytes(path)
                    BitConverter.GetBytes(2.5F).CopyTo(data, 6155776)
                    File.WriteAllBytes(path, data)
                    window.toolStripButton1.PerformClick()
                    Assert.Equal("2.5", window.FirstGroupTextBox16.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub WriteChangesOnlyTheEditedOffsets()
        Dim path As String = MakeFile(At(6155776, 1.1F), At(6155775, CByte(7)))
        Dim before As Byte() = File.ReadAllBytes(path)
        Run(Sub()
                Using window As Main = Start(path)
                    window.FirstGroupTextBox15.Text = "9"
                    ' On this list, index 4 is written as byte 5, as the check on offset 6035032
                    ' confirms.
                    window.SettingsComboBox0.SelectedIndex = 4
                    window.toolStripButton2.PerformClick()

                    Dim after As Byte() = File.ReadAllBytes(path)
                    Dim changed = Enumerable.Range(0, after.Length).Where(Function(i) after(i) <> before(i))
                    ' Every other offset, including the unedited float at 6155776, must come back
                    ' byte for byte, so the write may not reformat untouched values.
                    Assert.Equal({6035032, 6155775}, changed)
                    Assert.Equal(5, after(6035032))
                    Assert.Equal(9, after(6155775))
                    Assert.Equal("1.1", window.FirstGroupTextBox16.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub AnEmptyBoxRefusesTheWrite()
        Dim path As String = MakeFile()
        Dim before As Byte() = File.ReadAllBytes(path)
        Run(Sub()
                Using window As Main = Start(path)
                    window.FirstGroupTextBox16.Text = "3"
                    window.FirstGroupTextBox11.Text = ""
                    ' No path is queued because no file dialog is expected. Only the message box
                    ' texts are collected.
                    Dim messages = Answering({}, Sub() window.toolStripButton2.PerformClick())

                    Assert.Equal({"s1772970703"}, messages)
                    ' Box 16 was edited too, yet the file is unchanged, so one empty box stops the
                    ' whole write and not just its own offset.
                    Assert.Equal(before, File.ReadAllBytes(path))
                End Using
            End Sub)
    End Sub

End Class
