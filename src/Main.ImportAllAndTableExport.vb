Imports System.Xml

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Reads a full set of values from a user-chosen XML file into the form's controls, then runs
    ''' the dependent save and show steps. Cancelling the dialog leaves everything unchanged.
    ''' </summary>
    Private Sub ImportAll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button24.Click
        ' A new dialog is built on every click, so its title and filter are set fresh each time
        ' rather than carried over from an earlier import.
        Dim OpenFileDialog1 As New OpenFileDialog
        ' Both dialog strings come from StringTable by numeric key. These lines run before the
        ' Try, so an exception raised here is not caught by the handler below.
        OpenFileDialog1.Title = StringTable.GetString(1772976664)
        ' The Filter text must be description and pattern pairs joined by vertical bars. A badly
        ' formed value makes this assignment throw ArgumentException.
        OpenFileDialog1.Filter = StringTable.GetString(1772976733)
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        ' Relative paths used elsewhere therefore do not follow the folder the user browsed to.
        OpenFileDialog1.RestoreDirectory = True
        ' Any other result, such as Cancel or closing the dialog, skips the whole block. No
        ' control is changed and no save, show or load step runs.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' One Try covers the file load, every attribute read and all follow-up calls.
            ' Whichever step fails first ends the import and goes to the single Catch.
            Try
                ' The whole file is parsed into this one in-memory tree. Each SelectSingleNode
                ' below queries that tree, so the file on disk is read only once.
                Dim document As New XmlDocument
                ' Malformed XML or an unreadable file throws here, before any control has been
                ' changed, so the form keeps its previous values in that case.
                document.Load(OpenFileDialog1.FileName)
                ' This one node variable is pointed at each element in turn. A block that left out
                ' its SelectSingleNode would quietly read the previous element's attributes
                ' instead of failing.
                Dim node As XmlNode
                ' Variables 01 to 18 are reused by the three eighteen-name blocks and the six
                ' twelve-name blocks. Reuse works because each value is copied into a control on
                ' the very next line.
                Dim attribute01, attribute02, attribute03, attribute04, attribute05, attribute06, attribute07, attribute08, attribute09, attribute10, attribute11, attribute12, attribute13, attribute14, attribute15, attribute16, attribute17, attribute18 As XmlAttribute
                ' Variables from 19 upward each serve exactly one read in the table sections.
                ' Variables 19 to 27 serve the flat node, 28 to 43 the three nodes that fill
                ' TableTwo boxes, and 44 to 59 the TableThree boxes.
                Dim attribute19, attribute20, attribute21, attribute22, attribute23, attribute24, attribute25, attribute26, attribute27, attribute28, attribute29, attribute30, attribute31, attribute32, attribute33, attribute34, attribute35, attribute36, attribute37, attribute38, attribute39 As XmlAttribute
                Dim attribute40, attribute41, attribute42, attribute43, attribute44, attribute45, attribute46, attribute47, attribute48, attribute49, attribute50, attribute51, attribute52, attribute53, attribute54, attribute55, attribute56, attribute57, attribute58, attribute59 As XmlAttribute

                ' If this path matches no node, the next member access throws and the Catch below
                ' takes over. Fields filled from earlier nodes keep the values from this file,
                ' while later ones keep their previous values, so a failed load can leave a mix of
                ' old and new values.
                node = document.SelectSingleNode(StringTable.GetString(1772976924))
                ' Lookup by attribute name is case-sensitive and yields Nothing when the attribute
                ' is absent. Reading InnerText on Nothing then throws and ends the load at this
                ' point.
                attribute01 = node.Attributes(StringTable.GetString(1772970866))
                ' CInt rejects non-numeric text with an exception. A value with a fractional part
                ' is rounded half to even, so 2.5 becomes 2 and 3.5 becomes 4. The result must lie
                ' between -1 and the combo box's last item index, or setting SelectedIndex throws;
                ' -1 clears the selection.
                SettingsComboBox0.SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.GetString(1772970851))
                ' Text boxes take InnerText as it stands, so an empty attribute clears the box.
                ' Assigning Text raises TextChanged when the value differs, so any handler on
                ' these boxes runs while later fields still hold their old values.
                SettingsTextBox24.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772970835))
                ' Setting SelectedIndex raises SelectedIndexChanged only when the index actually
                ' changes, so combo box handlers can run partway through the load. For example, a
                ' file value of 0 for a box already at 0 raises nothing.
                SettingsComboBox28.SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.GetString(1772970824))
                SettingsComboBox29.SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.GetString(1772973242))
                SettingsTextBox40.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772973210))
                SettingsTextBox56.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772973306))
                SettingsTextBox44.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772973274))
                SettingsComboBox16.SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.GetString(1772973262))
                SettingsTextBox32.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772973114))
                SettingsTextBox36.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                ' This key is also the eleventh name in every twelve-name group block. There the
                ' same key fills a text box, so its text is parsed with CInt here but copied
                ' unchanged there.
                SettingsComboBox8.SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.GetString(1772973061))
                ' This is the last CInt in the block. Positions thirteen to eighteen are copied as
                ' text, so only the first twelve reads can fail on non-numeric text.
                SettingsComboBox4.SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.GetString(1772973174))
                SettingsTextBox52.Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.GetString(1772973156))
                ' Positions fourteen to eighteen map to boxes whose numbers differ between the
                ' Settings, Options and Layout blocks. When a field is added, each block's targets
                ' must be checked one by one rather than derived from another block.
                SettingsTextBox752.Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.GetString(1772973151))
                SettingsTextBox712.Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.GetString(1772973493))
                SettingsTextBox716.Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.GetString(1772973486))
                SettingsTextBox700.Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.GetString(1772973440))
                ' This is the last read of the first node. If an attribute above is absent, the
                ' exception comes before the next SelectSingleNode, so no Options or Layout
                ' control has changed yet.
                SettingsTextBox3168.Text = attribute18.InnerText

                ' Same eighteen attribute names as the first node, read in the same order. The
                ' combo boxes sit at the same positions: first, third, fourth, eighth, eleventh
                ' and twelfth. Only the target controls differ.
                node = document.SelectSingleNode(StringTable.GetString(1772977020))
                attribute01 = node.Attributes(StringTable.GetString(1772970866))
                ' Each combo box checks the index against its own item count. A value that fits
                ' SettingsComboBox0 can still be out of range here if OptionsComboBox0 holds fewer
                ' items.
                OptionsComboBox0.SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.GetString(1772970851))
                OptionsTextBox24.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772970835))
                OptionsComboBox28.SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.GetString(1772970824))
                OptionsComboBox29.SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.GetString(1772973242))
                OptionsTextBox40.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772973210))
                OptionsTextBox56.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772973306))
                OptionsTextBox44.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772973274))
                OptionsComboBox16.SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.GetString(1772973262))
                OptionsTextBox32.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772973114))
                OptionsTextBox36.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                OptionsComboBox8.SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.GetString(1772973061))
                OptionsComboBox4.SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.GetString(1772973174))
                OptionsTextBox52.Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.GetString(1772973156))
                OptionsTextBox752.Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.GetString(1772973151))
                OptionsTextBox712.Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.GetString(1772973493))
                OptionsTextBox716.Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.GetString(1772973486))
                OptionsTextBox700.Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.GetString(1772973440))
                ' The eighteenth value goes to OptionsTextBox7696, while the Settings block used
                ' SettingsTextBox3168. The targets cannot be found by swapping the prefix alone.
                OptionsTextBox7696.Text = attribute18.InnerText

                ' This selects the Layout element, which uses the same eighteen-name list. If the
                ' path matches more than one element, SelectSingleNode returns the first in
                ' document order and ignores the rest.
                node = document.SelectSingleNode(StringTable.GetString(1772976988))
                attribute01 = node.Attributes(StringTable.GetString(1772970866))
                LayoutComboBox0.SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.GetString(1772970851))
                LayoutTextBox24.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772970835))
                LayoutComboBox28.SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.GetString(1772970824))
                LayoutComboBox29.SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.GetString(1772973242))
                LayoutTextBox40.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772973210))
                LayoutTextBox56.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772973306))
                LayoutTextBox44.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772973274))
                LayoutComboBox16.SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.GetString(1772973262))
                LayoutTextBox32.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772973114))
                LayoutTextBox36.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                LayoutComboBox8.SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.GetString(1772973061))
                LayoutComboBox4.SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.GetString(1772973174))
                LayoutTextBox52.Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.GetString(1772973156))
                LayoutTextBox600.Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.GetString(1772973151))
                LayoutTextBox524.Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.GetString(1772973493))
                LayoutTextBox528.Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.GetString(1772973486))
                LayoutTextBox548.Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.GetString(1772973440))
                ' After this read all three eighteen-name blocks are done. A failure from here on
                ' leaves Settings, Options and Layout holding values from the file.
                LayoutTextBox4016.Text = attribute18.InnerText

                ' This starts a run of six nodes that share one list of twelve attribute names.
                ' These nodes fill text boxes only, so no numeric parsing happens for them. The
                ' eleventh name is the same one used in the eighteen-name blocks.
                node = document.SelectSingleNode(StringTable.GetString(1772946620))
                ' The boxes receive values in this number order: 16, 20, 14, 15, 24, 36, 10, 11,
                ' 52, 0, 4, 40. Box numbers do not follow attribute order, so pair each key with
                ' the box on the line below it.
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                FirstGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                FirstGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                FirstGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                FirstGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                FirstGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                FirstGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                FirstGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                FirstGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                FirstGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                FirstGroupTextBox0.Text = attribute10.InnerText
                ' This key is the one read with CInt into combo boxes above. Here the text goes
                ' straight into a text box, so "2.5" stays "2.5" instead of being rounded.
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                FirstGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                FirstGroupTextBox40.Text = attribute12.InnerText

                ' This is the second group element. Its twelve keys and their order match the
                ' first group; only the element path and the SecondGroup boxes change.
                node = document.SelectSingleNode(StringTable.GetString(1772946578))
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                SecondGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                SecondGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                SecondGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                SecondGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                SecondGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                SecondGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                SecondGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                SecondGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                SecondGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                SecondGroupTextBox0.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                SecondGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                SecondGroupTextBox40.Text = attribute12.InnerText

                ' This is the third group element. It uses the same keys in the same order, and
                ' only the element path and target boxes change.
                node = document.SelectSingleNode(StringTable.GetString(1772946672))
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                ThirdGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                ThirdGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                ThirdGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                ThirdGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                ThirdGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                ThirdGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                ThirdGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                ThirdGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                ThirdGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                ThirdGroupTextBox0.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                ThirdGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                ThirdGroupTextBox40.Text = attribute12.InnerText

                ' The fourth group element keeps the twelve keys, but its last value goes to a
                ' different box number than in the other groups.
                node = document.SelectSingleNode(StringTable.GetString(1772946646))
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                FourthGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                FourthGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                FourthGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                FourthGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                FourthGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                FourthGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                FourthGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                FourthGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                FourthGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                FourthGroupTextBox0.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                FourthGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                ' The twelfth value goes to FourthGroupTextBox48, while the other five group
                ' blocks put the same key into their box 40.
                FourthGroupTextBox48.Text = attribute12.InnerText

                ' The fifth group uses the same keys and the same box numbers as groups one to
                ' three and six.
                node = document.SelectSingleNode(StringTable.GetString(1772946484))
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                FifthGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                FifthGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                FifthGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                FifthGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                FifthGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                FifthGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                FifthGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                FifthGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                FifthGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                FifthGroupTextBox0.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                FifthGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                FifthGroupTextBox40.Text = attribute12.InnerText

                ' This is the sixth and last group element. Once it is read, every control filled
                ' by the twelve-name and eighteen-name lists holds values from the file.
                node = document.SelectSingleNode(StringTable.GetString(1772946453))
                attribute01 = node.Attributes(StringTable.GetString(1772972887))
                SixthGroupTextBox16.Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.GetString(1772972867))
                SixthGroupTextBox20.Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.GetString(1772975295))
                SixthGroupTextBox14.Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.GetString(1772975248))
                SixthGroupTextBox15.Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.GetString(1772975349))
                SixthGroupTextBox24.Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.GetString(1772975329))
                SixthGroupTextBox36.Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.GetString(1772975314))
                SixthGroupTextBox10.Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.GetString(1772975298))
                SixthGroupTextBox11.Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.GetString(1772975154))
                SixthGroupTextBox52.Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.GetString(1772975143))
                SixthGroupTextBox0.Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.GetString(1772973098))
                SixthGroupTextBox4.Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.GetString(1772975146))
                SixthGroupTextBox40.Text = attribute12.InnerText

                ' These nine boxes and the attribute names read here are the same ones
                ' ExportTableOne writes, in the same order.
                node = document.SelectSingleNode(StringTable.GetString(1772946442))
                ' Each key in this node fills exactly one box. None of these keys appears in the
                ' group lists or the eighteen-name lists above.
                attribute19 = node.Attributes(StringTable.GetString(1772976526))
                TableOneTextBox84.Text = attribute19.InnerText
                attribute20 = node.Attributes(StringTable.GetString(1772976632))
                TableOneTextBox88.Text = attribute20.InnerText
                attribute21 = node.Attributes(StringTable.GetString(1772976597))
                TableOneTextBox96.Text = attribute21.InnerText
                attribute22 = node.Attributes(StringTable.GetString(1772976581))
                TableOneTextBox92.Text = attribute22.InnerText
                attribute23 = node.Attributes(StringTable.GetString(1772976436))
                TableOneTextBox124.Text = attribute23.InnerText
                attribute24 = node.Attributes(StringTable.GetString(1772976422))
                TableOneTextBox64.Text = attribute24.InnerText
                attribute25 = node.Attributes(StringTable.GetString(1772976401))
                TableOneTextBox120.Text = attribute25.InnerText
                attribute26 = node.Attributes(StringTable.GetString(1772976386))
                TableOneTextBox0.Text = attribute26.InnerText
                attribute27 = node.Attributes(StringTable.GetString(1772976482))
                TableOneTextBox12.Text = attribute27.InnerText

                ' The boxes read from this node and the next two are the ones ExportTableTwo
                ' writes into its three child elements. Each element uses the same attribute names
                ' as the node read here.
                node = document.SelectSingleNode(StringTable.GetString(1772946515))
                ' These four keys are the first four of the flat TableOne node. Here they fill
                ' TableTwoTextBox108, 112, 120 and 116, in that order.
                attribute28 = node.Attributes(StringTable.GetString(1772976526))
                TableTwoTextBox108.Text = attribute28.InnerText
                attribute29 = node.Attributes(StringTable.GetString(1772976632))
                TableTwoTextBox112.Text = attribute29.InnerText
                attribute30 = node.Attributes(StringTable.GetString(1772976597))
                TableTwoTextBox120.Text = attribute30.InnerText
                attribute31 = node.Attributes(StringTable.GetString(1772976581))
                TableTwoTextBox116.Text = attribute31.InnerText

                ' This second nested node uses the same four keys to fill TableTwoTextBox44, 48,
                ' 56 and 52. Only the element path tells these two nodes apart.
                node = document.SelectSingleNode(StringTable.GetString(1772946863))
                attribute32 = node.Attributes(StringTable.GetString(1772976526))
                TableTwoTextBox44.Text = attribute32.InnerText
                attribute33 = node.Attributes(StringTable.GetString(1772976632))
                TableTwoTextBox48.Text = attribute33.InnerText
                attribute34 = node.Attributes(StringTable.GetString(1772976597))
                TableTwoTextBox56.Text = attribute34.InnerText
                attribute35 = node.Attributes(StringTable.GetString(1772976581))
                TableTwoTextBox52.Text = attribute35.InnerText

                ' This node has eight keys. The first three, plus the fifth and sixth, match the
                ' flat node's fifth to ninth keys; the fourth, seventh and eighth appear only in
                ' the eight-key nodes.
                node = document.SelectSingleNode(StringTable.GetString(1772946936))
                attribute36 = node.Attributes(StringTable.GetString(1772976436))
                TableTwoTextBox148.Text = attribute36.InnerText
                attribute37 = node.Attributes(StringTable.GetString(1772976422))
                TableTwoTextBox84.Text = attribute37.InnerText
                attribute38 = node.Attributes(StringTable.GetString(1772976401))
                TableTwoTextBox144.Text = attribute38.InnerText
                attribute39 = node.Attributes(StringTable.GetString(1772976887))
                TableTwoTextBox80.Text = attribute39.InnerText
                attribute40 = node.Attributes(StringTable.GetString(1772976386))
                TableTwoTextBox0.Text = attribute40.InnerText
                attribute41 = node.Attributes(StringTable.GetString(1772976482))
                TableTwoTextBox12.Text = attribute41.InnerText
                attribute42 = node.Attributes(StringTable.GetString(1772976865))
                TableTwoTextBox24.Text = attribute42.InnerText
                attribute43 = node.Attributes(StringTable.GetString(1772976838))
                TableTwoTextBox36.Text = attribute43.InnerText

                ' Neither save handler in this class writes the boxes filled from this node or the
                ' two after it. This node reuses the four attribute names of the node at the start
                ' of the nested group.
                node = document.SelectSingleNode(StringTable.GetString(1772946892))
                attribute44 = node.Attributes(StringTable.GetString(1772976526))
                TableThreeTextBox108.Text = attribute44.InnerText
                attribute45 = node.Attributes(StringTable.GetString(1772976632))
                TableThreeTextBox112.Text = attribute45.InnerText
                attribute46 = node.Attributes(StringTable.GetString(1772976597))
                TableThreeTextBox120.Text = attribute46.InnerText
                attribute47 = node.Attributes(StringTable.GetString(1772976581))
                TableThreeTextBox116.Text = attribute47.InnerText

                ' This is TableThree's second four-key node. It fills boxes 44, 48, 56 and 52, the
                ' same box numbers as the matching TableTwo node.
                node = document.SelectSingleNode(StringTable.GetString(1772946712))
                attribute48 = node.Attributes(StringTable.GetString(1772976526))
                TableThreeTextBox44.Text = attribute48.InnerText
                attribute49 = node.Attributes(StringTable.GetString(1772976632))
                TableThreeTextBox48.Text = attribute49.InnerText
                attribute50 = node.Attributes(StringTable.GetString(1772976597))
                TableThreeTextBox56.Text = attribute50.InnerText
                attribute51 = node.Attributes(StringTable.GetString(1772976581))
                TableThreeTextBox52.Text = attribute51.InnerText

                ' Same eight attribute names as the third nested node, mapped to a different set
                ' of boxes.
                node = document.SelectSingleNode(StringTable.GetString(1772946773))
                attribute52 = node.Attributes(StringTable.GetString(1772976436))
                TableThreeTextBox148.Text = attribute52.InnerText
                attribute53 = node.Attributes(StringTable.GetString(1772976422))
                TableThreeTextBox84.Text = attribute53.InnerText
                attribute54 = node.Attributes(StringTable.GetString(1772976401))
                TableThreeTextBox144.Text = attribute54.InnerText
                attribute55 = node.Attributes(StringTable.GetString(1772976887))
                TableThreeTextBox80.Text = attribute55.InnerText
                attribute56 = node.Attributes(StringTable.GetString(1772976386))
                TableThreeTextBox0.Text = attribute56.InnerText
                attribute57 = node.Attributes(StringTable.GetString(1772976482))
                TableThreeTextBox12.Text = attribute57.InnerText
                attribute58 = node.Attributes(StringTable.GetString(1772976865))
                TableThreeTextBox24.Text = attribute58.InnerText
                attribute59 = node.Attributes(StringTable.GetString(1772976838))
                TableThreeTextBox36.Text = attribute59.InnerText

                ' These calls run only after every node above has been read without an exception,
                ' so they see the complete set from the file. If one of them throws, the fields
                ' keep the loaded values, the calls after it in this list are skipped, and the
                ' error message is shown instead of the success message.
                SaveFirstGroup()
                SaveSecondGroup()
                SaveThirdGroup()
                SaveFourthGroup()
                SaveFifthGroup()
                SaveSixthGroup()
                ' After the six groups, Layout, Options and Settings are saved in that order. They
                ' are shown below in a different order: Layout, Settings, Options.
                SaveLayout()
                SaveOptions()
                SaveSettings()
                ShowLayout()
                ShowSettings()
                ShowOptions()
                ' The six groups are shown in order one to six, after the Layout, Settings and
                ' Options show steps, although they were saved before those steps.
                ShowFirstGroup()
                ShowSecondGroup()
                ShowThirdGroup()
                ShowFourthGroup()
                ShowFifthGroup()
                ShowSixthGroup()
                ' Each table section pairs a Save call with its Load call directly after it, and
                ' the three pairs run one, two, three. These are the last steps before the success
                ' message.
                SaveTableOne()
                LoadTableOne()
                SaveTableTwo()
                LoadTableTwo()
                SaveTableThree()
                LoadTableThree()

                ' Reached only when every read and every call above finished without an exception.
                MsgBox(StringTable.GetString(1772973626), MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' ex.ToString includes the exception type and stack trace, not just the message
                ' text, after the fixed prefix.
                MsgBox(StringTable.GetString(1772973573) & ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes nine values as attributes of a single root element to a user-chosen file. Box texts
    ''' are written as they stand, with no number or range check, so an empty box becomes an empty
    ''' attribute.
    ''' </summary>
    Private Sub ExportTableOne(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveXFGValuesToolStripMenuItem.Click
        ' A fresh dialog is built on each click, as in the import handler. Its title and filter
        ' keys differ from the import ones, so the two dialogs can offer different file patterns.
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = StringTable.GetString(1772947129)
        ' The same Filter format rule applies: description and pattern pairs joined by vertical
        ' bars, or the assignment throws. This line runs before the Try, so that error is not
        ' caught here.
        SaveFileDialog1.Filter = StringTable.GetString(1772947174)
        ' Because the working directory is reset after the dialog closes, only the full path in
        ' FileName points to the chosen file.
        SaveFileDialog1.RestoreDirectory = True
        ' DialogResult.OK here is the same enum value the import handler checks. Any other result
        ' leaves the disk untouched.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' The Try also covers XmlWriter.Create. A folder without write access, or a file
            ' locked by another process, ends in the error box rather than escaping the handler.
            Try
                Dim settings As New XmlWriterSettings
                ' Indent puts nested elements on their own lines with the default two-space
                ' indent. It changes only the layout, not the values stored.
                settings.Indent = True
                ' With Indent on, this puts every attribute on its own line. Without Indent it
                ' would have no effect.
                settings.NewLineOnAttributes = True
                ' XmlWriter.Create replaces any existing file at this path when it opens it,
                ' before any value is written.
                Using xmlwr As XmlWriter = XmlWriter.Create(SaveFileDialog1.FileName, settings)
                    ' With default settings the declaration and file are UTF-8 with a byte order
                    ' mark.
                    xmlwr.WriteStartDocument()
                    ' WriteComment throws ArgumentException if the text contains "--" or ends with
                    ' "-", so the comment strings must avoid both.
                    xmlwr.WriteComment(StringTable.GetString(1772970979))
                    ' The first comment uses the same key as ExportTableTwo, and this second one
                    ' uses a key of its own. The two file kinds share their first comment and
                    ' differ in the second.
                    xmlwr.WriteComment(StringTable.GetString(1772947026))
                    ' The root element has the same name as in ExportTableTwo. Here the nine
                    ' values are attributes of the root itself, with no child elements.
                    xmlwr.WriteStartElement(StringTable.GetString(1772947384))
                    ' Each WriteStartAttribute, WriteValue and WriteEndAttribute triple writes one
                    ' name="value" pair. WriteValue on a String escapes characters such as the
                    ' ampersand, less-than sign and quote, so box text containing them still
                    ' yields well-formed XML.
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976526))
                    ' An attribute name may appear only once per element, and the writer throws on
                    ' a repeat. A new field therefore needs a key not already used on this
                    ' element.
                    xmlwr.WriteValue(TableOneTextBox84.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976632))
                    xmlwr.WriteValue(TableOneTextBox88.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976597))
                    xmlwr.WriteValue(TableOneTextBox96.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976581))
                    xmlwr.WriteValue(TableOneTextBox92.Text)
                    xmlwr.WriteEndAttribute()
                    ' The fifth to ninth keys here reappear on ExportTableTwo's third child
                    ' element, where three keys of that element's own join them.
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976436))
                    xmlwr.WriteValue(TableOneTextBox124.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976422))
                    xmlwr.WriteValue(TableOneTextBox64.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976401))
                    xmlwr.WriteValue(TableOneTextBox120.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976386))
                    xmlwr.WriteValue(TableOneTextBox0.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976482))
                    xmlwr.WriteValue(TableOneTextBox12.Text)
                    xmlwr.WriteEndAttribute()
                    ' The root has no child content, so WriteEndElement closes it as an empty
                    ' element ending in a slash. Its attributes are its only data.
                    xmlwr.WriteEndElement()
                    ' WriteEndDocument closes any element still open and completes the document.
                    xmlwr.WriteEndDocument()
                    ' Flush pushes buffered output to the file before the success message appears.
                    ' The file stays open until the message box is closed, because disposal
                    ' happens at End Using.
                    xmlwr.Flush()
                    ' ExportTableTwo uses the same success key, so both exports report success
                    ' with one message.
                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)
                End Using
            Catch ex As Exception
                ' Unlike the load handler, this error message has no prefix text.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes three child elements under one root, one per node group, to a user-chosen file. The
    ''' first two elements carry the same attribute names and are told apart only by element name.
    ''' </summary>
    Private Sub ExportTableTwo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveXRGValuesToolStripMenuItem.Click
        ' This follows the same dialog pattern as ExportTableOne, with its own title and filter
        ' keys.
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = StringTable.GetString(1772947350)
        ' The same Filter format rule applies, and this line also sits before the Try, so an error
        ' here is not caught by this handler.
        SaveFileDialog1.Filter = StringTable.GetString(1772947423)
        SaveFileDialog1.RestoreDirectory = True
        ' Only OK continues. Otherwise no file is created or overwritten.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings
                ' The writer settings match the flat export: indented output with each attribute
                ' on its own line.
                settings.Indent = True
                settings.NewLineOnAttributes = True
                ' As in ExportTableOne, an existing file at this path is replaced as soon as the
                ' writer opens it.
                Using xmlwr As XmlWriter = XmlWriter.Create(SaveFileDialog1.FileName, settings)
                    xmlwr.WriteStartDocument()
                    ' The first comment key is shared with ExportTableOne, and the second one
                    ' belongs to this file kind.
                    xmlwr.WriteComment(StringTable.GetString(1772970979))
                    xmlwr.WriteComment(StringTable.GetString(1772947275))
                    ' Same root element name as the flat file. The two file types differ in
                    ' whether the values sit on the root itself or on child elements.
                    xmlwr.WriteStartElement(StringTable.GetString(1772947384))

                    ' Each child element must be closed before the next one starts, or the
                    ' following attributes would land on the wrong element.
                    xmlwr.WriteStartElement(StringTable.GetString(1772976807))
                    ' The four keys on this first child match the first four keys on
                    ' ExportTableOne's root. The two file kinds overlap in attribute names even
                    ' though the boxes they come from differ.
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976526))
                    ' Values come from TableTwoTextBox108, 112, 120 and 116, written in the same
                    ' order in which ImportAll fills those boxes.
                    xmlwr.WriteValue(TableTwoTextBox108.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976632))
                    xmlwr.WriteValue(TableTwoTextBox112.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976597))
                    xmlwr.WriteValue(TableTwoTextBox120.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976581))
                    xmlwr.WriteValue(TableTwoTextBox116.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()

                    ' The second child has a different element name but the same four attribute
                    ' keys, and it carries TableTwoTextBox44, 48, 56 and 52. A reader must pick it
                    ' out by element name.
                    xmlwr.WriteStartElement(StringTable.GetString(1772976784))
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976526))
                    xmlwr.WriteValue(TableTwoTextBox44.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976632))
                    xmlwr.WriteValue(TableTwoTextBox48.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976597))
                    xmlwr.WriteValue(TableTwoTextBox56.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976581))
                    xmlwr.WriteValue(TableTwoTextBox52.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()

                    ' The third child carries eight keys. It is the only element in this handler
                    ' that gets keys beyond the first four.
                    xmlwr.WriteStartElement(StringTable.GetString(1772976770))
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976436))
                    xmlwr.WriteValue(TableTwoTextBox148.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976422))
                    xmlwr.WriteValue(TableTwoTextBox84.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976401))
                    xmlwr.WriteValue(TableTwoTextBox144.Text)
                    xmlwr.WriteEndAttribute()
                    ' This fourth key, together with the last two on this element, appears in
                    ' neither ExportTableOne nor the two four-key children.
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976887))
                    xmlwr.WriteValue(TableTwoTextBox80.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976386))
                    xmlwr.WriteValue(TableTwoTextBox0.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976482))
                    xmlwr.WriteValue(TableTwoTextBox12.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976865))
                    xmlwr.WriteValue(TableTwoTextBox24.Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.GetString(1772976838))
                    xmlwr.WriteValue(TableTwoTextBox36.Text)
                    xmlwr.WriteEndAttribute()
                    ' This closes the third child, while the root is still open at this point.
                    xmlwr.WriteEndElement()

                    ' Closes the root. WriteEndDocument would also close any open element, but
                    ' this call keeps the nesting balanced as written.
                    xmlwr.WriteEndElement()
                    ' With the root already closed, this only completes the document, and nothing
                    ' further is written.
                    xmlwr.WriteEndDocument()
                    ' Flush pushes buffered output before the success message. As in the flat
                    ' export, disposal at End Using still comes after the message box.
                    xmlwr.Flush()
                    ' This is the same success message key as in ExportTableOne.
                    MsgBox(StringTable.GetString(1772973566), MsgBoxStyle.Information, Me.Text)
                End Using
            Catch ex As Exception
                ' The full exception text is shown with no prefix. If the failure comes after
                ' Create, the Using block still disposes the writer, so whatever was written up to
                ' that point can remain in the file.
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
End Class
