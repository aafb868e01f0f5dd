' Saves four groups of form controls to XML files and loads them back, one button handler per
' direction and group. Each export handler writes an XML declaration, a comment, a root element
' and one inner element whose attributes hold combo box indexes as integers and text box contents
' as strings. Each import handler loads the file with external resolution turned off, selects that
' inner element by an XPath from the string table, and assigns each attribute back to its control.
' After all values are applied it calls the group's save routine and then its show routine. All
' element and attribute names come from StringTable.GetString by numeric ID, so handlers that use
' the same ID share a name. Every handler catches its own exceptions and reports them in a message
' box.
Imports System.Xml

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Writes the first group of controls as attributes of one element nested inside a root
    ''' element. Each attribute key must stay paired with the same control as in
    ''' ImportSettings, or a saved file will load values into the wrong fields.
    ''' </summary>
    Private Sub ExportSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        ' A new dialog is built on each click, so this object keeps no folder or file name between
        ' clicks; RestoreDirectory puts the process's current directory back after the dialog
        ' closes.
        Dim SFD As New SaveFileDialog()
        ' Title and filter text are looked up by ID; each of the eight handlers in this class uses
        ' its own pair of IDs.
        SFD.Title = StringTable.GetString(1772970530)
        SFD.Filter = StringTable.GetString(1772970594)
        SFD.RestoreDirectory = True

        ' Cancelling or closing the dialog skips the whole block, so no file is created or
        ' overwritten.
        If SFD.ShowDialog() = DialogResult.OK Then

            Try

                ' With Indent on, NewLineOnAttributes puts each attribute on its own indented
                ' line, so a saved file can be read and edited by hand; NewLineOnAttributes does
                ' nothing when Indent is off.
                Dim writerSettings As New XmlWriterSettings()
                writerSettings.Indent = True
                writerSettings.NewLineOnAttributes = True

                ' XmlWriter.Create opens the chosen path and replaces any existing file with that
                ' name; End Using disposes the writer and closes the file even when a write below
                ' throws.
                Using xmlWrite As XmlWriter = XmlWriter.Create(SFD.FileName, writerSettings)

                    ' WriteStartDocument emits the XML declaration; the comment and root IDs that
                    ' follow are the same ones used by ExportOptions and ExportLayout.
                    xmlWrite.WriteStartDocument()
                    xmlWrite.WriteComment(StringTable.GetString(1772970979))
                    xmlWrite.WriteStartElement(StringTable.GetString(1772970774))
                    ' This inner element is the only part of the written structure that tells a
                    ' Settings file apart from an Options or Layout file, because all three use
                    ' the same attribute keys.
                    xmlWrite.WriteStartElement(StringTable.GetString(1772970753))

                    ' ImportSettings looks attributes up by name, so their order in the file
                    ' doesn't matter; keeping the same sequence in both methods only makes it
                    ' easier to check each key against its control.
                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970866))
                    ' WriteValue with an Integer writes the index as a plain number, so the third
                    ' item gives "2" and an empty selection gives "-1".
                    xmlWrite.WriteValue(SettingsComboBox0.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970851))
                    ' WriteValue with a String escapes characters such as & and < and writes line
                    ' breaks as character references, so the text comes back unchanged when
                    ' loaded. A character that XML does not allow, such as most control
                    ' characters, makes the writer throw, and the catch below reports it.
                    xmlWrite.WriteValue(SettingsTextBox24.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970835))
                    ' Combo boxes 28 and 29 follow the same integer rule as combo box 0.
                    xmlWrite.WriteValue(SettingsComboBox28.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970824))
                    xmlWrite.WriteValue(SettingsComboBox29.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973242))
                    xmlWrite.WriteValue(SettingsTextBox40.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973210))
                    xmlWrite.WriteValue(SettingsTextBox56.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973306))
                    xmlWrite.WriteValue(SettingsTextBox44.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973274))
                    ' Combo box 16 is the only index value among the middle group of text fields.
                    xmlWrite.WriteValue(SettingsComboBox16.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973262))
                    xmlWrite.WriteValue(SettingsTextBox32.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973114))
                    xmlWrite.WriteValue(SettingsTextBox36.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973098))
                    ' Combo boxes 8 and 4 are the last two index values; every attribute after
                    ' them is text.
                    xmlWrite.WriteValue(SettingsComboBox8.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973061))
                    xmlWrite.WriteValue(SettingsComboBox4.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973174))
                    xmlWrite.WriteValue(SettingsTextBox52.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973156))
                    ' The four keys from here to SettingsTextBox700 are paired with text boxes
                    ' 752, 712, 716 and 700 in both this group and Options. Layout uses different
                    ' text boxes under the same keys.
                    xmlWrite.WriteValue(SettingsTextBox752.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973151))
                    xmlWrite.WriteValue(SettingsTextBox712.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973493))
                    xmlWrite.WriteValue(SettingsTextBox716.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973486))
                    xmlWrite.WriteValue(SettingsTextBox700.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973440))
                    ' The last key goes to SettingsTextBox3168 here, OptionsTextBox7696 in Options
                    ' and LayoutTextBox4016 in Layout.
                    xmlWrite.WriteValue(SettingsTextBox3168.Text)
                    xmlWrite.WriteEndAttribute()

                    ' This closes only the inner element. The root is still open until
                    ' WriteEndDocument, which closes every element that is still open.
                    xmlWrite.WriteEndElement()

                    xmlWrite.WriteEndDocument()
                    ' Flush pushes buffered output to the file before the confirmation appears,
                    ' because the writer is disposed only at End Using, after the message box is
                    ' dismissed.
                    xmlWrite.Flush()


                    ' The confirmation text ID is shared by all four export handlers and is
                    ' reached only if every write above succeeded.
                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)

                End Using

            Catch excpt As Exception
                ' ToString gives the exception type, message and stack trace. Unlike the import
                ' handlers, no leading text is added. If the failure came after the file was
                ' opened, the file may already have been replaced.
                MsgBox(excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads a file written by ExportSettings back into the same controls. Attributes are
    ''' applied one at a time. If one fails, the controls set before it keep their new values, and
    ''' SaveSettings and ShowSettings are not called.
    ''' </summary>
    Private Sub ImportSettings(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        ' Same dialog handling as the export side; the title and filter come from this handler's
        ' own IDs.
        Dim OFD As New OpenFileDialog()
        OFD.Title = StringTable.GetString(1772973528)
        OFD.Filter = StringTable.GetString(1772973341)
        OFD.RestoreDirectory = True

        ' A cancelled dialog leaves every control as it was.
        If OFD.ShowDialog = DialogResult.OK Then
            Try

                ' Each variable holds the result of one lookup. For an attribute that is absent,
                ' Attributes(name) returns Nothing, and the InnerText read that follows throws
                ' NullReferenceException.
                Dim xmlDoc As New XmlDocument
                Dim settingsNode As XmlNode
                Dim attrib, attrib1, attrib2, attrib3, attrib4, attrib5, attrib6, attrib7, attrib8, attrib9, attrib10, attrib11, attrib12, attrib13, attrib14, attrib15, attrib16, attrib17 As XmlAttribute

                ' With no resolver, Load does not fetch external DTDs or entity files that the
                ' document refers to.
                xmlDoc.XmlResolver = Nothing
                ' Load throws for malformed XML or an unreadable file. Either way the catch runs
                ' before any control has changed.
                xmlDoc.Load(OFD.FileName)
                ' SelectSingleNode returns the first node in document order that matches the path.
                ' This path has to reach the element written by ExportSettings. If nothing
                ' matches, the result is Nothing and the next line throws before any control is
                ' touched.
                settingsNode = xmlDoc.SelectSingleNode(StringTable.GetString(1772973786))

                ' Lookup is by name, so extra attributes are ignored and the order of attributes
                ' in the file doesn't matter. Only a missing or misspelled key causes a failure.
                attrib = settingsNode.Attributes(StringTable.GetString(1772970866))
                ' The string is converted to an Integer implicitly. With five items, "4" selects
                ' the last item, "5" throws ArgumentOutOfRangeException, and an empty attribute
                ' throws InvalidCastException. A change of index also raises SelectedIndexChanged,
                ' so any handler on this combo box runs before the remaining attributes are read.
                SettingsComboBox0.SelectedIndex = attrib.InnerText
                attrib1 = settingsNode.Attributes(StringTable.GetString(1772970851))
                ' A text assignment raises TextChanged when the value differs. An empty attribute
                ' empties the box instead of leaving it unchanged.
                SettingsTextBox24.Text = attrib1.InnerText
                attrib2 = settingsNode.Attributes(StringTable.GetString(1772970835))
                ' Combo boxes 28 and 29 use the same implicit conversion, so an index outside the
                ' list stops the import here.
                SettingsComboBox28.SelectedIndex = attrib2.InnerText
                attrib3 = settingsNode.Attributes(StringTable.GetString(1772970824))
                SettingsComboBox29.SelectedIndex = attrib3.InnerText
                attrib4 = settingsNode.Attributes(StringTable.GetString(1772973242))
                SettingsTextBox40.Text = attrib4.InnerText
                attrib5 = settingsNode.Attributes(StringTable.GetString(1772973210))
                SettingsTextBox56.Text = attrib5.InnerText
                attrib6 = settingsNode.Attributes(StringTable.GetString(1772973306))
                SettingsTextBox44.Text = attrib6.InnerText
                attrib7 = settingsNode.Attributes(StringTable.GetString(1772973274))
                ' Combo box 16 can fail here on a bad index after seven other controls have
                ' already changed.
                SettingsComboBox16.SelectedIndex = attrib7.InnerText
                attrib8 = settingsNode.Attributes(StringTable.GetString(1772973262))
                SettingsTextBox32.Text = attrib8.InnerText
                attrib9 = settingsNode.Attributes(StringTable.GetString(1772973114))
                SettingsTextBox36.Text = attrib9.InnerText
                attrib10 = settingsNode.Attributes(StringTable.GetString(1772973098))
                ' Combo boxes 8 and 4 are the last places where a conversion can fail; from here
                ' on, every value is accepted as text.
                SettingsComboBox8.SelectedIndex = attrib10.InnerText
                attrib11 = settingsNode.Attributes(StringTable.GetString(1772973061))
                SettingsComboBox4.SelectedIndex = attrib11.InnerText
                attrib12 = settingsNode.Attributes(StringTable.GetString(1772973174))
                SettingsTextBox52.Text = attrib12.InnerText
                attrib13 = settingsNode.Attributes(StringTable.GetString(1772973156))
                SettingsTextBox752.Text = attrib13.InnerText
                attrib14 = settingsNode.Attributes(StringTable.GetString(1772973151))
                SettingsTextBox712.Text = attrib14.InnerText
                attrib15 = settingsNode.Attributes(StringTable.GetString(1772973493))
                SettingsTextBox716.Text = attrib15.InnerText
                attrib16 = settingsNode.Attributes(StringTable.GetString(1772973486))
                SettingsTextBox700.Text = attrib16.InnerText
                attrib17 = settingsNode.Attributes(StringTable.GetString(1772973440))
                ' The eighteenth assignment; the attribute count and the variable count match the
                ' eighteen values ExportSettings writes.
                SettingsTextBox3168.Text = attrib17.InnerText

                ' Reached only after all eighteen values are in place. SaveSettings runs before
                ' ShowSettings, in that order.
                SaveSettings()
                ShowSettings()

                ' The confirmation text ID is shared by all four import handlers.
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Me.Text)

            Catch excpt As Exception
                ' The leading text ID is shared by all four import handlers, followed by the full
                ' exception text.
                MsgBox(StringTable.GetString(1772973573) & excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same layout as ExportSettings, with the same comment, root and attribute keys. Only the
    ''' inner element key and the controls differ. Each key must stay paired with the same control
    ''' as in ImportOptions.
    ''' </summary>
    Private Sub ExportOptions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        ' The title and filter IDs are this handler's own; everything else up to the inner element
        ' matches ExportSettings.
        Dim SFD As New SaveFileDialog()
        SFD.Title = StringTable.GetString(1772973578)
        SFD.Filter = StringTable.GetString(1772973642)
        SFD.RestoreDirectory = True

        ' Cancelling writes nothing.
        If SFD.ShowDialog() = DialogResult.OK Then
            Try

                Dim writerSettings As New XmlWriterSettings()
                writerSettings.Indent = True
                writerSettings.NewLineOnAttributes = True

                ' Any existing file at the chosen path is replaced when the writer opens it.
                Using xmlWrite As XmlWriter = XmlWriter.Create(SFD.FileName, writerSettings)

                    xmlWrite.WriteStartDocument()
                    xmlWrite.WriteComment(StringTable.GetString(1772970979))
                    xmlWrite.WriteStartElement(StringTable.GetString(1772970774))
                    ' This inner element key is the only name in the written file that differs
                    ' from a Settings file.
                    xmlWrite.WriteStartElement(StringTable.GetString(1772974027))

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970866))
                    ' An empty selection is written as -1, as in ExportSettings.
                    xmlWrite.WriteValue(OptionsComboBox0.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970851))
                    ' Text is escaped on write, so ImportOptions gets back exactly what was in the
                    ' box.
                    xmlWrite.WriteValue(OptionsTextBox24.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970835))
                    ' The indexes of combo boxes 28 and 29 are written as numbers, -1 when nothing
                    ' is selected.
                    xmlWrite.WriteValue(OptionsComboBox28.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970824))
                    xmlWrite.WriteValue(OptionsComboBox29.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973242))
                    xmlWrite.WriteValue(OptionsTextBox40.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973210))
                    xmlWrite.WriteValue(OptionsTextBox56.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973306))
                    xmlWrite.WriteValue(OptionsTextBox44.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973274))
                    ' Combo box 16 is the only index value among the middle text fields, as in the
                    ' Settings group.
                    xmlWrite.WriteValue(OptionsComboBox16.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973262))
                    xmlWrite.WriteValue(OptionsTextBox32.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973114))
                    xmlWrite.WriteValue(OptionsTextBox36.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973098))
                    ' Combo boxes 8 and 4 are the last integer attributes in this element.
                    xmlWrite.WriteValue(OptionsComboBox8.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973061))
                    xmlWrite.WriteValue(OptionsComboBox4.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973174))
                    xmlWrite.WriteValue(OptionsTextBox52.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973156))
                    ' Options text boxes 752, 712, 716 and 700 use the same numbers as their
                    ' Settings counterparts under these keys.
                    xmlWrite.WriteValue(OptionsTextBox752.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973151))
                    xmlWrite.WriteValue(OptionsTextBox712.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973493))
                    xmlWrite.WriteValue(OptionsTextBox716.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973486))
                    xmlWrite.WriteValue(OptionsTextBox700.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973440))
                    ' The shared last key holds OptionsTextBox7696 in this group.
                    xmlWrite.WriteValue(OptionsTextBox7696.Text)
                    xmlWrite.WriteEndAttribute()

                    ' Only the inner element closes here; WriteEndDocument closes the root.
                    xmlWrite.WriteEndElement()

                    xmlWrite.WriteEndDocument()
                    ' Output is flushed before the confirmation box, because the writer is
                    ' disposed only after the box is dismissed.
                    xmlWrite.Flush()


                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)

                End Using

            Catch excpt As Exception
                ' The full exception text is shown with no leading message.
                MsgBox(excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirror of ExportOptions, with the same rules as ImportSettings. Values are
    ''' applied one at a time with no rollback, and list indexes come from implicit
    ''' string-to-integer conversion.
    ''' </summary>
    Private Sub ImportOptions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click
        ' Each click builds a new dialog with this handler's own title and filter IDs.
        Dim OFD As New OpenFileDialog()
        OFD.Title = StringTable.GetString(1772973860)
        OFD.Filter = StringTable.GetString(1772973945)
        OFD.RestoreDirectory = True

        ' A cancelled dialog leaves the Options controls untouched.
        If OFD.ShowDialog = DialogResult.OK Then
            Try

                Dim xmlDoc As New XmlDocument
                Dim settingsNode As XmlNode
                Dim attrib, attrib1, attrib2, attrib3, attrib4, attrib5, attrib6, attrib7, attrib8, attrib9, attrib10, attrib11, attrib12, attrib13, attrib14, attrib15, attrib16, attrib17 As XmlAttribute

                ' No resolver means Load will not fetch external DTDs or entities named in the
                ' file.
                xmlDoc.XmlResolver = Nothing
                ' A malformed or unreadable file fails here, before any control changes.
                xmlDoc.Load(OFD.FileName)
                ' Must select the element written by ExportOptions. A miss leaves
                ' settingsNode as Nothing and the next line throws.
                settingsNode = xmlDoc.SelectSingleNode(StringTable.GetString(1772972070))

                ' Attributes are found by name, so a Settings or Layout file whose inner element
                ' happens to match the path would also load, because all three groups use the same
                ' keys.
                attrib = settingsNode.Attributes(StringTable.GetString(1772970866))
                ' Same conversion as ImportSettings: digits select an item, "-1" clears it,
                ' anything else throws.
                OptionsComboBox0.SelectedIndex = attrib.InnerText
                ' The text is assigned as is; an empty attribute empties the box.
                attrib1 = settingsNode.Attributes(StringTable.GetString(1772970851))
                OptionsTextBox24.Text = attrib1.InnerText
                attrib2 = settingsNode.Attributes(StringTable.GetString(1772970835))
                ' With three items in the list, "3" throws ArgumentOutOfRangeException here, after
                ' two controls have already changed.
                OptionsComboBox28.SelectedIndex = attrib2.InnerText
                attrib3 = settingsNode.Attributes(StringTable.GetString(1772970824))
                OptionsComboBox29.SelectedIndex = attrib3.InnerText
                attrib4 = settingsNode.Attributes(StringTable.GetString(1772973242))
                OptionsTextBox40.Text = attrib4.InnerText
                attrib5 = settingsNode.Attributes(StringTable.GetString(1772973210))
                OptionsTextBox56.Text = attrib5.InnerText
                attrib6 = settingsNode.Attributes(StringTable.GetString(1772973306))
                OptionsTextBox44.Text = attrib6.InnerText
                attrib7 = settingsNode.Attributes(StringTable.GetString(1772973274))
                ' Setting combo box 16 raises SelectedIndexChanged when the index differs, partway
                ' through the import.
                OptionsComboBox16.SelectedIndex = attrib7.InnerText
                attrib8 = settingsNode.Attributes(StringTable.GetString(1772973262))
                OptionsTextBox32.Text = attrib8.InnerText
                attrib9 = settingsNode.Attributes(StringTable.GetString(1772973114))
                OptionsTextBox36.Text = attrib9.InnerText
                attrib10 = settingsNode.Attributes(StringTable.GetString(1772973098))
                ' Combo boxes 8 and 4 are the last conversions that can fail in this handler.
                OptionsComboBox8.SelectedIndex = attrib10.InnerText
                attrib11 = settingsNode.Attributes(StringTable.GetString(1772973061))
                OptionsComboBox4.SelectedIndex = attrib11.InnerText
                attrib12 = settingsNode.Attributes(StringTable.GetString(1772973174))
                OptionsTextBox52.Text = attrib12.InnerText
                attrib13 = settingsNode.Attributes(StringTable.GetString(1772973156))
                OptionsTextBox752.Text = attrib13.InnerText
                attrib14 = settingsNode.Attributes(StringTable.GetString(1772973151))
                OptionsTextBox712.Text = attrib14.InnerText
                attrib15 = settingsNode.Attributes(StringTable.GetString(1772973493))
                OptionsTextBox716.Text = attrib15.InnerText
                attrib16 = settingsNode.Attributes(StringTable.GetString(1772973486))
                OptionsTextBox700.Text = attrib16.InnerText
                attrib17 = settingsNode.Attributes(StringTable.GetString(1772973440))
                ' The eighteenth and last value, matching what ExportOptions writes.
                OptionsTextBox7696.Text = attrib17.InnerText

                ' Runs only when every assignment above succeeded; SaveOptions comes before
                ' ShowOptions.
                SaveOptions()
                ShowOptions()

                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Me.Text)

            Catch excpt As Exception
                ' The shared leading text is followed by the exception type, message and stack
                ' trace.
                MsgBox(StringTable.GetString(1772973573) & excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same layout and attribute keys as the first two groups, with its own inner element key and
    ''' controls. Each key must stay paired with the same control as in ImportLayout.
    ''' </summary>
    Private Sub ExportLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button5.Click
        ' Same dialog setup as the other export handlers, using this handler's title and filter
        ' IDs.
        Dim SFD As New SaveFileDialog()
        SFD.Title = StringTable.GetString(1772972038)
        SFD.Filter = StringTable.GetString(1772972102)
        SFD.RestoreDirectory = True

        ' Cancelling skips writing entirely.
        If SFD.ShowDialog() = DialogResult.OK Then

            Try

                Dim writerSettings As New XmlWriterSettings()
                writerSettings.Indent = True
                writerSettings.NewLineOnAttributes = True

                ' The chosen file is replaced when the writer opens it and closed at End Using,
                ' even if an exception occurs.
                Using xmlWrite As XmlWriter = XmlWriter.Create(SFD.FileName, writerSettings)

                    xmlWrite.WriteStartDocument()
                    xmlWrite.WriteComment(StringTable.GetString(1772970979))
                    xmlWrite.WriteStartElement(StringTable.GetString(1772970774))
                    ' The Layout inner element ID is the only structural name that differs from a
                    ' Settings or Options file.
                    xmlWrite.WriteStartElement(StringTable.GetString(1772972487))

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970866))
                    ' Index values follow the same rule as the other groups: the first item gives
                    ' 0 and an empty selection gives -1.
                    xmlWrite.WriteValue(LayoutComboBox0.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970851))
                    xmlWrite.WriteValue(LayoutTextBox24.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970835))
                    ' Combo boxes 28 and 29 keep the same keys as in the other two groups.
                    xmlWrite.WriteValue(LayoutComboBox28.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772970824))
                    xmlWrite.WriteValue(LayoutComboBox29.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973242))
                    xmlWrite.WriteValue(LayoutTextBox40.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973210))
                    xmlWrite.WriteValue(LayoutTextBox56.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973306))
                    xmlWrite.WriteValue(LayoutTextBox44.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973274))
                    xmlWrite.WriteValue(LayoutComboBox16.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973262))
                    xmlWrite.WriteValue(LayoutTextBox32.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973114))
                    xmlWrite.WriteValue(LayoutTextBox36.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973098))
                    ' Combo boxes 8 and 4 are the last index values; the rest are text.
                    xmlWrite.WriteValue(LayoutComboBox8.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973061))
                    xmlWrite.WriteValue(LayoutComboBox4.SelectedIndex)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973174))
                    xmlWrite.WriteValue(LayoutTextBox52.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973156))
                    ' Under the keys that the other groups pair with text boxes 752, 712, 716 and
                    ' 700, this group writes text boxes 600, 524, 528 and 548.
                    xmlWrite.WriteValue(LayoutTextBox600.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973151))
                    xmlWrite.WriteValue(LayoutTextBox524.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973493))
                    xmlWrite.WriteValue(LayoutTextBox528.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973486))
                    xmlWrite.WriteValue(LayoutTextBox548.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973440))
                    ' The shared last key holds LayoutTextBox4016 here.
                    xmlWrite.WriteValue(LayoutTextBox4016.Text)
                    xmlWrite.WriteEndAttribute()

                    ' This closes the inner element; the root is closed by WriteEndDocument.
                    xmlWrite.WriteEndElement()

                    xmlWrite.WriteEndDocument()
                    ' Buffered output reaches the file before the confirmation is shown.
                    xmlWrite.Flush()


                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)

                End Using

            Catch excpt As Exception
                ' The full exception text is reported with no leading message.
                MsgBox(excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Mirror of ExportLayout. A failure partway leaves earlier controls changed and
    ''' skips SaveLayout and ShowLayout.
    ''' </summary>
    Private Sub ImportLayout(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button6.Click
        ' A new dialog is built with this handler's own title and filter IDs.
        Dim OFD As New OpenFileDialog()
        OFD.Title = StringTable.GetString(1772972336)
        OFD.Filter = StringTable.GetString(1772972405)
        OFD.RestoreDirectory = True

        ' A cancelled dialog leaves the Layout controls unchanged.
        If OFD.ShowDialog = DialogResult.OK Then
            Try

                Dim xmlDoc As New XmlDocument
                Dim settingsNode As XmlNode
                Dim attrib, attrib1, attrib2, attrib3, attrib4, attrib5, attrib6, attrib7, attrib8, attrib9, attrib10, attrib11, attrib12, attrib13, attrib14, attrib15, attrib16, attrib17 As XmlAttribute

                ' External DTDs and entities are not fetched during Load.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(OFD.FileName)
                ' Must select the element written by ExportLayout. A miss leaves
                ' settingsNode as Nothing and the next line throws.
                settingsNode = xmlDoc.SelectSingleNode(StringTable.GetString(1772972594))

                ' A missing key makes this lookup return Nothing, and the next line then throws
                ' NullReferenceException.
                attrib = settingsNode.Attributes(StringTable.GetString(1772970866))
                ' The implicit conversion accepts a number from -1 up to the item count minus one.
                ' An empty or non-numeric value, or a number outside that range, throws and ends
                ' the import here.
                LayoutComboBox0.SelectedIndex = attrib.InnerText
                attrib1 = settingsNode.Attributes(StringTable.GetString(1772970851))
                LayoutTextBox24.Text = attrib1.InnerText
                attrib2 = settingsNode.Attributes(StringTable.GetString(1772970835))
                LayoutComboBox28.SelectedIndex = attrib2.InnerText
                attrib3 = settingsNode.Attributes(StringTable.GetString(1772970824))
                LayoutComboBox29.SelectedIndex = attrib3.InnerText
                attrib4 = settingsNode.Attributes(StringTable.GetString(1772973242))
                LayoutTextBox40.Text = attrib4.InnerText
                attrib5 = settingsNode.Attributes(StringTable.GetString(1772973210))
                LayoutTextBox56.Text = attrib5.InnerText
                attrib6 = settingsNode.Attributes(StringTable.GetString(1772973306))
                LayoutTextBox44.Text = attrib6.InnerText
                attrib7 = settingsNode.Attributes(StringTable.GetString(1772973274))
                ' Setting combo box 16 raises SelectedIndexChanged when the value changes, so its
                ' handlers see the controls in a half-loaded state.
                LayoutComboBox16.SelectedIndex = attrib7.InnerText
                attrib8 = settingsNode.Attributes(StringTable.GetString(1772973262))
                LayoutTextBox32.Text = attrib8.InnerText
                attrib9 = settingsNode.Attributes(StringTable.GetString(1772973114))
                LayoutTextBox36.Text = attrib9.InnerText
                attrib10 = settingsNode.Attributes(StringTable.GetString(1772973098))
                LayoutComboBox8.SelectedIndex = attrib10.InnerText
                attrib11 = settingsNode.Attributes(StringTable.GetString(1772973061))
                LayoutComboBox4.SelectedIndex = attrib11.InnerText
                attrib12 = settingsNode.Attributes(StringTable.GetString(1772973174))
                LayoutTextBox52.Text = attrib12.InnerText
                attrib13 = settingsNode.Attributes(StringTable.GetString(1772973156))
                ' Layout text boxes 600, 524, 528 and 548 take the four values that the other
                ' groups load into 752, 712, 716 and 700.
                LayoutTextBox600.Text = attrib13.InnerText
                attrib14 = settingsNode.Attributes(StringTable.GetString(1772973151))
                LayoutTextBox524.Text = attrib14.InnerText
                attrib15 = settingsNode.Attributes(StringTable.GetString(1772973493))
                LayoutTextBox528.Text = attrib15.InnerText
                attrib16 = settingsNode.Attributes(StringTable.GetString(1772973486))
                LayoutTextBox548.Text = attrib16.InnerText
                attrib17 = settingsNode.Attributes(StringTable.GetString(1772973440))
                ' The last of the eighteen values, matching the ones ExportLayout writes.
                LayoutTextBox4016.Text = attrib17.InnerText

                ' Reached only when every assignment succeeded; SaveLayout is called before
                ' ShowLayout.
                SaveLayout()
                ShowLayout()

                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Me.Text)

            Catch excpt As Exception
                ' The shared leading text is shown with the full exception text.
                MsgBox(StringTable.GetString(1772973573) & excpt.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The fourth group holds only text fields, twelve attributes in all, and uses its own comment
    ''' and root keys. Its attribute keys mostly differ from the other groups. Each must stay paired
    ''' with the same control as in ImportFirstGroup.
    ''' </summary>
    Private Sub ExportFirstGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button11.Click
        ' This handler's own title and filter IDs are used; the dialog is built anew on each
        ' click.
        Dim SFD As New SaveFileDialog()
        SFD.Title = StringTable.GetString(1772972562)
        SFD.Filter = StringTable.GetString(1772972632)
        SFD.RestoreDirectory = True

        ' Cancelling writes nothing.
        If SFD.ShowDialog() = DialogResult.OK Then

            Try

                Dim writerSettings As New XmlWriterSettings()
                writerSettings.Indent = True
                writerSettings.NewLineOnAttributes = True

                ' The file at the chosen path is replaced when the writer opens it.
                Using xmlWrite As XmlWriter = XmlWriter.Create(SFD.FileName, writerSettings)

                    xmlWrite.WriteStartDocument()
                    ' The comment and root IDs here differ from those of the other three groups,
                    ' so these files have a different outer structure.
                    xmlWrite.WriteComment(StringTable.GetString(1772973003))
                    xmlWrite.WriteStartElement(StringTable.GetString(1772972927))
                    ' The inner element name comes from the same ID that the other groups use for
                    ' their first attribute key; in these files that name is an element, not an
                    ' attribute.
                    xmlWrite.WriteStartElement(StringTable.GetString(1772970866))

                    ' Every value in this group is text box content, so no index is written and no
                    ' -1 can appear.
                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772972887))
                    xmlWrite.WriteValue(FirstGroupTextBox16.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772972867))
                    xmlWrite.WriteValue(FirstGroupTextBox20.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975295))
                    xmlWrite.WriteValue(FirstGroupTextBox14.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975248))
                    xmlWrite.WriteValue(FirstGroupTextBox15.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975349))
                    xmlWrite.WriteValue(FirstGroupTextBox24.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975329))
                    xmlWrite.WriteValue(FirstGroupTextBox36.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975314))
                    xmlWrite.WriteValue(FirstGroupTextBox10.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975298))
                    xmlWrite.WriteValue(FirstGroupTextBox11.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975154))
                    xmlWrite.WriteValue(FirstGroupTextBox52.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975143))
                    xmlWrite.WriteValue(FirstGroupTextBox0.Text)
                    xmlWrite.WriteEndAttribute()

                    ' This key ID is also used by the other groups for combo box 8's index, but
                    ' here it holds the contents of FirstGroupTextBox4 as text.
                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772973098))
                    xmlWrite.WriteValue(FirstGroupTextBox4.Text)
                    xmlWrite.WriteEndAttribute()

                    xmlWrite.WriteStartAttribute(StringTable.GetString(1772975146))
                    ' The twelfth and last attribute.
                    xmlWrite.WriteValue(FirstGroupTextBox40.Text)
                    xmlWrite.WriteEndAttribute()

                    ' Only the inner element closes here; WriteEndDocument closes the root.
                    xmlWrite.WriteEndElement()

                    xmlWrite.WriteEndDocument()
                    ' Buffered output reaches the file before the confirmation box appears.
                    xmlWrite.Flush()


                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)

                End Using

            Catch excpt As Exception
                ' The full exception text is shown with no leading message.
                MsgBox(excpt.ToString)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Mirror of ExportFirstGroup. Every value is assigned as text, so no index conversion
    ''' can fail. Failures come only from loading, a missing node or a missing attribute. Fields set
    ''' before the failure keep their new values.
    ''' </summary>
    Private Sub ImportFirstGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button12.Click
        ' This handler's own title and filter IDs are used.
        Dim OFD As New OpenFileDialog()
        OFD.Title = StringTable.GetString(1772975108)
        OFD.Filter = StringTable.GetString(1772975175)
        OFD.RestoreDirectory = True

        ' A cancelled dialog leaves every field as it was.
        If OFD.ShowDialog = DialogResult.OK Then
            Try

                Dim xmlDoc As New XmlDocument
                Dim settingsNode As XmlNode
                ' Twelve variables, one for each attribute that ExportFirstGroup writes.
                Dim attrib, attrib1, attrib2, attrib3, attrib4, attrib5, attrib6, attrib7, attrib8, attrib9, attrib10, attrib11 As XmlAttribute

                ' No resolver means Load will not fetch external DTDs or entities.
                xmlDoc.XmlResolver = Nothing
                xmlDoc.Load(OFD.FileName)
                ' Must select the element written by ExportFirstGroup. A miss leaves
                ' settingsNode as Nothing and the next line throws.
                settingsNode = xmlDoc.SelectSingleNode(StringTable.GetString(1772975462))

                ' Attributes are found by name. A missing one makes the InnerText read on the next
                ' line throw NullReferenceException.
                attrib = settingsNode.Attributes(StringTable.GetString(1772972887))
                ' Any text is accepted, including digits, letters or an empty value; an empty
                ' attribute empties the field.
                FirstGroupTextBox16.Text = attrib.InnerText
                attrib1 = settingsNode.Attributes(StringTable.GetString(1772972867))
                FirstGroupTextBox20.Text = attrib1.InnerText
                attrib2 = settingsNode.Attributes(StringTable.GetString(1772975295))
                FirstGroupTextBox14.Text = attrib2.InnerText
                attrib3 = settingsNode.Attributes(StringTable.GetString(1772975248))
                FirstGroupTextBox15.Text = attrib3.InnerText
                attrib4 = settingsNode.Attributes(StringTable.GetString(1772975349))
                FirstGroupTextBox24.Text = attrib4.InnerText
                attrib5 = settingsNode.Attributes(StringTable.GetString(1772975329))
                FirstGroupTextBox36.Text = attrib5.InnerText
                attrib6 = settingsNode.Attributes(StringTable.GetString(1772975314))
                FirstGroupTextBox10.Text = attrib6.InnerText
                attrib7 = settingsNode.Attributes(StringTable.GetString(1772975298))
                FirstGroupTextBox11.Text = attrib7.InnerText
                attrib8 = settingsNode.Attributes(StringTable.GetString(1772975154))
                FirstGroupTextBox52.Text = attrib8.InnerText
                attrib9 = settingsNode.Attributes(StringTable.GetString(1772975143))
                FirstGroupTextBox0.Text = attrib9.InnerText
                attrib10 = settingsNode.Attributes(StringTable.GetString(1772973098))
                ' This key is the shared ID that other groups use for a combo box index; here the
                ' stored text goes straight into a text box.
                FirstGroupTextBox4.Text = attrib10.InnerText
                attrib11 = settingsNode.Attributes(StringTable.GetString(1772975146))
                ' The last of the twelve fields.
                FirstGroupTextBox40.Text = attrib11.InnerText

                ' Runs only after all twelve fields are set; SaveFirstGroup is called before
                ' ShowFirstGroup.
                SaveFirstGroup()
                ShowFirstGroup()

                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Me.Text)

            Catch excpt As Exception
                ' The shared leading text is followed by the exception type, message and stack
                ' trace.
                MsgBox(StringTable.GetString(1772973573) & excpt.ToString)
            End Try
        End If
    End Sub

End Class
