Partial Public Class Main
    Inherits Form

    Private Sub SaveSettings2()
        ' SelectedIndex is -1 when nothing is chosen, so the +1 stores 0 in that case and the list
        ' index otherwise.
        Dim selection1 As Integer = ComboBox09.SelectedIndex + 1
        writeInt8(5925308, CStr(selection1))
        ' CSng throws on empty or non-numeric text, which ends the sub early. Writes above the
        ' failing box have already landed and those below it are skipped.
        WriteSingle(5925332, CStr(CSng(InputBox14.Text)))
        Dim selection2 As Integer = ComboBox08.SelectedIndex + 1
        writeInt8(5925336, CStr(selection2))
        ' This is written as the raw index with no +1, so an empty selection writes -1.
        writeInt8(5925337, CStr(ComboBox07.SelectedIndex))
        ' Only the first two entries map to a stored value: index 0 writes 12 and index 1 writes
        ' 13. Any other index, including no selection, leaves that address unchanged.
        If ComboBox06.SelectedIndex = 0 Then
            writeInt8(5925324, CStr(12))
        End If
        If ComboBox06.SelectedIndex = 1 Then
            writeInt8(5925324, CStr(13))
        End If
        ' The text is parsed with the current culture and narrowed to Single precision before
        ' being passed on as a string.
        WriteSingle(5925340, CStr(CSng(InputBox10.Text)))
        WriteSingle(5925344, CStr(CSng(InputBox09.Text)))
        writeInt8(5925316, CStr(GetComboBox11.SelectedIndex + 1))
        writeInt8(5925312, CStr(ComboBox04.SelectedIndex + 1))
        WriteSingle(5925360, CStr(CSng(InputBox08.Text)))
        WriteSingle(5925908, CStr(CSng(InputBox07.Text)))
        WriteSingle(5925832, CStr(CSng(InputBox06.Text)))
        WriteSingle(5925836, CStr(CSng(InputBox05.Text)))
        WriteSingle(5925856, CStr(CSng(InputBox04.Text)))
        WriteSingle(5925348, CStr(CSng(InputBox13.Text)))
        WriteSingle(5925364, CStr(CSng(InputBox12.Text)))
        WriteSingle(5925352, CStr(CSng(InputBox11.Text)))
        WriteSingle(5929324, CStr(CSng(InputBox15.Text)))
    End Sub

    ''' <summary>
    ''' Reads this table's values into the boxes, then builds the two summary labels from fresh
    ''' reads of memory, not from the box text.
    ''' </summary>
    Private Sub LoadTableOne()
        KeyFilteredBox15.Text = ReadSingleText(6036920)
        ' This address fills two boxes. SaveTableOne writes it back only from KeyFilteredBox15, so
        ' edits made in InputBox02 are not stored.
        InputBox02.Text = ReadSingleText(6036920)
        InputBox01.Text = ReadSingleText(6036924)
        ' Same pattern as above: InputBox042 shows this address, but only InputBox01 is saved.
        InputBox042.Text = ReadSingleText(6036924)
        KeyFilteredBox22.Text = ReadSingleText(6036932)
        KeyFilteredBox19.Text = ReadSingleText(6036928)
        ' InputBox062 and KeyFilteredBox25 mirror the addresses of KeyFilteredBox22 and
        ' KeyFilteredBox19, and neither of them is saved.
        InputBox062.Text = ReadSingleText(6036932)
        KeyFilteredBox25.Text = ReadSingleText(6036928)
        InputBox092.Text = ReadSingleText(6036960)
        InputBox102.Text = ReadSingleText(6036900)
        KeyFilteredBox30.Text = ReadSingleText(6036956)
        InputBox132.Text = ReadSingleText(6036836)
        InputBox142.Text = ReadSingleText(6036848)
        ' Example: 1.2 * 1000 * 1.0001 = 1200.12, which shows as 1,200 with no decimals. Digit
        ' grouping follows regional settings.
        Dim firstValue As String = FormatNumber(CDbl(ReadSingleText(6036920)) * 1000 * 1.0001, 0).ToString
        ' Example: 0.35 * 100 * 1.001 = 35.035, which shows as 35.
        Dim secondValue As String = FormatNumber(CDbl(ReadSingleText(6036924)) * 100 * 1.001, 0).ToString
        ' Example: 0.5 / 2.54 * 100 * 1.001 ≈ 19.705, which shows as 19.7 with one decimal.
        Dim thirdValue As String = FormatNumber(CDbl(ReadSingleText(6036932)) / 2.54 * 100 * 1.001, 1).ToString
        ' Example: 2.5 / 10 * 792 * 1.001 = 198.198, which shows as 198.
        Dim fourthValue As String = FormatNumber(CDbl(ReadSingleText(6036928)) / 10 * 792 * 1.001, 0).ToString
        Label2.Text = StringTable.GetString(1772970332) & firstValue & StringTable.GetString(1772970315) & secondValue
        ' The fourth value comes before the third in this label.
        Label1.Text = StringTable.GetString(1772970675) & fourthValue & StringTable.GetString(1772970671) & thirdValue & StringTable.GetString(1772970647)
    End Sub

    ''' <summary>
    ''' Writes follow the box order shown. A box that fails CSng stops the sub, so any remaining
    ''' addresses keep their old values.
    ''' </summary>
    Private Sub SaveTableOne()
        WriteSingle(6036920, CStr(CSng(KeyFilteredBox15.Text)))
        WriteSingle(6036924, CStr(CSng(InputBox01.Text)))
        WriteSingle(6036932, CStr(CSng(KeyFilteredBox22.Text)))
        WriteSingle(6036928, CStr(CSng(KeyFilteredBox19.Text)))
        WriteSingle(6036960, CStr(CSng(InputBox092.Text)))
        WriteSingle(6036900, CStr(CSng(InputBox102.Text)))
        WriteSingle(6036956, CStr(CSng(KeyFilteredBox30.Text)))
        WriteSingle(6036836, CStr(CSng(InputBox132.Text)))
        WriteSingle(6036848, CStr(CSng(InputBox142.Text)))
    End Sub

    Private Sub LoadTableTwo()
        KeyFilteredBox16.Text = ReadSingleText(6042848)
        KeyFilteredBox4.Text = ReadSingleText(6042852)
        KeyFilteredBox23.Text = ReadSingleText(6042860)
        KeyFilteredBox20.Text = ReadSingleText(6042856)
        KeyFilteredBox6.Text = ReadSingleText(6042784)
        KeyFilteredBox8.Text = ReadSingleText(6042788)
        KeyFilteredBox10.Text = ReadSingleText(6042796)
        KeyFilteredBox26.Text = ReadSingleText(6042792)
        KeyFilteredBox13.Text = ReadSingleText(6042888)
        KeyFilteredBox14.Text = ReadSingleText(6042824)
        KeyFilteredBox31.Text = ReadSingleText(6042884)
        KeyFilteredBox28.Text = ReadSingleText(6042820)
        KeyFilteredBox12.Text = ReadSingleText(6042740)
        KeyFilteredBox11.Text = ReadSingleText(6042752)
        KeyFilteredBox9.Text = ReadSingleText(6042764)
        KeyFilteredBox7.Text = ReadSingleText(6042776)
        ' Same four conversions as in LoadTableOne, applied once to each group of four addresses
        ' at offsets +0, +4, +12 and +8.
        Dim firstValue As String = FormatNumber(CDbl(ReadSingleText(6042848)) * 1000 * 1.0001, 0).ToString
        Dim secondValue As String = FormatNumber(CDbl(ReadSingleText(6042852)) * 100 * 1.001, 0).ToString
        Dim thirdValue As String = FormatNumber(CDbl(ReadSingleText(6042860)) / 2.54 * 100 * 1.001, 1).ToString
        Dim fourthValue As String = FormatNumber(CDbl(ReadSingleText(6042856)) / 10 * 792 * 1.001, 0).ToString
        Dim fifthValue As String = FormatNumber(CDbl(ReadSingleText(6042784)) * 1000 * 1.0001, 0).ToString
        Dim sixthValue As String = FormatNumber(CDbl(ReadSingleText(6042788)) * 100 * 1.001, 0).ToString
        Dim seventhValue As String = FormatNumber(CDbl(ReadSingleText(6042796)) / 2.54 * 100 * 1.001, 1).ToString
        Dim eighthValue As String = FormatNumber(CDbl(ReadSingleText(6042792)) / 10 * 792 * 1.001, 0).ToString
        ' Tables two and three reuse the same label text keys for both of their label pairs.
        Label3.Text = StringTable.GetString(1772970655) & firstValue & StringTable.GetString(1772970315) & secondValue
        Label4.Text = StringTable.GetString(1772970634) & fourthValue & StringTable.GetString(1772970671) & thirdValue & StringTable.GetString(1772970647)
        Label6.Text = StringTable.GetString(1772970726) & fifthValue & StringTable.GetString(1772970315) & sixthValue
        Label5.Text = StringTable.GetString(1772970706) & eighthValue & StringTable.GetString(1772970671) & seventhValue & StringTable.GetString(1772970647)
    End Sub

    Private Sub SaveTableTwo()
        WriteSingle(6042848, CStr(CSng(KeyFilteredBox16.Text)))
        WriteSingle(6042852, CStr(CSng(KeyFilteredBox4.Text)))
        WriteSingle(6042860, CStr(CSng(KeyFilteredBox23.Text)))
        WriteSingle(6042856, CStr(CSng(KeyFilteredBox20.Text)))
        WriteSingle(6042784, CStr(CSng(KeyFilteredBox6.Text)))
        WriteSingle(6042788, CStr(CSng(KeyFilteredBox8.Text)))
        WriteSingle(6042796, CStr(CSng(KeyFilteredBox10.Text)))
        WriteSingle(6042792, CStr(CSng(KeyFilteredBox26.Text)))
        WriteSingle(6042888, CStr(CSng(KeyFilteredBox13.Text)))
        WriteSingle(6042824, CStr(CSng(KeyFilteredBox14.Text)))
        WriteSingle(6042884, CStr(CSng(KeyFilteredBox31.Text)))
        WriteSingle(6042820, CStr(CSng(KeyFilteredBox28.Text)))
        WriteSingle(6042740, CStr(CSng(KeyFilteredBox12.Text)))
        WriteSingle(6042752, CStr(CSng(KeyFilteredBox11.Text)))
        WriteSingle(6042764, CStr(CSng(KeyFilteredBox9.Text)))
        WriteSingle(6042776, CStr(CSng(KeyFilteredBox7.Text)))
    End Sub

    Private Sub LoadTableThree()
        KeyFilteredBox17.Text = ReadSingleText(5927224)
        KeyFilteredBox5.Text = ReadSingleText(5927228)
        KeyFilteredBox21.Text = ReadSingleText(5927236)
        KeyFilteredBox18.Text = ReadSingleText(5927232)
        KeyFilteredBox3.Text = ReadSingleText(5927160)
        KeyFilteredBox2.Text = ReadSingleText(5927164)
        InputBox152.Text = ReadSingleText(5927172)
        KeyFilteredBox24.Text = ReadSingleText(5927168)
        InputBox122.Text = ReadSingleText(5927264)
        InputBox112.Text = ReadSingleText(5927200)
        KeyFilteredBox29.Text = ReadSingleText(5927260)
        KeyFilteredBox27.Text = ReadSingleText(5927196)
        InputBox082.Text = ReadSingleText(5927116)
        InputBox072.Text = ReadSingleText(5927128)
        InputBox052.Text = ReadSingleText(5927140)
        InputBox032.Text = ReadSingleText(5927152)
        Dim firstValue As String = FormatNumber(CDbl(ReadSingleText(5927224)) * 1000 * 1.0001, 0).ToString
        Dim secondValue As String = FormatNumber(CDbl(ReadSingleText(5927228)) * 100 * 1.001, 0).ToString
        Dim thirdValue As String = FormatNumber(CDbl(ReadSingleText(5927236)) / 2.54 * 100 * 1.001, 1).ToString
        Dim fourthValue As String = FormatNumber(CDbl(ReadSingleText(5927232)) / 10 * 792 * 1.001, 0).ToString
        Dim fifthValue As String = FormatNumber(CDbl(ReadSingleText(5927160)) * 1000 * 1.0001, 0).ToString
        Dim sixthValue As String = FormatNumber(CDbl(ReadSingleText(5927164)) * 100 * 1.001, 0).ToString
        Dim seventhValue As String = FormatNumber(CDbl(ReadSingleText(5927172)) / 2.54 * 100 * 1.001, 1).ToString
        Dim eighthValue As String = FormatNumber(CDbl(ReadSingleText(5927168)) / 10 * 792 * 1.001, 0).ToString
        Label10.Text = StringTable.GetString(1772970655) & firstValue & StringTable.GetString(1772970315) & secondValue
        Label9.Text = StringTable.GetString(1772970634) & fourthValue & StringTable.GetString(1772970671) & thirdValue & StringTable.GetString(1772970647)
        Label8.Text = StringTable.GetString(1772970726) & fifthValue & StringTable.GetString(1772970315) & sixthValue
        Label7.Text = StringTable.GetString(1772970706) & eighthValue & StringTable.GetString(1772970671) & seventhValue & StringTable.GetString(1772970647)
    End Sub

    Private Sub SaveTableThree()
        WriteSingle(5927224, CStr(CSng(KeyFilteredBox17.Text)))
        WriteSingle(5927228, CStr(CSng(KeyFilteredBox5.Text)))
        WriteSingle(5927236, CStr(CSng(KeyFilteredBox21.Text)))
        WriteSingle(5927232, CStr(CSng(KeyFilteredBox18.Text)))
        WriteSingle(5927160, CStr(CSng(KeyFilteredBox3.Text)))
        WriteSingle(5927164, CStr(CSng(KeyFilteredBox2.Text)))
        WriteSingle(5927172, CStr(CSng(InputBox152.Text)))
        WriteSingle(5927168, CStr(CSng(KeyFilteredBox24.Text)))
        WriteSingle(5927264, CStr(CSng(InputBox122.Text)))
        WriteSingle(5927200, CStr(CSng(InputBox112.Text)))
        WriteSingle(5927260, CStr(CSng(KeyFilteredBox29.Text)))
        WriteSingle(5927196, CStr(CSng(KeyFilteredBox27.Text)))
        WriteSingle(5927116, CStr(CSng(InputBox082.Text)))
        WriteSingle(5927128, CStr(CSng(InputBox072.Text)))
        WriteSingle(5927140, CStr(CSng(InputBox052.Text)))
        WriteSingle(5927152, CStr(CSng(InputBox032.Text)))
    End Sub

    ''' <summary>
    ''' Event handler that fills every section. The three tables are read last, after all the Show
    ''' routines have run.
    ''' </summary>
    Private Sub LoadAll(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton1.Click
        ShowSettings()
        ShowOptions()
        ShowLayout()
        ShowFirstGroup()
        ShowSecondGroup()
        ShowThirdGroup()
        ShowFourthGroup()
        ShowFifthGroup()
        ShowSixthGroup()
        LoadTableOne()
        LoadTableTwo()
        LoadTableThree()
    End Sub
End Class
