' Saves and loads five groups of twelve text boxes each as small XML files, with one Export/Import
' handler pair per group, plus a toolbar handler that reopens a help form centred over this form.
' Each export asks for a path and writes a declaration, a comment, an outer element and one inner
' element whose twelve attributes hold the box texts. It then reports success or the exception
' text. Each import parses a chosen file, picks one node by a path held in resources, copies
' twelve attributes into the same boxes and then calls that group's Save and Show routines.
' Element names, attribute names, dialog titles and filters all come from My.Resources. A group
' round-trips only while its export and import pair the same resource key with the same box.
Imports System.Xml

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region ".xmlImpExp copy cfg rnk"

    ''' <summary>
    ''' Writes one XML file holding a declaration, a comment and a str12_extt element. Inside is one
    ''' str13_Comput element whose twelve attributes carry this group's box texts. Each attribute
    ''' name must stay paired with the same box as in ImportSecondGroup, or a round trip puts values
    ''' in the wrong boxes. For example, SecondGroupTextBox36 is written under str63 and read back from
    ''' str63.
    ''' </summary>
    Private Sub ExportSecondGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button13.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        ' Title and filter come from resources. The save filter key differs per group (str51 here,
        ' then str53, str55, str57 and str59), so each group can offer its own file types.
        saveFileDialog1.Title = My.Resources.str3000_btnExp
        saveFileDialog1.Filter = My.Resources.str51_save_filer

        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        ' Picking a folder here therefore does not change how relative paths resolve elsewhere in
        ' the program.
        saveFileDialog1.RestoreDirectory = True

        ' Cancelling or closing the dialog skips everything below: no file is created and no
        ' message appears.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                ' Indent together with NewLineOnAttributes puts each of the twelve attributes on
                ' its own indented line. This only changes layout; the import reads the file the
                ' same way either way.
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                settings.NewLineOnAttributes = True

                ' XmlWriter.Create creates or overwrites the chosen file. The Using block disposes
                ' the writer, which closes the file, even when a write throws and control jumps to
                ' the Catch.
                Using writer As XmlWriter = XmlWriter.Create(saveFileDialog1.FileName, settings)
                    ' WriteStartDocument emits the XML declaration. The comment is written next,
                    ' before the root element, which XML allows in the prolog.
                    writer.WriteStartDocument()
                    writer.WriteComment(My.Resources.str11_xml_comment)
                    ' Two elements are opened here, the outer root and the inner element that
                    ' carries every attribute. Only the inner one is closed explicitly further
                    ' down.
                    writer.WriteStartElement(My.Resources.str12_extt)
                    writer.WriteStartElement(My.Resources.str13_Comput)
                    ' Each attribute takes three calls: start it under a resource name, write the
                    ' box text, end it. WriteValue escapes characters such as < and &, so the box
                    ' text comes back unchanged on import. If two of these resource names were
                    ' equal, the writer would reject the duplicate attribute and the Catch would
                    ' show it.
                    writer.WriteStartAttribute(My.Resources.str14_avail)
                    writer.WriteValue(SecondGroupTextBox16.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str16_time)
                    writer.WriteValue(SecondGroupTextBox20.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str60)
                    writer.WriteValue(SecondGroupTextBox14.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str61)
                    writer.WriteValue(SecondGroupTextBox15.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str62)
                    writer.WriteValue(SecondGroupTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str63)
                    writer.WriteValue(SecondGroupTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str64)
                    writer.WriteValue(SecondGroupTextBox10.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str65)
                    writer.WriteValue(SecondGroupTextBox11.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str66)
                    writer.WriteValue(SecondGroupTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str67)
                    writer.WriteValue(SecondGroupTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str68)
                    writer.WriteValue(SecondGroupTextBox4.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str69)
                    writer.WriteValue(SecondGroupTextBox40.Text)
                    writer.WriteEndAttribute()
                    ' This closes the inner element. WriteEndDocument then closes the root element
                    ' that is still open, so the file ends complete without a second
                    ' WriteEndElement.
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    ' Flush pushes buffered output to disk before the message box appears. The
                    ' MsgBox sits inside the Using block, so the writer is disposed only after the
                    ' user dismisses the message.
                    writer.Flush()

                    ' The success message is reached only when every write above returned without
                    ' an exception.
                    MsgBox(My.Resources.str3003_exp, MsgBoxStyle.Information, Me.Text)
                End Using

            Catch ex As Exception
                ' Export failures show the bare exception text with no resource prefix, unlike the
                ' import handlers, which prepend str3003_imp_epp.
                MsgBox(ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads a file written by ExportSecondGroup into the same twelve boxes, then saves and
    ''' redisplays the group. A file that is not well-formed, lacks the element or lacks any
    ''' attribute ends in the Catch below.
    ''' </summary>
    Private Sub ImportSecondGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button14.Click
        ' str52 is this group's open filter, paired with str51, which the export uses when saving.
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = My.Resources.str3001_btnImp
        openFileDialog1.Filter = My.Resources.str52_open_filer
        openFileDialog1.RestoreDirectory = True

        ' Cancelling leaves every box in the group untouched, and Save and Show are not called.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim doc As New XmlDocument()
                ' With XmlResolver set to Nothing, the document does not fetch external resources
                ' the file refers to, such as an external DTD. Load then parses the file and
                ' throws XmlException if it is not well-formed.
                doc.XmlResolver = Nothing
                doc.Load(openFileDialog1.FileName)

                ' SelectSingleNode evaluates an XPath taken from resources and returns the first
                ' match or Nothing. When nothing matches, reading node.Attributes throws a
                ' NullReferenceException that the Catch reports. This path is a different resource
                ' key from the element names the export writes, so the two must be kept consistent
                ' by hand.
                Dim node As XmlNode = doc.SelectSingleNode(My.Resources.str49_extts)
                Dim xmlAttributeCollection As XmlAttributeCollection = node.Attributes

                ' ItemOf returns Nothing for a missing attribute, so the InnerText read throws and
                ' the Catch runs. Boxes are filled one at a time in this order, so boxes set
                ' before the failure keep their new values while Save and Show are skipped. For
                ' example, a file with only str14_avail and str16_time changes
                ' SecondGroupTextBox16 and SecondGroupTextBox20, then fails at str60.
                Dim cbAV2Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str14_avail)
                SecondGroupTextBox16.Text = cbAV2Att.InnerText

                Dim cbTimeOuts2Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str16_time)
                SecondGroupTextBox20.Text = cbTimeOuts2Att.InnerText

                ' Each value is looked up by name, so the order of attributes in the file does not
                ' matter. Attributes not named here are ignored.
                Dim cbRR11Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str60)
                SecondGroupTextBox14.Text = cbRR11Att.InnerText
                Dim cbRR12Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str61)
                SecondGroupTextBox15.Text = cbRR12Att.InnerText

                Dim cbRR13Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str62)
                SecondGroupTextBox24.Text = cbRR13Att.InnerText

                Dim cbRR14Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str63)
                SecondGroupTextBox36.Text = cbRR14Att.InnerText

                Dim cbRR15Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str64)
                SecondGroupTextBox10.Text = cbRR15Att.InnerText

                Dim cbRR16Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str65)
                SecondGroupTextBox11.Text = cbRR16Att.InnerText

                Dim cbRR17Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str66)
                SecondGroupTextBox52.Text = cbRR17Att.InnerText

                Dim cbRR18Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str67)
                SecondGroupTextBox0.Text = cbRR18Att.InnerText

                Dim cbRR19Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str68)
                SecondGroupTextBox4.Text = cbRR19Att.InnerText

                ' The last attribute goes to box 40 in this group. The fourth group uses box 48
                ' for the same attribute, so check each group's mapping against that group's own
                ' export.
                Dim cbSound2Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str69)
                SecondGroupTextBox40.Text = cbSound2Att.InnerText

                ' This is reached only when all twelve attributes were found and assigned. This
                ' handler feeds SaveSecondGroup and ShowSecondGroup, and each later import handler
                ' likewise calls the Save/Show pair of its own group.
                Call SaveSecondGroup()
                Call ShowSecondGroup()

                ' Success is reported only after SaveSecondGroup and ShowSecondGroup both return.
                ' An exception from either of them also ends in the Catch.
                MsgBox(My.Resources.str3002_imp, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' The resource prefix followed by the full exception text covers parse errors, a
                ' missing node or attribute, and errors raised by the Save/Show pair.
                MsgBox(My.Resources.str3003_imp_epp + ex.ToString())
            End Try
        End If
    End Sub

#End Region
#Region ".xmlImpExp copy cfg rnk"

    ''' <summary>
    ''' Same layout as ExportSecondGroup, using this group's boxes in the same attribute order. Any
    ''' change here must be mirrored in ImportThirdGroup.
    ''' </summary>
    Private Sub ExportThirdGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button15.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = My.Resources.str3000_btnExp
        ' str53 is this group's save filter and str54 its matching open filter. The title resource
        ' is shared by all the export handlers.
        saveFileDialog1.Filter = My.Resources.str53_save_filer

        saveFileDialog1.RestoreDirectory = True

        ' Nothing is written unless the user confirms a path.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                settings.NewLineOnAttributes = True

                ' The writer and its file are released by the Using block, whether the writes
                ' succeed or throw.
                Using writer As XmlWriter = XmlWriter.Create(saveFileDialog1.FileName, settings)
                    writer.WriteStartDocument()
                    writer.WriteComment(My.Resources.str11_xml_comment)
                    ' The outer element is opened here and closed by WriteEndDocument. The inner
                    ' element receives the twelve attributes in the same order as the second
                    ' group.
                    writer.WriteStartElement(My.Resources.str12_extt)
                    writer.WriteStartElement(My.Resources.str13_Comput)
                    writer.WriteStartAttribute(My.Resources.str14_avail)
                    writer.WriteValue(ThirdGroupTextBox16.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str16_time)
                    writer.WriteValue(ThirdGroupTextBox20.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str60)
                    writer.WriteValue(ThirdGroupTextBox14.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str61)
                    writer.WriteValue(ThirdGroupTextBox15.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str62)
                    writer.WriteValue(ThirdGroupTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str63)
                    writer.WriteValue(ThirdGroupTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str64)
                    writer.WriteValue(ThirdGroupTextBox10.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str65)
                    writer.WriteValue(ThirdGroupTextBox11.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str66)
                    writer.WriteValue(ThirdGroupTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str67)
                    writer.WriteValue(ThirdGroupTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str68)
                    writer.WriteValue(ThirdGroupTextBox4.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str69)
                    writer.WriteValue(ThirdGroupTextBox40.Text)
                    writer.WriteEndAttribute()
                    ' Only the inner element is closed explicitly, and WriteEndDocument finishes
                    ' the outer one.
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    writer.Flush()

                    ' The message is shown while the writer is still open but already flushed, so
                    ' the data is on disk before the user sees it.
                    MsgBox(My.Resources.str3003_exp, MsgBoxStyle.Information, Me.Text)
                End Using

            Catch ex As Exception
                ' The raw exception text is shown here, with no prefix.
                MsgBox(ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps and failure behaviour as ImportSecondGroup. It reads into the boxes that
    ''' ExportThirdGroup writes, then calls SaveThirdGroup and ShowThirdGroup.
    ''' </summary>
    Private Sub ImportThirdGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button16.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = My.Resources.str3001_btnImp
        ' str54 pairs with str53, the filter this group's export uses.
        openFileDialog1.Filter = My.Resources.str54_open_filer
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim doc As New XmlDocument()
                ' No resolver means external references in the chosen file are not followed. A
                ' malformed file makes Load throw straight into the Catch, before any box changes.
                doc.XmlResolver = Nothing
                doc.Load(openFileDialog1.FileName)

                ' A missing node gives Nothing here, and the next line's Attributes read then
                ' throws into the Catch.
                Dim node As XmlNode = doc.SelectSingleNode(My.Resources.str49_extts)
                Dim xmlAttributeCollection As XmlAttributeCollection = node.Attributes

                ' If any ItemOf below returns Nothing, the InnerText read throws. Boxes above the
                ' missing attribute are already updated, and boxes below it keep their old text.
                Dim cbAV3Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str14_avail)
                ThirdGroupTextBox16.Text = cbAV3Att.InnerText

                Dim cbTimeOuts3Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str16_time)
                ThirdGroupTextBox20.Text = cbTimeOuts3Att.InnerText

                Dim cbRR21Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str60)
                ThirdGroupTextBox14.Text = cbRR21Att.InnerText
                Dim cbRR22Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str61)
                ThirdGroupTextBox15.Text = cbRR22Att.InnerText

                Dim cbRR23Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str62)
                ThirdGroupTextBox24.Text = cbRR23Att.InnerText

                Dim cbRR24Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str63)
                ThirdGroupTextBox36.Text = cbRR24Att.InnerText

                Dim cbRR25Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str64)
                ThirdGroupTextBox10.Text = cbRR25Att.InnerText

                Dim cbRR26Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str65)
                ThirdGroupTextBox11.Text = cbRR26Att.InnerText

                Dim cbRR27Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str66)
                ThirdGroupTextBox52.Text = cbRR27Att.InnerText

                Dim cbRR28Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str67)
                ThirdGroupTextBox0.Text = cbRR28Att.InnerText

                Dim cbRR29Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str68)
                ThirdGroupTextBox4.Text = cbRR29Att.InnerText

                Dim cbSound3Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str69)
                ' Box 40 takes the last attribute, matching what ExportThirdGroup writes.
                ThirdGroupTextBox40.Text = cbSound3Att.InnerText

                ' Save runs before Show, so the stored values are updated before the group is
                ' redisplayed. Neither runs if any attribute lookup failed.
                Call SaveThirdGroup()
                Call ShowThirdGroup()

                MsgBox(My.Resources.str3002_imp, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' The Catch also covers failures inside SaveThirdGroup and ShowThirdGroup, which
                ' happen after every box has already changed.
                MsgBox(My.Resources.str3003_imp_epp + ex.ToString())
            End Try
        End If
    End Sub

#End Region
#Region ".xmlImpExp copy cfg rnk"

    ''' <summary>
    ''' Same layout as ExportSecondGroup. The box for each attribute must match ImportFourthGroup,
    ''' for example FourthGroupTextBox24 under str62.
    ''' </summary>
    Private Sub ExportFourthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button17.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = My.Resources.str3000_btnExp
        ' This group's save filter is str55 and its open filter is str56.
        saveFileDialog1.Filter = My.Resources.str55_save_filer

        saveFileDialog1.RestoreDirectory = True

        ' Cancelling the dialog ends the handler without writing anything.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                settings.NewLineOnAttributes = True

                ' Using ensures the file is closed even if a WriteValue or WriteEndAttribute call
                ' throws.
                Using writer As XmlWriter = XmlWriter.Create(saveFileDialog1.FileName, settings)
                    writer.WriteStartDocument()
                    writer.WriteComment(My.Resources.str11_xml_comment)
                    writer.WriteStartElement(My.Resources.str12_extt)
                    writer.WriteStartElement(My.Resources.str13_Comput)
                    writer.WriteStartAttribute(My.Resources.str14_avail)
                    writer.WriteValue(FourthGroupTextBox16.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str16_time)
                    writer.WriteValue(FourthGroupTextBox20.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str60)
                    writer.WriteValue(FourthGroupTextBox14.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str61)
                    writer.WriteValue(FourthGroupTextBox15.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str62)
                    writer.WriteValue(FourthGroupTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str63)
                    writer.WriteValue(FourthGroupTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str64)
                    writer.WriteValue(FourthGroupTextBox10.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str65)
                    writer.WriteValue(FourthGroupTextBox11.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str66)
                    writer.WriteValue(FourthGroupTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str67)
                    writer.WriteValue(FourthGroupTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str68)
                    writer.WriteValue(FourthGroupTextBox4.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str69)
                    ' Unlike the other groups, this group writes box 48 under str69, and
                    ' ImportFourthGroup reads str69 back into box 48.
                    writer.WriteValue(FourthGroupTextBox48.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    ' Flush writes everything out before the success message, and disposal follows
                    ' once the message is closed.
                    writer.Flush()

                    MsgBox(My.Resources.str3003_exp, MsgBoxStyle.Information, Me.Text)
                End Using

            Catch ex As Exception
                ' Failures in this export show the exception text alone.
                MsgBox(ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ImportSecondGroup, reading into the boxes ExportFourthGroup writes, then
    ''' calling SaveFourthGroup and ShowFourthGroup.
    ''' </summary>
    Private Sub ImportFourthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button18.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = My.Resources.str3001_btnImp
        ' str56 is the open filter that matches str55, used by ExportFourthGroup.
        openFileDialog1.Filter = My.Resources.str56_open_filer
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim doc As New XmlDocument()
                doc.XmlResolver = Nothing
                ' XmlResolver is cleared before Load so that external resources named in the file
                ' are not retrieved while parsing.
                doc.Load(openFileDialog1.FileName)

                ' No match for the XPath leaves node as Nothing, which fails on the next line and
                ' is caught below.
                Dim node As XmlNode = doc.SelectSingleNode(My.Resources.str49_extts)
                Dim xmlAttributeCollection As XmlAttributeCollection = node.Attributes

                ' Missing attributes make InnerText throw. The boxes are written in this order, so
                ' a failure part-way leaves a mix of new and old values.
                Dim cbAV4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str14_avail)
                FourthGroupTextBox16.Text = cbAV4Att.InnerText

                Dim cbTimeOuts4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str16_time)
                FourthGroupTextBox20.Text = cbTimeOuts4Att.InnerText

                Dim cbRR31Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str60)
                FourthGroupTextBox14.Text = cbRR31Att.InnerText
                Dim cbRR32Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str61)
                FourthGroupTextBox15.Text = cbRR32Att.InnerText

                Dim cbRR33Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str62)
                FourthGroupTextBox24.Text = cbRR33Att.InnerText

                Dim cbRR34Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str63)
                FourthGroupTextBox36.Text = cbRR34Att.InnerText

                Dim cbRR35Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str64)
                FourthGroupTextBox10.Text = cbRR35Att.InnerText

                Dim cbRR36Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str65)
                FourthGroupTextBox11.Text = cbRR36Att.InnerText

                Dim cbRR37Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str66)
                FourthGroupTextBox52.Text = cbRR37Att.InnerText

                Dim cbRR38Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str67)
                FourthGroupTextBox0.Text = cbRR38Att.InnerText

                Dim cbRR39Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str68)
                FourthGroupTextBox4.Text = cbRR39Att.InnerText

                Dim cbSound4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str69)
                ' Box 48, not box 40, receives str69 here, matching ExportFourthGroup.
                FourthGroupTextBox48.Text = cbSound4Att.InnerText

                ' This is reached only when all twelve attributes were found. It saves and then
                ' redisplays the fourth group.
                Call SaveFourthGroup()
                Call ShowFourthGroup()

                MsgBox(My.Resources.str3002_imp, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' The prefix and exception text also report errors thrown by SaveFourthGroup or
                ' ShowFourthGroup.
                MsgBox(My.Resources.str3003_imp_epp + ex.ToString())
            End Try
        End If
    End Sub

#End Region
#Region ".xmlImpExp copy cfg rnk"

    ''' <summary>
    ''' Same layout as ExportSecondGroup. The pairing of each box with its attribute must match
    ''' ImportFifthGroup.
    ''' </summary>
    Private Sub ExportFifthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button19.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = My.Resources.str3000_btnExp
        ' str57 is this group's save filter, paired with str58 on import.
        saveFileDialog1.Filter = My.Resources.str57_save_filer

        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                settings.NewLineOnAttributes = True

                ' The file is created or overwritten here, and the Using block closes it on every
                ' path out.
                Using writer As XmlWriter = XmlWriter.Create(saveFileDialog1.FileName, settings)
                    writer.WriteStartDocument()
                    writer.WriteComment(My.Resources.str11_xml_comment)
                    writer.WriteStartElement(My.Resources.str12_extt)
                    writer.WriteStartElement(My.Resources.str13_Comput)
                    writer.WriteStartAttribute(My.Resources.str14_avail)
                    writer.WriteValue(FifthGroupTextBox16.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str16_time)
                    writer.WriteValue(FifthGroupTextBox20.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str60)
                    writer.WriteValue(FifthGroupTextBox14.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str61)
                    writer.WriteValue(FifthGroupTextBox15.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str62)
                    writer.WriteValue(FifthGroupTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str63)
                    writer.WriteValue(FifthGroupTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str64)
                    writer.WriteValue(FifthGroupTextBox10.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str65)
                    writer.WriteValue(FifthGroupTextBox11.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str66)
                    writer.WriteValue(FifthGroupTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str67)
                    writer.WriteValue(FifthGroupTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str68)
                    writer.WriteValue(FifthGroupTextBox4.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str69)
                    writer.WriteValue(FifthGroupTextBox40.Text)
                    writer.WriteEndAttribute()
                    ' WriteEndElement closes the attribute-carrying element, and WriteEndDocument
                    ' closes the outer root.
                    writer.WriteEndElement()
                    writer.WriteEndDocument()
                    writer.Flush()

                    MsgBox(My.Resources.str3003_exp, MsgBoxStyle.Information, Me.Text)
                End Using

            Catch ex As Exception
                ' The bare exception text is shown when the export fails.
                MsgBox(ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ImportSecondGroup, reading into the boxes ExportFifthGroup writes, then
    ''' calling SaveFifthGroup and ShowFifthGroup.
    ''' </summary>
    Private Sub ImportFifthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button20.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = My.Resources.str3001_btnImp
        ' str58 pairs with str57 from ExportFifthGroup.
        openFileDialog1.Filter = My.Resources.str58_open_filer
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim doc As New XmlDocument()
                doc.XmlResolver = Nothing
                ' Load raises XmlException for malformed input, and the Catch shows it with the
                ' import prefix.
                doc.Load(openFileDialog1.FileName)

                ' A file whose structure does not match this XPath leaves node as Nothing and
                ' fails on the next line.
                Dim node As XmlNode = doc.SelectSingleNode(My.Resources.str49_extts)
                Dim xmlAttributeCollection As XmlAttributeCollection = node.Attributes

                ' These locals reuse names from ImportFourthGroup. That does not clash, because
                ' each name is scoped to its own method.
                Dim cbAV4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str14_avail)
                FifthGroupTextBox16.Text = cbAV4Att.InnerText

                Dim cbTimeOuts4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str16_time)
                FifthGroupTextBox20.Text = cbTimeOuts4Att.InnerText

                Dim cbRR41Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str60)
                FifthGroupTextBox14.Text = cbRR41Att.InnerText
                Dim cbRR42Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str61)
                FifthGroupTextBox15.Text = cbRR42Att.InnerText

                Dim cbRR43Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str62)
                FifthGroupTextBox24.Text = cbRR43Att.InnerText

                Dim cbRR44Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str63)
                FifthGroupTextBox36.Text = cbRR44Att.InnerText

                Dim cbRR45Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str64)
                FifthGroupTextBox10.Text = cbRR45Att.InnerText

                Dim cbRR46Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str65)
                FifthGroupTextBox11.Text = cbRR46Att.InnerText

                Dim cbRR47Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str66)
                FifthGroupTextBox52.Text = cbRR47Att.InnerText

                Dim cbRR48Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str67)
                FifthGroupTextBox0.Text = cbRR48Att.InnerText

                Dim cbRR49Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str68)
                FifthGroupTextBox4.Text = cbRR49Att.InnerText

                Dim cbSound4Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str69)
                ' Box 40 takes str69, as ExportFifthGroup writes it.
                FifthGroupTextBox40.Text = cbSound4Att.InnerText

                ' Save and Show run only after every attribute was read. Any earlier exception
                ' skips both.
                Call SaveFifthGroup()
                Call ShowFifthGroup()

                MsgBox(My.Resources.str3002_imp, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' Errors from the Save/Show pair are reported here with the same prefix as parse
                ' errors.
                MsgBox(My.Resources.str3003_imp_epp + ex.ToString())
            End Try
        End If
    End Sub

#End Region
#Region ".xmlImpExp copy cfg rnk"

    ''' <summary>
    ''' Same layout as ExportSecondGroup. SixthGroupTextBox16 down to SixthGroupTextBox40 go to str14_avail
    ''' through str69 in that order, and ImportSixthGroup must read them back in the same order.
    ''' </summary>
    Private Sub ExportSixthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button21.Click
        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.Title = My.Resources.str3000_btnExp
        ' str59 is this group's save filter, and str60_open_filer is its open filter.
        saveFileDialog1.Filter = My.Resources.str59_save_filer

        saveFileDialog1.RestoreDirectory = True

        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim settings As New XmlWriterSettings()
                settings.Indent = True
                settings.NewLineOnAttributes = True

                ' Creating the writer overwrites an existing file at the chosen path. The Using
                ' block disposes it on success and on failure.
                Using writer As XmlWriter = XmlWriter.Create(saveFileDialog1.FileName, settings)
                    writer.WriteStartDocument()
                    writer.WriteComment(My.Resources.str11_xml_comment)
                    writer.WriteStartElement(My.Resources.str12_extt)
                    writer.WriteStartElement(My.Resources.str13_Comput)
                    writer.WriteStartAttribute(My.Resources.str14_avail)
                    writer.WriteValue(SixthGroupTextBox16.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str16_time)
                    writer.WriteValue(SixthGroupTextBox20.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str60)
                    writer.WriteValue(SixthGroupTextBox14.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str61)
                    writer.WriteValue(SixthGroupTextBox15.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str62)
                    writer.WriteValue(SixthGroupTextBox24.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str63)
                    writer.WriteValue(SixthGroupTextBox36.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str64)
                    writer.WriteValue(SixthGroupTextBox10.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str65)
                    writer.WriteValue(SixthGroupTextBox11.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str66)
                    writer.WriteValue(SixthGroupTextBox52.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str67)
                    writer.WriteValue(SixthGroupTextBox0.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str68)
                    writer.WriteValue(SixthGroupTextBox4.Text)
                    writer.WriteEndAttribute()
                    writer.WriteStartAttribute(My.Resources.str69)
                    writer.WriteValue(SixthGroupTextBox40.Text)
                    writer.WriteEndAttribute()
                    writer.WriteEndElement()
                    ' WriteEndDocument closes the outer root that is still open after the inner
                    ' element ends.
                    writer.WriteEndDocument()
                    writer.Flush()

                    MsgBox(My.Resources.str3003_exp, MsgBoxStyle.Information, Me.Text)
                End Using

            Catch ex As Exception
                ' The raw exception text is shown when writing fails.
                MsgBox(ex.ToString())
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as ImportSecondGroup, reading into the boxes ExportSixthGroup writes, then
    ''' calling SaveSixthGroup and ShowSixthGroup.
    ''' </summary>
    Private Sub ImportSixthGroup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button22.Click
        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Title = My.Resources.str3001_btnImp
        ' str60_open_filer is a different resource key from str60, which names an attribute. The
        ' two are unrelated lookups.
        openFileDialog1.Filter = My.Resources.str60_open_filer
        openFileDialog1.RestoreDirectory = True

        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            Try
                Dim doc As New XmlDocument()
                doc.XmlResolver = Nothing
                ' External references in the file are not fetched because the resolver is Nothing.
                ' Parsing errors go to the Catch before any box changes.
                doc.Load(openFileDialog1.FileName)

                ' Nothing here means the file lacks the node the XPath names, and the next line
                ' then throws into the Catch.
                Dim node As XmlNode = doc.SelectSingleNode(My.Resources.str49_extts)
                Dim xmlAttributeCollection As XmlAttributeCollection = node.Attributes

                ' A missing attribute throws at its InnerText read. Boxes assigned before that
                ' point keep their new text.
                Dim cbAV5Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str14_avail)
                SixthGroupTextBox16.Text = cbAV5Att.InnerText

                Dim cbTimeOuts5Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str16_time)
                SixthGroupTextBox20.Text = cbTimeOuts5Att.InnerText

                Dim cbRR51Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str60)
                SixthGroupTextBox14.Text = cbRR51Att.InnerText
                Dim cbRR52Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str61)
                SixthGroupTextBox15.Text = cbRR52Att.InnerText

                Dim cbRR53Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str62)
                SixthGroupTextBox24.Text = cbRR53Att.InnerText

                Dim cbRR54Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str63)
                SixthGroupTextBox36.Text = cbRR54Att.InnerText

                Dim cbRR55Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str64)
                SixthGroupTextBox10.Text = cbRR55Att.InnerText

                Dim cbRR56Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str65)
                SixthGroupTextBox11.Text = cbRR56Att.InnerText

                Dim cbRR57Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str66)
                SixthGroupTextBox52.Text = cbRR57Att.InnerText

                Dim cbRR58Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str67)
                SixthGroupTextBox0.Text = cbRR58Att.InnerText

                Dim cbRR59Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str68)
                SixthGroupTextBox4.Text = cbRR59Att.InnerText

                Dim cbSound5Att As XmlAttribute = xmlAttributeCollection.ItemOf(My.Resources.str69)
                SixthGroupTextBox40.Text = cbSound5Att.InnerText

                ' Save and then Show run only when all twelve boxes were filled from the file.
                Call SaveSixthGroup()
                Call ShowSixthGroup()

                MsgBox(My.Resources.str3002_imp, MsgBoxStyle.Information, Me.Text)
            Catch ex As Exception
                ' Failures in parsing, lookup or the Save/Show pair all show the import prefix and
                ' the exception text.
                MsgBox(My.Resources.str3003_imp_epp + ex.ToString())
            End Try
        End If
    End Sub

