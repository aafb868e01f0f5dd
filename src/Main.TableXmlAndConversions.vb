' Moves three tables of values between their text boxes and XML files, converts two typed
' measurements, and filters keystrokes in a set of numeric boxes. The export writes one table's
' boxes as attributes on three child elements under one root. Each import reads attributes back by
' name, fills its boxes, and then calls that table's save routine followed by its load routine.
' Element and attribute names, dialog titles and filters are all fetched from StringTable by
' number, so export and import agree only while both sides use the same numbers. The keypress
' handlers each repeat one set of rules and decide per key whether to keep it or replace it.
Imports System.Xml

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Writes one root element holding three child elements. The first two carry the same four
    ''' attribute names, and the third carries eight others. ImportTableThree reads these names back
    ''' into exactly these boxes, so adding or renaming a value means changing both methods.
    ''' </summary>
    Private Sub ExportTableThree(sender As Object, e As EventArgs) Handles button9.Click
        ' Nothing is read from the boxes or written until the user confirms a path. Cancel leaves
        ' the method with no file touched.
        Dim dialog As New SaveFileDialog()
        dialog.Title = StringTable.GetString(1772945553)
        dialog.Filter = StringTable.GetString(1772945630)
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing here does not change where later relative paths resolve.
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                ' With Indent on, NewLineOnAttributes places each attribute on its own line. This
                ' changes only the layout. The imports look attributes up by name, so attribute
                ' order and line breaks in the file do not affect them.
                settings.NewLineOnAttributes = True
                ' XmlWriter.Create creates the chosen file, or overwrites an existing one. The
                ' Using block disposes the writer, which closes the file whether the writes finish
                ' or throw.
                Using writer As XmlWriter = XmlWriter.Create(dialog.FileName, settings)
                    writer.WriteStartDocument()
                    ' Both comments go before the root element, so the imports' XPath element
                    ' lookups pass over them.
                    writer.WriteComment(StringTable.GetString(1772970979))
                    writer.WriteComment(StringTable.GetString(1772945482))
                    ' Nesting follows call order alone, because each WriteEndElement closes the
                    ' most recent open element. The three child elements must therefore each open
                    ' and close before the root's closing call at the end.
                    writer.WriteStartElement(StringTable.GetString(1772947384))
                    writer.WriteStartElement(StringTable.GetString(1772976807))
                    ' First child: boxes 108, 112, 120 and 116, in that order, go to four
                    ' attribute names. ImportTableThree pairs the same names with the same boxes.
                    ' Swapping a box on one side only would load values into the wrong boxes with
                    ' no error raised.
                    writer.WriteStartAttribute(StringTable.GetString(1772976526))
                    ' WriteValue with a String escapes characters such as < and & in the
                    ' attribute, so any box text round-trips. Nothing checks that the text is a
                    ' number. An empty box gives an attribute with an empty value, not a missing
                    ' attribute.
                    writer.WriteValue(TableThreeTextBox108.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976632))
                    writer.WriteValue(TableThreeTextBox112.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976597))
                    writer.WriteValue(TableThreeTextBox120.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976581))
                    writer.WriteValue(TableThreeTextBox116.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    ' The second child carries the same four attribute names as the first. A
                    ' reader can tell the two groups apart only by which element it selected
                    ' before reading.
                    writer.WriteStartElement(StringTable.GetString(1772976784))
                    writer.WriteStartAttribute(StringTable.GetString(1772976526))
                    writer.WriteValue(TableThreeTextBox44.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976632))
                    writer.WriteValue(TableThreeTextBox48.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976597))
                    writer.WriteValue(TableThreeTextBox56.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976581))
                    writer.WriteValue(TableThreeTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    ' The third child carries eight names not used above, filled from boxes 148,
                    ' 84, 144, 80, 0, 12, 24 and 36 in that order.
                    writer.WriteStartElement(StringTable.GetString(1772976770))
                    writer.WriteStartAttribute(StringTable.GetString(1772976436))
                    writer.WriteValue(TableThreeTextBox148.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976422))
                    writer.WriteValue(TableThreeTextBox84.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976401))
                    writer.WriteValue(TableThreeTextBox144.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976887))
                    writer.WriteValue(TableThreeTextBox80.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976386))
                    writer.WriteValue(TableThreeTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976482))
                    writer.WriteValue(TableThreeTextBox12.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976865))
                    writer.WriteValue(TableThreeTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(StringTable.GetString(1772976838))
                    writer.WriteValue(TableThreeTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    ' Flush pushes any buffered output to the file before the success message is
                    ' shown. End Using then closes the file.
                    writer.Flush()
                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Text)
                End Using
            Catch ex As Exception
                ' This handler shows the bare exception text, without the table prefix the imports
                ' add. If the failure came after XmlWriter.Create, the file on disk keeps whatever
                ' was written up to that point.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills nine TableOne boxes from attributes of a single element found by one XPath, then saves
    ''' and reloads TableOne. Unlike the other two imports, it reads all nine names from that one
    ''' element.
    ''' </summary>
    Private Sub ImportTableOne(sender As Object, e As EventArgs) Handles button7.Click
        Dim dialog As New OpenFileDialog()
        dialog.Title = StringTable.GetString(1772945808)
        dialog.Filter = StringTable.GetString(1772945874)
        dialog.RestoreDirectory = True
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim document As New XmlDocument
                Dim attribute1, attribute2, attribute3, attribute4 As XmlAttribute
                Dim node As XmlNode
                ' Load parses the whole file first. Malformed XML or an unreadable path throws
                ' here, before any box changes, and goes to the Catch.
                document.Load(dialog.FileName)
                ' SelectSingleNode returns the first element matching the path, or Nothing if none
                ' does. Nothing makes the next line throw, still before any box changes.
                node = document.SelectSingleNode(StringTable.GetString(1772946164))
                ' A missing attribute name returns Nothing, and reading InnerText from it throws.
                ' Boxes set before that point keep the file's values, the rest keep their old
                ' ones, and SaveTableOne and LoadTableOne are skipped. For example, if the third
                ' name is absent, boxes 84 and 88 are updated and box 96 onward is not.
                attribute4 = node.Attributes(StringTable.GetString(1772976526))
                TableOneTextBox84.Text = attribute4.InnerText
                attribute3 = node.Attributes(StringTable.GetString(1772976632))
                TableOneTextBox88.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976597))
                TableOneTextBox96.Text = attribute2.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976581))
                TableOneTextBox92.Text = attribute1.InnerText
                ' The next five names are ones ExportTableThree writes on its third element. Here
                ' they are read from the same element as the four above, so the file must carry
                ' all nine on one element.
                attribute4 = node.Attributes(StringTable.GetString(1772976436))
                TableOneTextBox124.Text = attribute4.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                TableOneTextBox64.Text = attribute2.InnerText
                attribute3 = node.Attributes(StringTable.GetString(1772976401))
                TableOneTextBox120.Text = attribute3.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                TableOneTextBox0.Text = attribute1.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976482))
                TableOneTextBox12.Text = attribute4.InnerText
                ' SaveTableOne and then LoadTableOne run only once all nine boxes are filled. An
                ' exception from either lands in the same Catch, which shows the failure message
                ' even though the boxes already hold the file's values.
                SaveTableOne()
                LoadTableOne()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                ' The failure message is the table prefix followed by the full exception text,
                ' including its stack trace.
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads the same three element paths as ImportTableThree, but into a different set of boxes.
    ''' It then runs SaveTableTwo followed by LoadTableTwo.
    ''' </summary>
    Private Sub ImportTableTwo(sender As Object, e As EventArgs) Handles button8.Click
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
                ' As in ImportTableOne, a malformed file or an unreadable path throws here, before
                ' any box is touched.
                document.Load(dialog.FileName)
                ' node is reassigned for each of the three elements, so every read must stay below
                ' its own SelectSingleNode. The first two elements share four attribute names. A
                ' read moved past the next assignment would still succeed and would silently load
                ' the other element's value.
                node = document.SelectSingleNode(StringTable.GetString(1772946368))
                attribute11 = node.Attributes(StringTable.GetString(1772976526))
                TableTwoTextBox108.Text = attribute11.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772976632))
                TableTwoTextBox112.Text = attribute10.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976597))
                TableTwoTextBox120.Text = attribute8.InnerText
                attribute9 = node.Attributes(StringTable.GetString(1772976581))
                TableTwoTextBox116.Text = attribute9.InnerText
                ' Second element: the shared four names go to boxes 44, 48, 56 and 52.
                node = document.SelectSingleNode(StringTable.GetString(1772946223))
                attribute12 = node.Attributes(StringTable.GetString(1772976526))
                TableTwoTextBox44.Text = attribute12.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976632))
                TableTwoTextBox48.Text = attribute7.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976597))
                TableTwoTextBox56.Text = attribute6.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976581))
                TableTwoTextBox52.Text = attribute5.InnerText
                ' Third element: eight names go to boxes 148, 84, 144, 80, 0, 12, 24 and 36, the
                ' same pairing ExportTableThree uses for its TableThree boxes.
                node = document.SelectSingleNode(StringTable.GetString(1772946187))
                attribute3 = node.Attributes(StringTable.GetString(1772976436))
                TableTwoTextBox148.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                TableTwoTextBox84.Text = attribute2.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976401))
                TableTwoTextBox144.Text = attribute4.InnerText
                ' attribute5 is reused here after its earlier read. Each variable holds an
                ' attribute only until its text is copied, so reusing one has no effect on the
                ' result.
                attribute5 = node.Attributes(StringTable.GetString(1772976887))
                TableTwoTextBox80.Text = attribute5.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                TableTwoTextBox0.Text = attribute1.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976482))
                TableTwoTextBox12.Text = attribute6.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976865))
                TableTwoTextBox24.Text = attribute7.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976838))
                TableTwoTextBox36.Text = attribute8.InnerText
                ' SaveTableTwo then LoadTableTwo run only after all sixteen boxes are filled. Any
                ' earlier exception skips both, along with the success message.
                SaveTableTwo()
                LoadTableTwo()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Fills the same boxes ExportTableThree writes, group by group and under the same attribute
    ''' names, so a saved file loads back into the boxes it came from. It then runs SaveTableThree
    ''' followed by LoadTableThree.
    ''' </summary>
    Private Sub ImportTableThree(sender As Object, e As EventArgs) Handles button10.Click
        Dim dialog As New OpenFileDialog()
        dialog.Title = StringTable.GetString(1772946286)
        dialog.Filter = StringTable.GetString(1772948648)
        dialog.RestoreDirectory = True
        ' Cancel leaves every TableThree box untouched.
        If dialog.ShowDialog() = DialogResult.OK Then
            Try
                Dim document As New XmlDocument
                Dim attribute1, attribute2, attribute3, attribute4 As XmlAttribute
                Dim attribute5, attribute6, attribute7, attribute8, attribute9, attribute10, attribute11, attribute12 As XmlAttribute
                Dim node As XmlNode
                document.Load(dialog.FileName)
                ' As in ImportTableTwo, a missing element or attribute stops the load part
                ' way and leaves the earlier boxes filled.
                node = document.SelectSingleNode(StringTable.GetString(1772946368))
                attribute11 = node.Attributes(StringTable.GetString(1772976526))
                TableThreeTextBox108.Text = attribute11.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772976632))
                TableThreeTextBox112.Text = attribute10.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976597))
                TableThreeTextBox120.Text = attribute8.InnerText
                attribute9 = node.Attributes(StringTable.GetString(1772976581))
                TableThreeTextBox116.Text = attribute9.InnerText
                ' This lookup must reach the element ExportTableThree fills from boxes 44, 48, 56
                ' and 52. That element carries the same four names as the first, so selecting the
                ' wrong one would swap the two groups without any error.
                node = document.SelectSingleNode(StringTable.GetString(1772946223))
                attribute12 = node.Attributes(StringTable.GetString(1772976526))
                TableThreeTextBox44.Text = attribute12.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976632))
                TableThreeTextBox48.Text = attribute7.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976597))
                TableThreeTextBox56.Text = attribute6.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976581))
                TableThreeTextBox52.Text = attribute5.InnerText
                ' This lookup must reach the element holding the eight remaining names. If it
                ' matches nothing, node becomes Nothing and the next line throws after the first
                ' eight boxes are already filled.
                node = document.SelectSingleNode(StringTable.GetString(1772946187))
                attribute3 = node.Attributes(StringTable.GetString(1772976436))
                TableThreeTextBox148.Text = attribute3.InnerText
                attribute2 = node.Attributes(StringTable.GetString(1772976422))
                TableThreeTextBox84.Text = attribute2.InnerText
                attribute4 = node.Attributes(StringTable.GetString(1772976401))
                TableThreeTextBox144.Text = attribute4.InnerText
                attribute5 = node.Attributes(StringTable.GetString(1772976887))
                TableThreeTextBox80.Text = attribute5.InnerText
                attribute1 = node.Attributes(StringTable.GetString(1772976386))
                TableThreeTextBox0.Text = attribute1.InnerText
                attribute6 = node.Attributes(StringTable.GetString(1772976482))
                TableThreeTextBox12.Text = attribute6.InnerText
                attribute7 = node.Attributes(StringTable.GetString(1772976865))
                TableThreeTextBox24.Text = attribute7.InnerText
                attribute8 = node.Attributes(StringTable.GetString(1772976838))
                TableThreeTextBox36.Text = attribute8.InnerText
                ' SaveTableThree then LoadTableThree run only once all sixteen assignments
                ' succeed.
                SaveTableThree()
                LoadTableThree()
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Text)
            Catch ex As Exception
                ' The failure report matches the other imports: the table prefix plus the
                ' exception's full text.
                MsgBox(StringTable.GetString(1772973573) + ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Recomputes RadiusTextBox on every change to DiameterTextBox. It runs once per keystroke, and
    ''' also whenever code assigns DiameterTextBox.Text.
    ''' </summary>
    Private Sub ConvertToRadius(sender As Object, e As EventArgs) Handles DiameterTextBox.TextChanged
        Try
            ' Visual Basic treats Nothing as the empty string when comparing it with a String. An
            ' emptied box therefore takes the Else branch instead of reaching CSng.
            If DiameterTextBox.Text <> Nothing Then
                ' CSng parses the text using the current culture and throws on text it cannot
                ' convert, which sends control to the Catch. The factor 0.0127 is half of the
                ' 0.0254 used in ConvertInchesToMeters. Example: 10 becomes 10 * 0.0127, about
                ' 0.127. Parsing to Single first keeps only about seven significant digits, so
                ' 123456789 is read as 123456792 before it is multiplied.
                RadiusTextBox.Text = CStr(CSng(DiameterTextBox.Text) * 0.0127)
            Else
                RadiusTextBox.Text = String.Empty
            End If
        Catch ex As Exception
            ' The message is shown and the entry emptied so the unreadable text does not stay in
            ' the box. RadiusTextBox is left unchanged on this path.
            MsgBox(StringTable.GetString(1772948546), MsgBoxStyle.Critical, Text)
            ' Assigning the empty string changes Text, which raises TextChanged again. That nested
            ' call sees an empty box and takes the Else branch.
            DiameterTextBox.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes MetersTextBox from InchesTextBox on every text change, with the same empty-text,
    ''' parsing and error handling as ConvertToRadius.
    ''' </summary>
    Private Sub ConvertInchesToMeters(sender As Object, e As EventArgs) Handles InchesTextBox.TextChanged
        Try
            If InchesTextBox.Text <> Nothing Then
                ' Example: 12 gives 12 * 0.0254, about 0.3048. CStr formats the result with the
                ' current culture, so the decimal separator shown in MetersTextBox follows the
                ' system settings.
                MetersTextBox.Text = CStr(CSng(InchesTextBox.Text) * 0.0254)
            Else
                MetersTextBox.Text = String.Empty
            End If
        Catch ex As Exception
            ' The unreadable entry is cleared here, and MetersTextBox keeps its previous value.
            MsgBox(StringTable.GetString(1772948546), MsgBoxStyle.Critical, Text)
            ' As in ConvertToRadius, clearing the box raises TextChanged once more, and that call
            ' takes the empty-text branch.
            InchesTextBox.Text = String.Empty
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for the empty string, for an exact match with any of four table entries, or for
    ''' text IsNumeric accepts. Or does not short-circuit, so all four GetString calls and IsNumeric
    ''' run on every call.
    ''' </summary>
    Private Function IsNumericText(value As String) As Boolean
        Return value = String.Empty Or value = StringTable.GetString(1772948905) Or value = StringTable.GetString(1772948881) Or value = StringTable.GetString(1772948888) Or value = StringTable.GetString(1772948864) Or IsNumeric(value)
    End Function

    ''' <summary>
    ''' Runs for each character key before the box inserts it. The checks are separate If blocks
    ''' rather than an ElseIf chain, so one key can pass through several of them. The last block
    ''' decides whether the key is dropped.
    ''' </summary>
    Private Sub FirstGroupTextBox40_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox40.KeyPress
        ' Example: with text 12, typing 5 is kept because IsNumeric accepts it. Typing a period is
        ' kept because the text has no period yet. Typing a period again on 12.5 fails every check
        ' and is dropped. The period test looks at the whole text, so it refuses a period even
        ' when the existing one is selected and would be replaced.
        Dim isAllowed As Boolean = False
        ' A period passes only while the box's text holds none.
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Convert.ToChar(8) is the backspace character. It is not numeric, so without this check
        ' the last block would drop it and Backspace would stop deleting.
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Convert.ToChar(String) throws unless the string is exactly one character long. The table
        ' entries 1772948905 and 1772948888 must therefore stay single characters, or every
        ' keypress in these boxes raises an exception. The 1772948905 character is let through
        ' only at the start of this box's text and only while it does not already hold it.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' The inner comparison repeats the outer one. The only other condition is on
        ' FirstGroupTextBox16's text, not the sender's, so in another box this character can be
        ' typed repeatedly as long as FirstGroupTextBox16 lacks it.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            ' Exit Sub is what keeps this character. Without it, the ElseIf at the end would turn
            ' it back into ChrW(0). The branch is taken only while FirstGroupTextBox16's text still
            ' lacks the character.
            Exit Sub
        End If
        ' Setting KeyChar to ChrW(0) makes the text box discard the keystroke. Digits survive
        ' because IsNumeric accepts them. Any other key survives only if one of the checks above
        ' set isAllowed.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as FirstGroupTextBox40_KeyPress, including the second character's check against
    ''' FirstGroupTextBox16's text. A change to one copy has to be made in every copy.
    ''' </summary>
    Private Sub FirstGroupTextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox4.KeyPress
        Dim isAllowed As Boolean = False
        ' The period check and the 1772948905 check read this box through sender, so they follow
        ' whichever box raised the event.
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Once FirstGroupTextBox16 holds this character, typing it here falls through to the last
        ' block, which drops it.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress, and it must be kept identical to it.
    ''' </summary>
    Private Sub FirstGroupTextBox0_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox0.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' With a selection that starts at the beginning, SelectionStart is also 0. The character
        ' then passes the caret test when it would replace the selected text, provided the text
        ' does not already contain it.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress, so edit both together.
    ''' </summary>
    Private Sub FirstGroupTextBox52_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox52.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        ' Digits reach the box through this test alone, since none of the earlier checks sets
        ' isAllowed for them.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress. Its Exit Sub matters here for the same reason.
    ''' </summary>
    Private Sub FirstGroupTextBox11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox11.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        ' A key that is not numeric and passed no check becomes ChrW(0) here, a letter for
        ' example.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress.
    ''' </summary>
    Private Sub FirstGroupTextBox10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox10.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' The condition reads FirstGroupTextBox16 even though the event comes from
        ' FirstGroupTextBox10, so what can be typed here depends on that other box's contents.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FirstGroupTextBox36_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' The caret test uses sender, so a leading character is judged against this box, not
        ' against FirstGroupTextBox16.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress.
    ''' </summary>
    Private Sub FirstGroupTextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Backspace is let through whatever this box holds, including when it is empty.
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FirstGroupTextBox15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox15.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        ' If the 1772948905 character was allowed above, isAllowed carries it past the first
        ' branch. The ElseIf then drops it only if it is also the 1772948888 character.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress.
    ''' </summary>
    Private Sub FirstGroupTextBox14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox14.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Whether another box's text contains this character makes no difference here; only this
        ' box's own text is checked.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub FirstGroupTextBox20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox20.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Exit Sub returns before the final block, so the key keeps its value, and isAllowed is
        ' not read again after this assignment.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress.
    ''' </summary>
    Private Sub FirstGroupTextBox16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FirstGroupTextBox16.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' In this copy sender and FirstGroupTextBox16 are the same box. Here the check does stop
        ' this character from being typed twice into its own text.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' A copy of FirstGroupTextBox40_KeyPress, and it must be kept in step with it.
    ''' </summary>
    Private Sub ThirdGroupTextBox24_KeyPress(sender As Object, e As KeyPressEventArgs) Handles ThirdGroupTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' A box in another group still consults FirstGroupTextBox16 here, so clearing or editing
        ' that box changes which keys this one accepts.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same key rules as FirstGroupTextBox40_KeyPress.
    ''' </summary>
    Private Sub FifthGroupTextBox4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles FifthGroupTextBox4.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(8) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' This is the same cross-box check as in the other copies: FirstGroupTextBox16's current
        ' text decides whether this character is kept here.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

End Class
