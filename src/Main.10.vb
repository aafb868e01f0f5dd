Imports System.Xml

Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Reads a full set of values from a user-chosen XML file into the form's controls, then runs
    ''' the dependent save and show steps. Cancelling the dialog leaves everything unchanged.
    ''' </summary>
    Private Sub LoadSettingsClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button24.Click
        Dim OpenFileDialog1 As New OpenFileDialog
        OpenFileDialog1.Title = StringTable.ag(1772976664)
        OpenFileDialog1.Filter = StringTable.ag(1772976733)
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        ' Relative paths used elsewhere therefore do not follow the folder the user browsed to.
        OpenFileDialog1.RestoreDirectory = True
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Dim xnaxml As New XmlDocument
                ' Malformed XML or an unreadable file throws here, before any control has been
                ' changed, so the form keeps its previous values in that case.
                xnaxml.Load(OpenFileDialog1.FileName)
                Dim node As XmlNode
                Dim attribute01, attribute02, attribute03, attribute04, attribute05, attribute06, attribute07, attribute08, attribute09, attribute10, attribute11, attribute12, attribute13, attribute14, attribute15, attribute16, attribute17, attribute18 As XmlAttribute
                Dim attribute19, attribute20, attribute21, attribute22, attribute23, attribute24, attribute25, attribute26, attribute27, attribute28, attribute29, attribute30, attribute31, attribute32, attribute33, attribute34, attribute35, attribute36, attribute37, attribute38, attribute39 As XmlAttribute
                Dim attribute40, attribute41, attribute42, attribute43, attribute44, attribute45, attribute46, attribute47, attribute48, attribute49, attribute50, attribute51, attribute52, attribute53, attribute54, attribute55, attribute56, attribute57, attribute58, attribute59 As XmlAttribute

                ' If this path matches no node, the next member access throws and the Catch below
                ' takes over. Fields filled from earlier nodes keep the values from this file,
                ' while later ones keep their previous values, so a failed load can leave a mix of
                ' old and new values.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772976924))
                ' Lookup by attribute name is case-sensitive and yields Nothing when the attribute
                ' is absent. Reading InnerText on Nothing then throws and ends the load at this
                ' point.
                attribute01 = node.Attributes(StringTable.ag(1772970866))
                ' CInt rejects non-numeric text with an exception. A value with a fractional part
                ' is rounded half to even, so 2.5 becomes 2 and 3.5 becomes 4. The result must lie
                ' between -1 and the combo box's last item index, or setting SelectedIndex throws;
                ' -1 clears the selection.
                GetComboBox01().SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.ag(1772970851))
                GetInputBox302().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772970835))
                GetComboBox02().SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.ag(1772970824))
                GetComboBox03().SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.ag(1772973242))
                GetInputBox312().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772973210))
                GetInputBox322().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772973306))
                GetInputBox332().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772973274))
                GetComboBox04().SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.ag(1772973262))
                GetInputBox352().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772973114))
                GetInputBox342().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetComboBox06().SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.ag(1772973061))
                GetComboBox05().SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.ag(1772973174))
                GetInputBox372().Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.ag(1772973156))
                GetInputBox362().Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.ag(1772973151))
                GetInputBox392().Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.ag(1772973493))
                GetInputBox382().Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.ag(1772973486))
                GetInputBox402().Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.ag(1772973440))
                InputBox17().Text = attribute18.InnerText

                ' Same eighteen attribute names as the first node, read in the same order. The
                ' combo boxes sit at the same positions: first, third, fourth, eighth, eleventh
                ' and twelfth. Only the target controls differ.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772977020))
                attribute01 = node.Attributes(StringTable.ag(1772970866))
                GetComboBox10().SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.ag(1772970851))
                InputBox03().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772970835))
                ComboBox02().SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.ag(1772970824))
                ComboBox01().SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.ag(1772973242))
                InputBox022().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772973210))
                GetInputBox49().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772973306))
                GetInputBox48().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772973274))
                GetComboBox09().SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.ag(1772973262))
                GetInputBox47().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772973114))
                GetInputBox46().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetComboBox08().SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.ag(1772973061))
                GetComboBox07().SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.ag(1772973174))
                GetInputBox45().Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.ag(1772973156))
                GetInputBox442().Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.ag(1772973151))
                GetInputBox432().Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.ag(1772973493))
                GetInputBox422().Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.ag(1772973486))
                GetInputBox412().Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.ag(1772973440))
                InputBox16().Text = attribute18.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772976988))
                attribute01 = node.Attributes(StringTable.ag(1772970866))
                ComboBox09().SelectedIndex = CInt(attribute01.InnerText)
                attribute02 = node.Attributes(StringTable.ag(1772970851))
                InputBox14().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772970835))
                ComboBox08().SelectedIndex = CInt(attribute03.InnerText)
                attribute04 = node.Attributes(StringTable.ag(1772970824))
                ComboBox07().SelectedIndex = CInt(attribute04.InnerText)
                attribute05 = node.Attributes(StringTable.ag(1772973242))
                InputBox13().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772973210))
                InputBox12().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772973306))
                InputBox11().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772973274))
                ComboBox06().SelectedIndex = CInt(attribute08.InnerText)
                attribute09 = node.Attributes(StringTable.ag(1772973262))
                InputBox10().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772973114))
                InputBox09().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetComboBox11().SelectedIndex = CInt(attribute11.InnerText)
                attribute12 = node.Attributes(StringTable.ag(1772973061))
                ComboBox04().SelectedIndex = CInt(attribute12.InnerText)
                attribute13 = node.Attributes(StringTable.ag(1772973174))
                InputBox08().Text = attribute13.InnerText
                attribute14 = node.Attributes(StringTable.ag(1772973156))
                InputBox07().Text = attribute14.InnerText
                attribute15 = node.Attributes(StringTable.ag(1772973151))
                InputBox06().Text = attribute15.InnerText
                attribute16 = node.Attributes(StringTable.ag(1772973493))
                InputBox05().Text = attribute16.InnerText
                attribute17 = node.Attributes(StringTable.ag(1772973486))
                InputBox04().Text = attribute17.InnerText
                attribute18 = node.Attributes(StringTable.ag(1772973440))
                InputBox15().Text = attribute18.InnerText

                ' This starts a run of six nodes that share one list of twelve attribute names.
                ' These nodes fill text boxes only, so no numeric parsing happens for them. The
                ' eleventh name is the same one used in the eighteen-name blocks.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772946620))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox12().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox11().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox10().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox09().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox08().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox07().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox06().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox05().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox04().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox03().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox02().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox01().Text = attribute12.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946578))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox292().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox282().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox272().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox262().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox252().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox24().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox232().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox222().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox212().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox202().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox192().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox182().Text = attribute12.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946672))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox172().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox16().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox15().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox142().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox13().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox122().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox112().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox102().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox092().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox082().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox072().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox062().Text = attribute12.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946646))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox052().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox042().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox032().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox022().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox44().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox43().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox42().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox41().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox40().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox39().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox38().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox37().Text = attribute12.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946484))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox50().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox23().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox22().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox21().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox20().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox19().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox18().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox17().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox51().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox52().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox14().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox53().Text = attribute12.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946453))
                attribute01 = node.Attributes(StringTable.ag(1772972887))
                GetInputBox36().Text = attribute01.InnerText
                attribute02 = node.Attributes(StringTable.ag(1772972867))
                GetInputBox35().Text = attribute02.InnerText
                attribute03 = node.Attributes(StringTable.ag(1772975295))
                GetInputBox34().Text = attribute03.InnerText
                attribute04 = node.Attributes(StringTable.ag(1772975248))
                GetInputBox33().Text = attribute04.InnerText
                attribute05 = node.Attributes(StringTable.ag(1772975349))
                GetInputBox32().Text = attribute05.InnerText
                attribute06 = node.Attributes(StringTable.ag(1772975329))
                GetInputBox31().Text = attribute06.InnerText
                attribute07 = node.Attributes(StringTable.ag(1772975314))
                GetInputBox30().Text = attribute07.InnerText
                attribute08 = node.Attributes(StringTable.ag(1772975298))
                GetInputBox29().Text = attribute08.InnerText
                attribute09 = node.Attributes(StringTable.ag(1772975154))
                GetInputBox28().Text = attribute09.InnerText
                attribute10 = node.Attributes(StringTable.ag(1772975143))
                GetInputBox27().Text = attribute10.InnerText
                attribute11 = node.Attributes(StringTable.ag(1772973098))
                GetInputBox26().Text = attribute11.InnerText
                attribute12 = node.Attributes(StringTable.ag(1772975146))
                GetInputBox25().Text = attribute12.InnerText

                ' These nine boxes and the attribute names read here are the same ones
                ' SaveFlatXmlClick writes, in the same order.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772946442))
                attribute19 = node.Attributes(StringTable.ag(1772976526))
                KeyFilteredBox15().Text = attribute19.InnerText
                attribute20 = node.Attributes(StringTable.ag(1772976632))
                InputBox01().Text = attribute20.InnerText
                attribute21 = node.Attributes(StringTable.ag(1772976597))
                KeyFilteredBox22().Text = attribute21.InnerText
                attribute22 = node.Attributes(StringTable.ag(1772976581))
                KeyFilteredBox19().Text = attribute22.InnerText
                attribute23 = node.Attributes(StringTable.ag(1772976436))
                InputBox092().Text = attribute23.InnerText
                attribute24 = node.Attributes(StringTable.ag(1772976422))
                InputBox102().Text = attribute24.InnerText
                attribute25 = node.Attributes(StringTable.ag(1772976401))
                KeyFilteredBox30().Text = attribute25.InnerText
                attribute26 = node.Attributes(StringTable.ag(1772976386))
                InputBox132().Text = attribute26.InnerText
                attribute27 = node.Attributes(StringTable.ag(1772976482))
                InputBox142().Text = attribute27.InnerText

                ' The boxes read from this node and the next two are the ones SaveNestedXmlClick
                ' writes into its three child elements. Each element uses the same attribute names
                ' as the node read here.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772946515))
                attribute28 = node.Attributes(StringTable.ag(1772976526))
                KeyFilteredBox16().Text = attribute28.InnerText
                attribute29 = node.Attributes(StringTable.ag(1772976632))
                KeyFilteredBox4().Text = attribute29.InnerText
                attribute30 = node.Attributes(StringTable.ag(1772976597))
                KeyFilteredBox23().Text = attribute30.InnerText
                attribute31 = node.Attributes(StringTable.ag(1772976581))
                KeyFilteredBox20().Text = attribute31.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946863))
                attribute32 = node.Attributes(StringTable.ag(1772976526))
                KeyFilteredBox6().Text = attribute32.InnerText
                attribute33 = node.Attributes(StringTable.ag(1772976632))
                KeyFilteredBox8().Text = attribute33.InnerText
                attribute34 = node.Attributes(StringTable.ag(1772976597))
                KeyFilteredBox10().Text = attribute34.InnerText
                attribute35 = node.Attributes(StringTable.ag(1772976581))
                KeyFilteredBox26().Text = attribute35.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946936))
                attribute36 = node.Attributes(StringTable.ag(1772976436))
                KeyFilteredBox13().Text = attribute36.InnerText
                attribute37 = node.Attributes(StringTable.ag(1772976422))
                KeyFilteredBox14().Text = attribute37.InnerText
                attribute38 = node.Attributes(StringTable.ag(1772976401))
                KeyFilteredBox31().Text = attribute38.InnerText
                attribute39 = node.Attributes(StringTable.ag(1772976887))
                KeyFilteredBox28().Text = attribute39.InnerText
                attribute40 = node.Attributes(StringTable.ag(1772976386))
                KeyFilteredBox12().Text = attribute40.InnerText
                attribute41 = node.Attributes(StringTable.ag(1772976482))
                KeyFilteredBox11().Text = attribute41.InnerText
                attribute42 = node.Attributes(StringTable.ag(1772976865))
                KeyFilteredBox9().Text = attribute42.InnerText
                attribute43 = node.Attributes(StringTable.ag(1772976838))
                KeyFilteredBox7().Text = attribute43.InnerText

                ' Neither save handler in this class writes the boxes filled from this node or the
                ' two after it. This node reuses the four attribute names of the node at the start
                ' of the nested group.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772946892))
                attribute44 = node.Attributes(StringTable.ag(1772976526))
                KeyFilteredBox17().Text = attribute44.InnerText
                attribute45 = node.Attributes(StringTable.ag(1772976632))
                KeyFilteredBox5().Text = attribute45.InnerText
                attribute46 = node.Attributes(StringTable.ag(1772976597))
                KeyFilteredBox21().Text = attribute46.InnerText
                attribute47 = node.Attributes(StringTable.ag(1772976581))
                KeyFilteredBox18().Text = attribute47.InnerText

                node = xnaxml.SelectSingleNode(StringTable.ag(1772946712))
                attribute48 = node.Attributes(StringTable.ag(1772976526))
                KeyFilteredBox3().Text = attribute48.InnerText
                attribute49 = node.Attributes(StringTable.ag(1772976632))
                KeyFilteredBox2().Text = attribute49.InnerText
                attribute50 = node.Attributes(StringTable.ag(1772976597))
                InputBox152().Text = attribute50.InnerText
                attribute51 = node.Attributes(StringTable.ag(1772976581))
                KeyFilteredBox24().Text = attribute51.InnerText

                ' Same eight attribute names as the third nested node, mapped to a different set
                ' of boxes.
                node = xnaxml.SelectSingleNode(StringTable.ag(1772946773))
                attribute52 = node.Attributes(StringTable.ag(1772976436))
                InputBox122().Text = attribute52.InnerText
                attribute53 = node.Attributes(StringTable.ag(1772976422))
                InputBox112().Text = attribute53.InnerText
                attribute54 = node.Attributes(StringTable.ag(1772976401))
                KeyFilteredBox29().Text = attribute54.InnerText
                attribute55 = node.Attributes(StringTable.ag(1772976887))
                KeyFilteredBox27().Text = attribute55.InnerText
                attribute56 = node.Attributes(StringTable.ag(1772976386))
                InputBox082().Text = attribute56.InnerText
                attribute57 = node.Attributes(StringTable.ag(1772976482))
                InputBox072().Text = attribute57.InnerText
                attribute58 = node.Attributes(StringTable.ag(1772976865))
                InputBox052().Text = attribute58.InnerText
                attribute59 = node.Attributes(StringTable.ag(1772976838))
                InputBox032().Text = attribute59.InnerText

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
                SaveSettings2()
                SaveOptions()
                SaveSettings()
                ShowLayout()
                ShowSettings()
                ShowOptions()
                ShowFirstGroup()
                ShowSecondGroup()
                ShowThirdGroup()
                ShowFourthGroup()
                ShowFifthGroup()
                ShowSixthGroup()
                SaveTableOne()
                LoadTableOne()
                SaveTableTwo()
                LoadTableTwo()
                SaveTableThree()
                LoadTableThree()

                ' Reached only when every read and every call above finished without an exception.
                MsgBox(StringTable.ag(1772973626), MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' ex.ToString includes the exception type and stack trace, not just the message
                ' text, after the fixed prefix.
                MsgBox(StringTable.ag(1772973573) & ex.ToString)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Writes nine values as attributes of a single root element to a user-chosen file. Box texts
    ''' are written as they stand, with no number or range check, so an empty box becomes an empty
    ''' attribute.
    ''' </summary>
    Private Sub SaveFlatXmlClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveXFGValuesToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = StringTable.ag(1772947129)
        SaveFileDialog1.Filter = StringTable.ag(1772947174)
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings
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
                    xmlwr.WriteComment(StringTable.ag(1772970979))
                    xmlwr.WriteComment(StringTable.ag(1772947026))
                    xmlwr.WriteStartElement(StringTable.ag(1772947384))
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976526))
                    xmlwr.WriteValue(KeyFilteredBox15().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976632))
                    xmlwr.WriteValue(InputBox01().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976597))
                    xmlwr.WriteValue(KeyFilteredBox22().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976581))
                    xmlwr.WriteValue(KeyFilteredBox19().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976436))
                    xmlwr.WriteValue(InputBox092().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976422))
                    xmlwr.WriteValue(InputBox102().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976401))
                    xmlwr.WriteValue(KeyFilteredBox30().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976386))
                    xmlwr.WriteValue(InputBox132().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976482))
                    xmlwr.WriteValue(InputBox142().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()
                    xmlwr.WriteEndDocument()
                    ' Flush pushes buffered output to the file before the success message appears.
                    ' The file stays open until the message box is closed, because disposal
                    ' happens at End Using.
                    xmlwr.Flush()
                    MsgBox(StringTable.ag(1772973566), MsgBoxStyle.Information, Me.Text)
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
    Private Sub SaveNestedXmlClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveXRGValuesToolStripMenuItem.Click
        Dim SaveFileDialog1 As New SaveFileDialog
        SaveFileDialog1.Title = StringTable.ag(1772947350)
        SaveFileDialog1.Filter = StringTable.ag(1772947423)
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings
                settings.Indent = True
                settings.NewLineOnAttributes = True
                Using xmlwr As XmlWriter = XmlWriter.Create(SaveFileDialog1.FileName, settings)
                    xmlwr.WriteStartDocument()
                    xmlwr.WriteComment(StringTable.ag(1772970979))
                    xmlwr.WriteComment(StringTable.ag(1772947275))
                    ' Same root element name as the flat file. The two file types differ in
                    ' whether the values sit on the root itself or on child elements.
                    xmlwr.WriteStartElement(StringTable.ag(1772947384))

                    ' Each child element must be closed before the next one starts, or the
                    ' following attributes would land on the wrong element.
                    xmlwr.WriteStartElement(StringTable.ag(1772976807))
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976526))
                    xmlwr.WriteValue(KeyFilteredBox16().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976632))
                    xmlwr.WriteValue(KeyFilteredBox4().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976597))
                    xmlwr.WriteValue(KeyFilteredBox23().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976581))
                    xmlwr.WriteValue(KeyFilteredBox20().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()

                    xmlwr.WriteStartElement(StringTable.ag(1772976784))
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976526))
                    xmlwr.WriteValue(KeyFilteredBox6().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976632))
                    xmlwr.WriteValue(KeyFilteredBox8().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976597))
                    xmlwr.WriteValue(KeyFilteredBox10().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976581))
                    xmlwr.WriteValue(KeyFilteredBox26().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()

                    xmlwr.WriteStartElement(StringTable.ag(1772976770))
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976436))
                    xmlwr.WriteValue(KeyFilteredBox13().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976422))
                    xmlwr.WriteValue(KeyFilteredBox14().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976401))
                    xmlwr.WriteValue(KeyFilteredBox31().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976887))
                    xmlwr.WriteValue(KeyFilteredBox28().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976386))
                    xmlwr.WriteValue(KeyFilteredBox12().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976482))
                    xmlwr.WriteValue(KeyFilteredBox11().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976865))
                    xmlwr.WriteValue(KeyFilteredBox9().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteStartAttribute(StringTable.ag(1772976838))
                    xmlwr.WriteValue(KeyFilteredBox7().Text)
                    xmlwr.WriteEndAttribute()
                    xmlwr.WriteEndElement()

                    ' Closes the root. WriteEndDocument would also close any open element, but
                    ' this call keeps the nesting balanced as written.
                    xmlwr.WriteEndElement()
                    xmlwr.WriteEndDocument()
                    xmlwr.Flush()
                    MsgBox(StringTable.ag(1772973566), MsgBoxStyle.Information, Me.Text)
                End Using
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
        End If
    End Sub
End Class