#End Region

#Region "help"

    ''' <summary>
    ''' Reopens the help form centred over this form each time the toolbar button is clicked.
    ''' </summary>
    Private Sub ShowHelp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolStripButton5.Click
        ' If the help form is already showing, Close disposes that instance. The next My.Forms
        ' access then creates a new form, so the position and Show below act on a fresh instance.
        My.Forms.LoadHelpAtStartup.Close()
        ' The position is set after Close and before Show, so the help form appears at the new
        ' place. Each reference calls My.Forms.LoadHelpAtStartup again, so the width
        ' and height used are those of the form that call returns.
        My.Forms.LoadHelpAtStartup.SetDesktopLocation(CInt(Location.X + ((Me.Width / 2) - (My.Forms.LoadHelpAtStartup.Width / 2))), CInt(Location.Y + ((Me.Height / 2) - (My.Forms.LoadHelpAtStartup.Height / 2))))
        ' Show is modeless, so this handler returns at once and both forms stay usable. The
        ' position set just above centres the help form on this one. For example, with Location.X
        ' 100, Me.Width 801 and a help width of 400, X = CInt(100 + 400.5 − 200) = CInt(300.5) =
        ' 300, because CInt rounds a half to the even integer. A help form wider than this form
        ' gets an X left of this form's left edge.
        My.Forms.LoadHelpAtStartup.Show()
    End Sub

#End Region

End Class
