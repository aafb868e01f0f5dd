Imports System.Xml

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Writes one root element holding three child elements. The first two carry the same four
    ''' attribute names, and the third carries eight others. LoadFullSettings reads these names back
    ''' into exactly these boxes, so adding or renaming a value means changing both methods.
    ''' </summary>
    Private Sub SaveSettingsToXml(sender As Object, e As EventArgs) Handles button9.Click
        Dim dialog As New SaveFileDialog()
        dialog.Title = StringTable.GetString(1772945553)
        ' Setting Filter throws ArgumentException unless the string is made of description|pattern
        ' pairs.
        dialog.Filter = StringTable.GetString(1772945630)
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' relative paths used elsewhere do not follow where the user browsed.
        dialog.RestoreDirectory = True
        ' Cancelling the dialog writes nothing and shows no message.
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                ' NewLineOnAttributes takes effect only because Indent is on. Each attribute then
                ' goes on its own line.
                settings.NewLineOnAttributes = True
                ' XmlWriter.Create replaces any existing file at this path. The Using block closes
                ' the file even when a write throws.
                Using writer As XmlWriter = XmlWriter.Create(dialog.FileName, settings)
                    writer.WriteStartDocument()
                    writer.WriteComment(StringTable.GetString(1772970979))
                    writer.WriteComment(StringTable.GetString(1772945482))
                    writer.WriteStartElement(StringTable.GetString(1772947384))
                    writer.WriteStartElement(StringTable.GetString(1772976807))
                    writer.WriteStartAttribute(StringTable.GetString(1772976526))
                    ' The box text is written as typed, with no numeric check here. An empty box
                    ' becomes an empty attribute, which the loaders copy back as empty text.
                    writer.WriteValue(KeyFilteredBox17.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976632))
                    writer.WriteValue(KeyFilteredBox5.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976597))
                    writer.WriteValue(KeyFilteredBox21.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976581))
                    writer.WriteValue(KeyFilteredBox18.Text)
                    writer.WriteEndAttribute()
                    ' Each WriteStartElement needs exactly one matching WriteEndElement. A missing
                    ' one nests the next group inside this one, and an extra one makes the writer
                    ' throw.
                    writer.WriteEndElement()
                    writer.WriteStartElement(StringTable.GetString(1772976784))
                    writer.WriteStartAttribute(StringTable.GetString(1772976526))
                    writer.WriteValue(KeyFilteredBox3.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976632))
                    writer.WriteValue(KeyFilteredBox2.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976597))
                    writer.WriteValue(InputBox152.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976581))
                    writer.WriteValue(KeyFilteredBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    writer.WriteStartElement(StringTable.GetString(1772976770))
                    writer.WriteStartAttribute(StringTable.GetString(1772976436))
                    writer.WriteValue(InputBox122.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976422))
                    writer.WriteValue(InputBox112.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976401))
                    writer.WriteValue(KeyFilteredBox29.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976887))
                    writer.WriteValue(KeyFilteredBox27.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976386))
                    writer.WriteValue(InputBox082.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976482))
                    writer.WriteValue(InputBox072.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976865))
                    writer.WriteValue(InputBox052.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976838))
                    writer.WriteValue(InputBox032.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    ' Closes the root element opened before the first group.
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    writer.Flush()
                    ' This is shown inside the Using and after every write, so it appears only
                    ' when no write threw.
                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Text)
                End Using
            Catch ex As Exception
                ' Shows the full exception text, including the stack trace.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies nine attributes from a single selected element into the boxes, then runs the
    ''' table-one pair.
    ''' </summary>
    Private Sub LoadBasicSettings(sender As Object, e As EventArgs) Handles button7.Click
        Dim dialog As New OpenFileDialog()
        dialog.Title = StringTable.GetString(1772945808)
        dialog.Filter = StringTable.GetString(1772945874)
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim document As New XmlDocument
                Dim attribute1, attribute2, attribute3, attribute4 As XmlAttribute
                Dim node As XmlNode
                ' Load throws on an unreadable file or malformed XML. The Catch reports it, and no
                ' box has been changed yet.
                document.Load(dialog.FileName)
                ' SelectSingleNode returns Nothing when the path matches no element, and the next
                ' line then throws NullReferenceException into the Catch. Every attribute below is
                ' read from this one element.
                node = document.SelectSingleNode(StringTable.GetString(1772946164))
                attribute4 = node.Attributes(StringTable.GetString(1772976526))
                ' A missing attribute comes back as Nothing, and reading InnerText then throws.
                ' Boxes filled before that point keep their new values, and the table calls and
                ' success message are skipped.
                KeyFilteredBox15.Text = attribute4.InnerText
                attribute3 = node.Attributes(StringTable.GetString(1772976632))
                InputBox01.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976597))
                KeyFilteredBox22.Text = attribute2.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976581))
                KeyFilteredBox19.Text = attribute1.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976436))
                InputBox092.Text = attribute4.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                InputBox102.Text = attribute2.InnerText
                attribute3 = node.Attributes(StringTable.GetString(1772976401))
                KeyFilteredBox30.Text = attribute3.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                InputBox132.Text = attribute1.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976482))
                InputBox142.Text = attribute4.InnerText
                ' This runs only after all nine values were copied, with SaveTableOne always
                ' before LoadTableOne.
                SaveTableOne()
                LoadTableOne()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads the same three element paths as LoadFullSettings, but into a different set of boxes.
    ''' It then runs SaveTableTwo followed by LoadTableTwo.
    ''' </summary>
    Private Sub LoadExtendedSettings(sender As Object, e As EventArgs) Handles button8.Click
        Dim dialog As New OpenFileDialog()
        dialog.Title = StringTable.GetString(1772946156)
        dialog.Filter = StringTable.GetString(1772945966)
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim document As New XmlDocument
                Dim attribute1, attribute2, attribute3, attribute4 As XmlAttribute
                Dim attribute5, attribute6, attribute7, attribute8, attribute9, attribute10, attribute11, attribute12 As XmlAttribute
                Dim node As XmlNode
                document.Load(dialog.FileName)
                ' node is selected again before each group. A path with no match leaves node as
                ' Nothing, so the next read throws into the Catch after the earlier groups were
                ' already copied.
                node = document.SelectSingleNode(StringTable.GetString(1772946368))
                attribute11 = node.Attributes(StringTable.GetString(1772976526))
                KeyFilteredBox16.Text = attribute11.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772976632))
                KeyFilteredBox4.Text = attribute10.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976597))
                KeyFilteredBox23.Text = attribute8.InnerText
                attribute9 = node.Attributes(StringTable.GetString(1772976581))
                KeyFilteredBox20.Text = attribute9.InnerText
                node = document.SelectSingleNode(StringTable.GetString(1772946223))
                attribute12 = node.Attributes(StringTable.GetString(1772976526))
                KeyFilteredBox6.Text = attribute12.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976632))
                KeyFilteredBox8.Text = attribute7.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976597))
                KeyFilteredBox10.Text = attribute6.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976581))
                KeyFilteredBox26.Text = attribute5.InnerText
                node = document.SelectSingleNode(StringTable.GetString(1772946187))
                attribute3 = node.Attributes(StringTable.GetString(1772976436))
                KeyFilteredBox13.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                KeyFilteredBox14.Text = attribute2.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976401))
                KeyFilteredBox31.Text = attribute4.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976887))
                KeyFilteredBox28.Text = attribute5.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                KeyFilteredBox12.Text = attribute1.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976482))
                KeyFilteredBox11.Text = attribute6.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976865))
                KeyFilteredBox9.Text = attribute7.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976838))
                KeyFilteredBox7.Text = attribute8.InnerText
                SaveTableTwo()
                LoadTableTwo()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the same boxes SaveSettingsToXml writes, group by group and under the same attribute
    ''' names, so a saved file loads back into the boxes it came from. It then runs SaveTableThree
    ''' followed by LoadTableThree.
    ''' </summary>
    Private Sub LoadFullSettings(sender As Object, e As EventArgs) Handles button10.Click
        Dim dialog As New OpenFileDialog()
        dialog.Title = StringTable.GetString(1772946286)
        dialog.Filter = StringTable.GetString(1772948648)
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim document As New XmlDocument
                Dim attribute1, attribute2, attribute3, attribute4 As XmlAttribute
                Dim attribute5, attribute6, attribute7, attribute8, attribute9, attribute10, attribute11, attribute12 As XmlAttribute
                Dim node As XmlNode
                document.Load(dialog.FileName)
                ' As in LoadExtendedSettings, a missing element or attribute stops the load part
                ' way and leaves the earlier boxes filled.
                node = document.SelectSingleNode(StringTable.GetString(1772946368))
                attribute11 = node.Attributes(StringTable.GetString(1772976526))
                KeyFilteredBox17.Text = attribute11.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772976632))
                KeyFilteredBox5.Text = attribute10.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976597))
                KeyFilteredBox21.Text = attribute8.InnerText
                attribute9 = node.Attributes(StringTable.GetString(1772976581))
                KeyFilteredBox18.Text = attribute9.InnerText
                node = document.SelectSingleNode(StringTable.GetString(1772946223))
                attribute12 = node.Attributes(StringTable.GetString(1772976526))
                KeyFilteredBox3.Text = attribute12.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976632))
                KeyFilteredBox2.Text = attribute7.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976597))
                InputBox152.Text = attribute6.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976581))
                KeyFilteredBox24.Text = attribute5.InnerText
                node = document.SelectSingleNode(StringTable.GetString(1772946187))
                attribute3 = node.Attributes(StringTable.GetString(1772976436))
                InputBox122.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                InputBox112.Text = attribute2.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976401))
                KeyFilteredBox29.Text = attribute4.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976887))
                KeyFilteredBox27.Text = attribute5.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                InputBox082.Text = attribute1.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976482))
                InputBox072.Text = attribute6.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976865))
                InputBox052.Text = attribute7.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976838))
                InputBox032.Text = attribute8.InnerText
                ' This is reached only when all sixteen values were copied.
                SaveTableThree()
                LoadTableThree()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' 0.0127 is half of 0.0254 meters per inch, so an inch diameter comes out as a radius in
    ''' meters. For example, 18 gives 0.2286.
    ''' </summary>
    Private Sub ConvertToRadius(sender As Object, e As EventArgs) Handles ChangeWatchedBox2.TextChanged
        Try
            ' Visual Basic compares a string with Nothing as if Nothing were the empty string, so
            ' this branch runs for any non-empty text. Empty input clears the result instead of
            ' raising an error.
            If ChangeWatchedBox2.Text <> Nothing Then
                ' CSng parses with the current culture and throws InvalidCastException on text it
                ' cannot read, which lands in the Catch below.
                PlainBox5.Text = CStr(CSng(ChangeWatchedBox2.Text) * 0.0127)
            Else
                PlainBox5.Text = String.Empty
            End If
        Catch ex As Exception
            ' The message is shown and the entry emptied so the unreadable text does not stay in
            ' the box. PlainBox5 is left unchanged on this path.
            MsgBox(StringTable.GetString(1772948546), MsgBoxStyle.Critical, Text)
            ChangeWatchedBox2.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' 0.0254 is the exact number of meters in an inch. For example, 10 gives 0.254.
    ''' </summary>
    Private Sub ConvertInchesToMeters(sender As Object, e As EventArgs) Handles ChangeWatchedBox1.TextChanged
        Try
            If ChangeWatchedBox1.Text <> Nothing Then
                ' The Single input keeps only about seven significant digits, and the product is a
                ' Double, so CStr can show extra digits. For example, 1.1 gives about
                ' 0.02794000061 rather than 0.02794.
                PlainBox4.Text = CStr(CSng(ChangeWatchedBox1.Text) * 0.0254)
            Else
                PlainBox4.Text = String.Empty
            End If
        Catch ex As Exception
            ' The unreadable entry is cleared here, and PlainBox4 keeps its previous value.
            MsgBox(StringTable.GetString(1772948546), MsgBoxStyle.Critical, Text)
            ChangeWatchedBox1.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for the empty string, for four fixed entries from the string table, and for
    ''' anything IsNumeric accepts. Two of those entries, 1772948905 and 1772948888, are the same
    ''' characters the key filters allow.
    ''' </summary>
    Private Function IsNumericText(value As String) As Boolean
        Return value = String.Empty Or value = StringTable.GetString(1772948905) Or value = StringTable.GetString(1772948881) Or value = StringTable.GetString(1772948888) Or value = StringTable.GetString(1772948864) Or IsNumeric(value)
    End Function

    ''' <summary>
    ''' KeyPress filter for decimal entry. It keeps digits, periods, backspace and two single
    ''' characters from the string table, and discards every other key before it reaches the box.
    ''' </summary>
    Private Sub FilterDecimalKeyPress(sender As Object, e As KeyPressEventArgs) Handles GetInputBox01.KeyPress
        Dim handled As Boolean = False
        ' A period passes only while the box's text holds none.
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        ' Character 8 is backspace. Letting it through keeps deleting possible, since the final
        ' check would otherwise discard it as non-numeric.
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        ' Convert.ToChar(String) throws unless the string is exactly one character long. The table
        ' entries 1772948905 and 1772948888 must therefore stay single characters, or every
        ' keypress in these boxes raises an exception. The 1772948905 character is let through
        ' only at the start of this box's text and only while it does not already hold it.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            ' Exit Sub is what keeps this character. Without it, the ElseIf at the end would turn
            ' it back into ChrW(0). The branch is taken only while GetInputBox12's text still
            ' lacks the character.
            Exit Sub
        End If
        ' Setting KeyChar to ChrW(0) makes the text box discard the keystroke. Digits survive
        ' because IsNumeric accepts them. Any other key survives only if one of the checks above
        ' set handled.
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as FilterDecimalKeyPress, including the second character's check against
    ''' GetInputBox12's text. A change to one copy has to be made in every copy.
    ''' </summary>
    Private Sub FilterDecimalKeyPressTwo(sender As Object, e As KeyPressEventArgs) Handles GetInputBox02.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress, and it must be kept identical to it.
    ''' </summary>
    Private Sub FilterDecimalKeyPressThree(sender As Object, e As KeyPressEventArgs) Handles GetInputBox03.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress, so edit both together.
    ''' </summary>
    Private Sub FilterDecimalKeyPressFour(sender As Object, e As KeyPressEventArgs) Handles GetInputBox04.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress. Its Exit Sub matters here for the same reason.
    ''' </summary>
    Private Sub FilterDecimalKeyPressFive(sender As Object, e As KeyPressEventArgs) Handles GetInputBox05.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress.
    ''' </summary>
    Private Sub FilterDecimalKeyPressSix(sender As Object, e As KeyPressEventArgs) Handles GetInputBox06.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FilterDecimalKeyPressSeven(sender As Object, e As KeyPressEventArgs) Handles GetInputBox07.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress.
    ''' </summary>
    Private Sub FilterDecimalKeyPressEight(sender As Object, e As KeyPressEventArgs) Handles GetInputBox08.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FilterDecimalKeyPressNine(sender As Object, e As KeyPressEventArgs) Handles GetInputBox09.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress.
    ''' </summary>
    Private Sub FilterDecimalKeyPressTen(sender As Object, e As KeyPressEventArgs) Handles GetInputBox10.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FilterDecimalKeyPressEleven(sender As Object, e As KeyPressEventArgs) Handles GetInputBox11.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress.
    ''' </summary>
    Private Sub FilterDecimalKeyPressTwelve(sender As Object, e As KeyPressEventArgs) Handles GetInputBox12.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FilterDecimalKeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FilterDecimalKeyPressThirteen(sender As Object, e As KeyPressEventArgs) Handles GetInputBox13.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FilterDecimalKeyPress.
    ''' </summary>
    Private Sub FilterDecimalKeyPressFourteen(sender As Object, e As KeyPressEventArgs) Handles GetInputBox14.KeyPress
        Dim handled As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            handled = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            handled = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And handled = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

End Class
