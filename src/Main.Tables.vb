' Copies numeric values between fixed numeric addresses and the form's controls. Each Load routine
' reads values with ReadSingleText into text boxes. The matching Save routine converts the same
' boxes with CSng and writes them back with WriteSingle, and SaveLayout also writes combo box
' indexes with WriteByte. The three table loads also build label text from groups of four values,
' each scaled by fixed factors and joined with StringTable entries. LoadAll, run by the toolbar
' button, calls the Show routines and then all three table loads, and a Save stores whatever text
' the boxes hold at that moment.
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' In every line here a control's numeric suffix equals its address minus 5925308, so
    ''' LayoutTextBox24 goes to 5925332 and LayoutTextBox4016 goes to 5929324. The writes run in
    ''' order, and CSng raises InvalidCastException on text it can't parse, so a bad box stops the
    ''' writes after it while the earlier ones stay written.
    ''' </summary>
    Private Sub SaveLayout()
        ' The byte written is the selected index plus one, so the first entry writes "1"; with
        ' nothing selected, SelectedIndex is -1 and "0" is written.
        WriteByte(5925308, CStr(LayoutComboBox0.SelectedIndex + 1))
        ' Passing the text through CSng and back through CStr normalizes it under the current
        ' culture before WriteSingle gets it; with a point as the decimal separator, "2.50"
        ' arrives as "2.5".
        WriteSingle(5925332, CStr(CSng(LayoutTextBox24.Text)))
        WriteByte(5925336, CStr(LayoutComboBox28.SelectedIndex + 1))
        ' Unlike its neighbours, this combo box is written without the +1, so its first entry
        ' writes "0" and no selection passes "-1".
        WriteByte(5925337, CStr(LayoutComboBox29.SelectedIndex))
        ' Index 0 writes "12" and index 1 writes "13"; any other index, including -1 for no
        ' selection, leaves 5925324 unwritten.
        If LayoutComboBox16.SelectedIndex = 0 Then
            WriteByte(5925324, "12")
        End If
        If LayoutComboBox16.SelectedIndex = 1 Then
            WriteByte(5925324, "13")
        End If
        WriteSingle(5925340, CStr(CSng(LayoutTextBox32.Text)))
        WriteSingle(5925344, CStr(CSng(LayoutTextBox36.Text)))
        WriteByte(5925316, CStr(LayoutComboBox8.SelectedIndex + 1))
        WriteByte(5925312, CStr(LayoutComboBox4.SelectedIndex + 1))
        WriteSingle(5925360, CStr(CSng(LayoutTextBox52.Text)))
        WriteSingle(5925908, CStr(CSng(LayoutTextBox600.Text)))
        WriteSingle(5925832, CStr(CSng(LayoutTextBox524.Text)))
        WriteSingle(5925836, CStr(CSng(LayoutTextBox528.Text)))
        WriteSingle(5925856, CStr(CSng(LayoutTextBox548.Text)))
        WriteSingle(5925348, CStr(CSng(LayoutTextBox40.Text)))
        WriteSingle(5925364, CStr(CSng(LayoutTextBox56.Text)))
        WriteSingle(5925352, CStr(CSng(LayoutTextBox44.Text)))
        WriteSingle(5929324, CStr(CSng(LayoutTextBox4016.Text)))
    End Sub

    ''' <summary>
    ''' Each primary box's suffix is its offset from 6036836, so TableOneTextBox84 sits at 6036920;
    ''' SaveTableOne writes these nine boxes back to the same addresses.
    ''' </summary>
    Private Sub LoadTableOne()
        TableOneTextBox84.Text = ReadSingleText(6036920)
        ' This address fills two boxes. SaveTableOne writes it back only from TableOneTextBox84, so
        ' edits made in TableOneTextBox84Mirror are not stored.
        TableOneTextBox84Mirror.Text = ReadSingleText(6036920)
        TableOneTextBox88.Text = ReadSingleText(6036924)
        ' Same pattern as above: TableOneTextBox88Mirror shows this address, but only TableOneTextBox88 is saved.
        TableOneTextBox88Mirror.Text = ReadSingleText(6036924)
        TableOneTextBox96.Text = ReadSingleText(6036932)
        TableOneTextBox92.Text = ReadSingleText(6036928)
        ' TableOneTextBox96Mirror and TableOneTextBox92Mirror mirror the addresses of TableOneTextBox96 and
        ' TableOneTextBox92, and neither of them is saved.
        TableOneTextBox96Mirror.Text = ReadSingleText(6036932)
        TableOneTextBox92Mirror.Text = ReadSingleText(6036928)
        TableOneTextBox124.Text = ReadSingleText(6036960)
        TableOneTextBox64.Text = ReadSingleText(6036900)
        TableOneTextBox120.Text = ReadSingleText(6036956)
        TableOneTextBox0.Text = ReadSingleText(6036836)
        TableOneTextBox12.Text = ReadSingleText(6036848)
        ' The label values re-read their addresses rather than parsing the boxes. Here a stored 2
        ' gives 2 * 1000 * 1.0001 = 2000.2, rounded to no decimals as 2,000 under the usual digit
        ' grouping.
        Dim firstValue As String = FormatNumber(CDbl(ReadSingleText(6036920)) * 1000 * 1.0001, 0).ToString
        ' A stored 0.5 gives 0.5 * 100 * 1.001 = 50.05, shown as 50.
        Dim secondValue As String = FormatNumber(CDbl(ReadSingleText(6036924)) * 100 * 1.001, 0).ToString
        ' One decimal is kept: a stored 2.54 gives 2.54 / 2.54 * 100 * 1.001 = 100.1.
        Dim thirdValue As String = FormatNumber(CDbl(ReadSingleText(6036932)) / 2.54 * 100 * 1.001, 1).ToString
        ' A stored 10 gives 10 / 10 * 792 * 1.001 = 792.792, rounded to 793.
        Dim fourthValue As String = FormatNumber(CDbl(ReadSingleText(6036928)) / 10 * 792 * 1.001, 0).ToString
        Label2.Text = StringTable.GetString(1772970332) & firstValue & StringTable.GetString(1772970315) & secondValue
        ' Label1 puts fourthValue before thirdValue and ends with a third StringTable entry; the
        ' other tables' labels reuse the same three IDs as separators.
        Label1.Text = StringTable.GetString(1772970675) & fourthValue & StringTable.GetString(1772970671) & thirdValue & StringTable.GetString(1772970647)
    End Sub

    ''' <summary>
    ''' The labels are not recomputed here, so Label1 and Label2 keep their old text until
    ''' LoadTableOne runs again.
    ''' </summary>
    Private Sub SaveTableOne()
        WriteSingle(6036920, CStr(CSng(TableOneTextBox84.Text)))
        WriteSingle(6036924, CStr(CSng(TableOneTextBox88.Text)))
        WriteSingle(6036932, CStr(CSng(TableOneTextBox96.Text)))
        WriteSingle(6036928, CStr(CSng(TableOneTextBox92.Text)))
        WriteSingle(6036960, CStr(CSng(TableOneTextBox124.Text)))
        WriteSingle(6036900, CStr(CSng(TableOneTextBox64.Text)))
        WriteSingle(6036956, CStr(CSng(TableOneTextBox120.Text)))
        WriteSingle(6036836, CStr(CSng(TableOneTextBox0.Text)))
        WriteSingle(6036848, CStr(CSng(TableOneTextBox12.Text)))
    End Sub

    ''' <summary>
    ''' Follows the LoadTableOne scheme for sixteen addresses based at 6042740, again with each
    ''' suffix as the offset, so TableTwoTextBox108 sits at 6042848. The labels use two groups of
    ''' four, at offsets 108 to 120 and 44 to 56, each formatted with the same four formulas.
    ''' </summary>
    Private Sub LoadTableTwo()
        TableTwoTextBox108.Text = ReadSingleText(6042848)
        TableTwoTextBox112.Text = ReadSingleText(6042852)
        TableTwoTextBox120.Text = ReadSingleText(6042860)
        TableTwoTextBox116.Text = ReadSingleText(6042856)
        TableTwoTextBox44.Text = ReadSingleText(6042784)
        TableTwoTextBox48.Text = ReadSingleText(6042788)
        TableTwoTextBox56.Text = ReadSingleText(6042796)
        TableTwoTextBox52.Text = ReadSingleText(6042792)
        TableTwoTextBox148.Text = ReadSingleText(6042888)
        TableTwoTextBox84.Text = ReadSingleText(6042824)
        TableTwoTextBox144.Text = ReadSingleText(6042884)
        TableTwoTextBox80.Text = ReadSingleText(6042820)
        TableTwoTextBox0.Text = ReadSingleText(6042740)
        TableTwoTextBox12.Text = ReadSingleText(6042752)
        TableTwoTextBox24.Text = ReadSingleText(6042764)
        TableTwoTextBox36.Text = ReadSingleText(6042776)
        Dim firstValue As String = FormatNumber(CDbl(ReadSingleText(6042848)) * 1000 * 1.0001, 0).ToString
        Dim secondValue As String = FormatNumber(CDbl(ReadSingleText(6042852)) * 100 * 1.001, 0).ToString
        Dim thirdValue As String = FormatNumber(CDbl(ReadSingleText(6042860)) / 2.54 * 100 * 1.001, 1).ToString
        Dim fourthValue As String = FormatNumber(CDbl(ReadSingleText(6042856)) / 10 * 792 * 1.001, 0).ToString
        ' Offsets 44, 48, 56 and 52 take the roles that offsets 108, 112, 120 and 116 have above.
        Dim fifthValue As String = FormatNumber(CDbl(ReadSingleText(6042784)) * 1000 * 1.0001, 0).ToString
        Dim sixthValue As String = FormatNumber(CDbl(ReadSingleText(6042788)) * 100 * 1.001, 0).ToString
        Dim seventhValue As String = FormatNumber(CDbl(ReadSingleText(6042796)) / 2.54 * 100 * 1.001, 1).ToString
        Dim eighthValue As String = FormatNumber(CDbl(ReadSingleText(6042792)) / 10 * 792 * 1.001, 0).ToString
        ' This group's labels use the same separator IDs as table one but different leading IDs,
        ' and LoadTableThree reuses these exact IDs.
        Label3.Text = StringTable.GetString(1772970655) & firstValue & StringTable.GetString(1772970315) & secondValue
        Label4.Text = StringTable.GetString(1772970634) & fourthValue & StringTable.GetString(1772970671) & thirdValue & StringTable.GetString(1772970647)
        Label6.Text = StringTable.GetString(1772970726) & fifthValue & StringTable.GetString(1772970315) & sixthValue
        Label5.Text = StringTable.GetString(1772970706) & eighthValue & StringTable.GetString(1772970671) & seventhValue & StringTable.GetString(1772970647)
    End Sub

    ''' <summary>
    ''' Writes back the sixteen boxes that LoadTableTwo fills, at the same addresses; Label3 to
    ''' Label6 are not refreshed.
    ''' </summary>
    Private Sub SaveTableTwo()
        WriteSingle(6042848, CStr(CSng(TableTwoTextBox108.Text)))
        WriteSingle(6042852, CStr(CSng(TableTwoTextBox112.Text)))
        WriteSingle(6042860, CStr(CSng(TableTwoTextBox120.Text)))
        WriteSingle(6042856, CStr(CSng(TableTwoTextBox116.Text)))
        WriteSingle(6042784, CStr(CSng(TableTwoTextBox44.Text)))
        WriteSingle(6042788, CStr(CSng(TableTwoTextBox48.Text)))
        WriteSingle(6042796, CStr(CSng(TableTwoTextBox56.Text)))
        WriteSingle(6042792, CStr(CSng(TableTwoTextBox52.Text)))
        WriteSingle(6042888, CStr(CSng(TableTwoTextBox148.Text)))
        WriteSingle(6042824, CStr(CSng(TableTwoTextBox84.Text)))
        WriteSingle(6042884, CStr(CSng(TableTwoTextBox144.Text)))
        WriteSingle(6042820, CStr(CSng(TableTwoTextBox80.Text)))
        WriteSingle(6042740, CStr(CSng(TableTwoTextBox0.Text)))
        WriteSingle(6042752, CStr(CSng(TableTwoTextBox12.Text)))
        WriteSingle(6042764, CStr(CSng(TableTwoTextBox24.Text)))
        WriteSingle(6042776, CStr(CSng(TableTwoTextBox36.Text)))
    End Sub

    ''' <summary>
    ''' Mirrors LoadTableTwo for the block based at 5927116: offsets, formulas and StringTable IDs
    ''' match, while Label10 and Label9 take the first group and Label8 and Label7 the second.
    ''' </summary>
    Private Sub LoadTableThree()
        TableThreeTextBox108.Text = ReadSingleText(5927224)
        TableThreeTextBox112.Text = ReadSingleText(5927228)
        TableThreeTextBox120.Text = ReadSingleText(5927236)
        TableThreeTextBox116.Text = ReadSingleText(5927232)
        TableThreeTextBox44.Text = ReadSingleText(5927160)
        TableThreeTextBox48.Text = ReadSingleText(5927164)
        TableThreeTextBox56.Text = ReadSingleText(5927172)
        TableThreeTextBox52.Text = ReadSingleText(5927168)
        TableThreeTextBox148.Text = ReadSingleText(5927264)
        TableThreeTextBox84.Text = ReadSingleText(5927200)
        TableThreeTextBox144.Text = ReadSingleText(5927260)
        TableThreeTextBox80.Text = ReadSingleText(5927196)
        TableThreeTextBox0.Text = ReadSingleText(5927116)
        TableThreeTextBox12.Text = ReadSingleText(5927128)
        TableThreeTextBox24.Text = ReadSingleText(5927140)
        TableThreeTextBox36.Text = ReadSingleText(5927152)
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
        WriteSingle(5927224, CStr(CSng(TableThreeTextBox108.Text)))
        WriteSingle(5927228, CStr(CSng(TableThreeTextBox112.Text)))
        WriteSingle(5927236, CStr(CSng(TableThreeTextBox120.Text)))
        WriteSingle(5927232, CStr(CSng(TableThreeTextBox116.Text)))
        WriteSingle(5927160, CStr(CSng(TableThreeTextBox44.Text)))
        WriteSingle(5927164, CStr(CSng(TableThreeTextBox48.Text)))
        WriteSingle(5927172, CStr(CSng(TableThreeTextBox56.Text)))
        WriteSingle(5927168, CStr(CSng(TableThreeTextBox52.Text)))
        WriteSingle(5927264, CStr(CSng(TableThreeTextBox148.Text)))
        WriteSingle(5927200, CStr(CSng(TableThreeTextBox84.Text)))
        WriteSingle(5927260, CStr(CSng(TableThreeTextBox144.Text)))
        WriteSingle(5927196, CStr(CSng(TableThreeTextBox80.Text)))
        WriteSingle(5927116, CStr(CSng(TableThreeTextBox0.Text)))
        WriteSingle(5927128, CStr(CSng(TableThreeTextBox12.Text)))
        WriteSingle(5927140, CStr(CSng(TableThreeTextBox24.Text)))
        WriteSingle(5927152, CStr(CSng(TableThreeTextBox36.Text)))
    End Sub

    ''' <summary>
    ''' The Show routines run first and the three table loads last, so an exception in an earlier
    ''' call leaves the later tabs unloaded.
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
