Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Every helper below reads or writes through this object, with offsets counted from the start
    ''' of its data. If it is Nothing, the first ReadBytes or WriteBytes call throws
    ''' NullReferenceException, so it must be assigned before any Show or Save method runs.
    ''' </summary>
    Private _dataFile As TweakState

#Region "Settings loader"

    ''' <summary>
    ''' Parses the text as Int16, so values above 32767 or below -32768 throw OverflowException and
    ''' non-numeric text throws FormatException; neither is caught here. Empty text writes nothing,
    ''' and Nothing throws at the Length check.
    ''' </summary>
    Public Sub WriteByte(ByVal offset As Integer, ByVal strInt8 As String)
        ' Worked example: Int16 300 is 0x012C, so on a little-endian machine the first byte from
        ' GetBytes is 44, and reloading shows 44. "-1" stores 255. "40000" gets past CInt in a
        ' Save method but overflows Int16 here, which stops the rest of that save.
        If strInt8.Length > 0 Then
            ' Only the low byte of the Int16 is written, so the byte at offset+1 keeps its value.
            _dataFile.WriteBytes(offset, New Byte() {System.BitConverter.GetBytes(Convert.ToInt16(strInt8))(0)})
        End If
    End Sub

    ''' <summary>
    ''' Reads the byte at offset as a number from 0 to 255.
    ''' </summary>
    Public Function ReadByte(ByVal offset As Integer) As Integer
        ' Only the first element of the returned array is used. Returning Integer lets the Show
        ' methods subtract 1 from a stored 0 and get -1, which a ComboBox takes as no selection.
        Return _dataFile.ReadBytes(offset, 1)(0)
    End Function

    ''' <summary>
    ''' Reads four bytes (offset to offset+3) in machine order as a Single, as text.
    ''' </summary>
    Public Function ReadSingleText(ByVal offset As Integer) As String
        ' ToString formats with the current culture's decimal separator, and the CSng calls in the
        ' Save methods parse with that same culture. Text shown here is therefore read back the
        ' same way as long as the culture does not change between load and save.
        Return System.BitConverter.ToSingle(_dataFile.ReadBytes(offset, 4), 0).ToString
    End Function

    ''' <summary>
    ''' Writes four bytes (offset to offset+3) in machine order. Empty text writes nothing.
    ''' </summary>
    Public Sub WriteSingle(ByVal offset As Integer, ByVal strSingle As String)
        ' Only FormatException is swallowed. The Save methods never reach it for non-numeric text,
        ' because their CSng throws first. A Nothing argument throws NullReferenceException at the
        ' Length check, and that exception type is not caught.
        Try
            If strSingle.Length > 0 Then
                ' GetBytes of a Single returns four bytes, so offset through offset+3 are
                ' overwritten together. The Save methods pass CStr(CSng(text)), so "1.50" arrives
                ' here as "1.5" and is parsed a second time.
                _dataFile.WriteBytes(offset, System.BitConverter.GetBytes(Convert.ToSingle(strSingle)))
            End If
        Catch e As System.FormatException
        End Try
    End Sub

    ''' <summary>
    ''' Each group reads fixed positions relative to its own base, here 6155760: singles at +0, +16,
    ''' +20, +24, +36, +40 and +52, bytes at +4, +10, +11, +14 and +15. The other groups reuse these
    ''' positions from bases 6155820, 6155940, 6156000, 6156300 and 6156360. Each Show method must
    ''' stay in step with the matching Save method, box for box.
    ''' </summary>
    Private Sub ShowFirstGroup()
        ' Each box's numeric suffix is its offset from the group base. For example, 6155776 is
        ' 6155760 + 16 for FirstGroupTextBox16, and 6155774 and 6155775 are +14 and +15, the two
        ' bytes just before that single.
        FirstGroupTextBox16.Text = ReadSingleText(6155776).ToString
        FirstGroupTextBox20.Text = ReadSingleText(6155780).ToString
        FirstGroupTextBox14.Text = ReadByte(6155774).ToString
        FirstGroupTextBox15.Text = ReadByte(6155775).ToString
        ' The single at +24 covers +24 to +27 and the one at +36 covers +36 to +39, so +28 to +35
        ' are not touched by this group.
        FirstGroupTextBox24.Text = ReadSingleText(6155784).ToString
        FirstGroupTextBox36.Text = ReadSingleText(6155796).ToString
        FirstGroupTextBox10.Text = ReadByte(6155770).ToString
        FirstGroupTextBox11.Text = ReadByte(6155771).ToString
        ' The +52 single spans 6155812 to 6155815. It ends four bytes before 6155820, the second
        ' group's base, so the two groups share no bytes.
        FirstGroupTextBox52.Text = ReadSingleText(6155812).ToString
        FirstGroupTextBox0.Text = ReadSingleText(6155760).ToString
        FirstGroupTextBox4.Text = ReadByte(6155764).ToString
        FirstGroupTextBox40.Text = ReadSingleText(6155800).ToString
    End Sub

    ''' <summary>
    ''' Base 6155820 is 60 past the first group, and every offset here is the matching first-group
    ''' offset plus 60, e.g. 6155836 = 6155776 + 60.
    ''' </summary>
    Private Sub ShowSecondGroup()
        SecondGroupTextBox16.Text = ReadSingleText(6155836).ToString
        SecondGroupTextBox20.Text = ReadSingleText(6155840).ToString
        SecondGroupTextBox14.Text = ReadByte(6155834).ToString
        SecondGroupTextBox15.Text = ReadByte(6155835).ToString
        SecondGroupTextBox24.Text = ReadSingleText(6155844).ToString
        SecondGroupTextBox36.Text = ReadSingleText(6155856).ToString
        SecondGroupTextBox10.Text = ReadByte(6155830).ToString
        SecondGroupTextBox11.Text = ReadByte(6155831).ToString
        SecondGroupTextBox52.Text = ReadSingleText(6155872).ToString
        SecondGroupTextBox0.Text = ReadSingleText(6155820).ToString
        SecondGroupTextBox4.Text = ReadByte(6155824).ToString
        SecondGroupTextBox40.Text = ReadSingleText(6155860).ToString
    End Sub

    ''' <summary>
    ''' Base 6155940 is 120 past the second group's base, so each offset is the second-group offset
    ''' plus 120, e.g. 6155956 = 6155836 + 120.
    ''' </summary>
    Private Sub ShowThirdGroup()
        ThirdGroupTextBox16.Text = ReadSingleText(6155956).ToString
        ThirdGroupTextBox20.Text = ReadSingleText(6155960).ToString
        ThirdGroupTextBox14.Text = ReadByte(6155954).ToString
        ThirdGroupTextBox15.Text = ReadByte(6155955).ToString
        ThirdGroupTextBox24.Text = ReadSingleText(6155964).ToString
        ThirdGroupTextBox36.Text = ReadSingleText(6155976).ToString
        ThirdGroupTextBox10.Text = ReadByte(6155950).ToString
        ThirdGroupTextBox11.Text = ReadByte(6155951).ToString
        ThirdGroupTextBox52.Text = ReadSingleText(6155992).ToString
        ThirdGroupTextBox0.Text = ReadSingleText(6155940).ToString
        ThirdGroupTextBox4.Text = ReadByte(6155944).ToString
        ThirdGroupTextBox40.Text = ReadSingleText(6155980).ToString
    End Sub

    ''' <summary>
    ''' Base 6156000 is 60 past the third group. This box set differs from the other groups only in
    ''' its +48 single.
    ''' </summary>
    Private Sub ShowFourthGroup()
        FourthGroupTextBox16.Text = ReadSingleText(6156016).ToString
        FourthGroupTextBox20.Text = ReadSingleText(6156020).ToString
        FourthGroupTextBox14.Text = ReadByte(6156014).ToString
        FourthGroupTextBox15.Text = ReadByte(6156015).ToString
        FourthGroupTextBox24.Text = ReadSingleText(6156024).ToString
        FourthGroupTextBox36.Text = ReadSingleText(6156036).ToString
        FourthGroupTextBox10.Text = ReadByte(6156010).ToString
        FourthGroupTextBox11.Text = ReadByte(6156011).ToString
        ' The +48 single covers 6156048 to 6156051 and this one starts right after it, so the two
        ' boxes cover eight contiguous bytes.
        FourthGroupTextBox52.Text = ReadSingleText(6156052).ToString
        FourthGroupTextBox0.Text = ReadSingleText(6156000).ToString
        FourthGroupTextBox4.Text = ReadByte(6156004).ToString
        ' This single is at base+48 (6156000+48), where the other groups use base+40.
        FourthGroupTextBox48.Text = ReadSingleText(6156048).ToString
    End Sub

    ''' <summary>
    ''' Base 6156300 is 300 past the fourth group's base. Offsets are fourth-group offsets plus 300,
    ''' except +40 (6156340), which the fourth group does not read.
    ''' </summary>
    Private Sub ShowFifthGroup()
        FifthGroupTextBox16.Text = ReadSingleText(6156316).ToString
        FifthGroupTextBox20.Text = ReadSingleText(6156320).ToString
        FifthGroupTextBox14.Text = ReadByte(6156314).ToString
        FifthGroupTextBox15.Text = ReadByte(6156315).ToString
        FifthGroupTextBox24.Text = ReadSingleText(6156324).ToString
        FifthGroupTextBox36.Text = ReadSingleText(6156336).ToString
        FifthGroupTextBox10.Text = ReadByte(6156310).ToString
        FifthGroupTextBox11.Text = ReadByte(6156311).ToString
        FifthGroupTextBox52.Text = ReadSingleText(6156352).ToString
        FifthGroupTextBox0.Text = ReadSingleText(6156300).ToString
        FifthGroupTextBox4.Text = ReadByte(6156304).ToString
        FifthGroupTextBox40.Text = ReadSingleText(6156340).ToString
    End Sub

    ''' <summary>
    ''' Base 6156360 is 60 past the fifth group. The +52 single here ends at 6156415, the highest
    ''' byte any group touches.
    ''' </summary>
    Private Sub ShowSixthGroup()
        SixthGroupTextBox16.Text = ReadSingleText(6156376).ToString
        SixthGroupTextBox20.Text = ReadSingleText(6156380).ToString
        SixthGroupTextBox14.Text = ReadByte(6156374).ToString
        SixthGroupTextBox15.Text = ReadByte(6156375).ToString
        SixthGroupTextBox24.Text = ReadSingleText(6156384).ToString
        SixthGroupTextBox36.Text = ReadSingleText(6156396).ToString
        SixthGroupTextBox10.Text = ReadByte(6156370).ToString
        SixthGroupTextBox11.Text = ReadByte(6156371).ToString
        SixthGroupTextBox52.Text = ReadSingleText(6156412).ToString
        SixthGroupTextBox0.Text = ReadSingleText(6156360).ToString
        SixthGroupTextBox4.Text = ReadByte(6156364).ToString
        SixthGroupTextBox40.Text = ReadSingleText(6156400).ToString
    End Sub

    ''' <summary>
    ''' CSng and CInt run before the write helpers. An empty or non-numeric box therefore throws
    ''' InvalidCastException at that line, and fields later in the group are not written. CInt
    ''' rounds halves to even, so "2.5" is stored as 2.
    ''' </summary>
    Private Sub SaveFirstGroup()
        ' Writes go in the same order as ShowFirstGroup reads. If box 36 throws, the singles at
        ' +16, +20 and +24 and the bytes at +14 and +15 are already stored, while +36 and every
        ' later field keep their old bytes.
        WriteSingle(6155776, CStr(CSng(FirstGroupTextBox16.Text)))
        WriteSingle(6155780, CStr(CSng(FirstGroupTextBox20.Text)))
        ' CInt accepts values far beyond 255, so the only range check for byte boxes is
        ' WriteByte's Int16 parse.
        WriteByte(6155774, CStr(CInt(FirstGroupTextBox14.Text)))
        WriteByte(6155775, CStr(CInt(FirstGroupTextBox15.Text)))
        WriteSingle(6155784, CStr(CSng(FirstGroupTextBox24.Text)))
        WriteSingle(6155796, CStr(CSng(FirstGroupTextBox36.Text)))
        WriteByte(6155770, CStr(CInt(FirstGroupTextBox10.Text)))
        WriteByte(6155771, CStr(CInt(FirstGroupTextBox11.Text)))
        WriteSingle(6155812, CStr(CSng(FirstGroupTextBox52.Text)))
        WriteSingle(6155760, CStr(CSng(FirstGroupTextBox0.Text)))
        WriteByte(6155764, CStr(CInt(FirstGroupTextBox4.Text)))
        WriteSingle(6155800, CStr(CSng(FirstGroupTextBox40.Text)))
    End Sub

    ''' <summary>
    ''' Same write sequence as SaveFirstGroup at offsets 60 higher, box for box with
    ''' ShowSecondGroup.
    ''' </summary>
    Private Sub SaveSecondGroup()
        WriteSingle(6155836, CStr(CSng(SecondGroupTextBox16.Text)))
        WriteSingle(6155840, CStr(CSng(SecondGroupTextBox20.Text)))
        WriteByte(6155834, CStr(CInt(SecondGroupTextBox14.Text)))
        WriteByte(6155835, CStr(CInt(SecondGroupTextBox15.Text)))
        WriteSingle(6155844, CStr(CSng(SecondGroupTextBox24.Text)))
        WriteSingle(6155856, CStr(CSng(SecondGroupTextBox36.Text)))
        WriteByte(6155830, CStr(CInt(SecondGroupTextBox10.Text)))
        WriteByte(6155831, CStr(CInt(SecondGroupTextBox11.Text)))
        WriteSingle(6155872, CStr(CSng(SecondGroupTextBox52.Text)))
        WriteSingle(6155820, CStr(CSng(SecondGroupTextBox0.Text)))
        WriteByte(6155824, CStr(CInt(SecondGroupTextBox4.Text)))
        WriteSingle(6155860, CStr(CSng(SecondGroupTextBox40.Text)))
    End Sub

    ''' <summary>
    ''' Offsets are 120 above the second group's, matching ShowThirdGroup.
    ''' </summary>
    Private Sub SaveThirdGroup()
        WriteSingle(6155956, CStr(CSng(ThirdGroupTextBox16.Text)))
        WriteSingle(6155960, CStr(CSng(ThirdGroupTextBox20.Text)))
        WriteByte(6155954, CStr(CInt(ThirdGroupTextBox14.Text)))
        WriteByte(6155955, CStr(CInt(ThirdGroupTextBox15.Text)))
        WriteSingle(6155964, CStr(CSng(ThirdGroupTextBox24.Text)))
        WriteSingle(6155976, CStr(CSng(ThirdGroupTextBox36.Text)))
        WriteByte(6155950, CStr(CInt(ThirdGroupTextBox10.Text)))
        WriteByte(6155951, CStr(CInt(ThirdGroupTextBox11.Text)))
        WriteSingle(6155992, CStr(CSng(ThirdGroupTextBox52.Text)))
        WriteSingle(6155940, CStr(CSng(ThirdGroupTextBox0.Text)))
        WriteByte(6155944, CStr(CInt(ThirdGroupTextBox4.Text)))
        WriteSingle(6155980, CStr(CSng(ThirdGroupTextBox40.Text)))
    End Sub

    ''' <summary>
    ''' Matches ShowFourthGroup field for field, including its +48 single.
    ''' </summary>
    Private Sub SaveFourthGroup()
        WriteSingle(6156016, CStr(CSng(FourthGroupTextBox16.Text)))
        WriteSingle(6156020, CStr(CSng(FourthGroupTextBox20.Text)))
        WriteByte(6156014, CStr(CInt(FourthGroupTextBox14.Text)))
        WriteByte(6156015, CStr(CInt(FourthGroupTextBox15.Text)))
        WriteSingle(6156024, CStr(CSng(FourthGroupTextBox24.Text)))
        WriteSingle(6156036, CStr(CSng(FourthGroupTextBox36.Text)))
        WriteByte(6156010, CStr(CInt(FourthGroupTextBox10.Text)))
        WriteByte(6156011, CStr(CInt(FourthGroupTextBox11.Text)))
        WriteSingle(6156052, CStr(CSng(FourthGroupTextBox52.Text)))
        WriteSingle(6156000, CStr(CSng(FourthGroupTextBox0.Text)))
        WriteByte(6156004, CStr(CInt(FourthGroupTextBox4.Text)))
        ' The single goes to base+48 here, not base+40, so a fourth-group save leaves 6156040 to
        ' 6156043 as they were.
        WriteSingle(6156048, CStr(CSng(FourthGroupTextBox48.Text)))
    End Sub

    ''' <summary>
    ''' Offsets are 300 above the fourth group's, with +40 at 6156340 in place of +48.
    ''' </summary>
    Private Sub SaveFifthGroup()
        WriteSingle(6156316, CStr(CSng(FifthGroupTextBox16.Text)))
        WriteSingle(6156320, CStr(CSng(FifthGroupTextBox20.Text)))
        WriteByte(6156314, CStr(CInt(FifthGroupTextBox14.Text)))
        WriteByte(6156315, CStr(CInt(FifthGroupTextBox15.Text)))
        WriteSingle(6156324, CStr(CSng(FifthGroupTextBox24.Text)))
        WriteSingle(6156336, CStr(CSng(FifthGroupTextBox36.Text)))
        WriteByte(6156310, CStr(CInt(FifthGroupTextBox10.Text)))
        WriteByte(6156311, CStr(CInt(FifthGroupTextBox11.Text)))
        WriteSingle(6156352, CStr(CSng(FifthGroupTextBox52.Text)))
        WriteSingle(6156300, CStr(CSng(FifthGroupTextBox0.Text)))
        WriteByte(6156304, CStr(CInt(FifthGroupTextBox4.Text)))
        WriteSingle(6156340, CStr(CSng(FifthGroupTextBox40.Text)))
    End Sub

    ''' <summary>
    ''' Same pattern from base 6156360, matching ShowSixthGroup.
    ''' </summary>
    Private Sub SaveSixthGroup()
        WriteSingle(6156376, CStr(CSng(SixthGroupTextBox16.Text)))
        WriteSingle(6156380, CStr(CSng(SixthGroupTextBox20.Text)))
        WriteByte(6156374, CStr(CInt(SixthGroupTextBox14.Text)))
        WriteByte(6156375, CStr(CInt(SixthGroupTextBox15.Text)))
        WriteSingle(6156384, CStr(CSng(SixthGroupTextBox24.Text)))
        WriteSingle(6156396, CStr(CSng(SixthGroupTextBox36.Text)))
        WriteByte(6156370, CStr(CInt(SixthGroupTextBox10.Text)))
        WriteByte(6156371, CStr(CInt(SixthGroupTextBox11.Text)))
        WriteSingle(6156412, CStr(CSng(SixthGroupTextBox52.Text)))
        WriteSingle(6156360, CStr(CSng(SixthGroupTextBox0.Text)))
        WriteByte(6156364, CStr(CInt(SixthGroupTextBox4.Text)))
        ' The +40 single covers up to 6156403, below the +52 single at 6156412.
        WriteSingle(6156400, CStr(CSng(SixthGroupTextBox40.Text)))
    End Sub

    ''' <summary>
    ''' Up to base+56, the positions here match ShowOptions and ShowLayout relative to their bases
    ''' (6035032, 6040792, 5925308). For example, +28 holds a one-based byte and +29 a zero-based
    ''' byte in all three.
    ''' </summary>
    Private Sub ShowSettings()

        ' The stored byte is one-based and SelectedIndex is zero-based. A stored 0 gives -1,
        ' meaning no selection. A value past the item count makes the SelectedIndex setter throw.
        SettingsComboBox0.SelectedIndex = ReadByte(6035032) - 1

        ' 6035056 is base+24, the first single. The combo bytes sit at +0, +4, +8, +28 and +29
        ' around the singles.
        SettingsTextBox24.Text = ReadSingleText(6035056).ToString

        ' Base+28 is one-based: a stored 3 selects the third item, SelectedIndex 2.
        SettingsComboBox28.SelectedIndex = ReadByte(6035060) - 1

        ' This byte is zero-based, so it is used without a shift.
        SettingsComboBox29.SelectedIndex = ReadByte(6035061)

        ' Only 12 and 13 map to items. Any other value leaves SettingsComboBox16 showing its previous
        ' selection.
        Dim gearbox As Integer = ReadByte(6035048)
        ' A stored 12 selects index 0 and 13 selects index 1. SaveSettings writes the same pair
        ' back, so the mapping must change in both methods together.
        If gearbox = 12 Then
            SettingsComboBox16.SelectedIndex = 0
        End If
        If gearbox = 13 Then
            SettingsComboBox16.SelectedIndex = 1
        End If

        ' Singles at base+32 and base+36, four bytes apart.
        SettingsTextBox32.Text = ReadSingleText(6035064).ToString
        SettingsTextBox36.Text = ReadSingleText(6035068).ToString

        ' Base+8 here and base+4 on the next combo, both one-based like +0.
        SettingsComboBox8.SelectedIndex = ReadByte(6035040) - 1

        SettingsComboBox4.SelectedIndex = ReadByte(6035036) - 1

        ' Base+52. Together with +40, +56 and +44 below, these complete the layout shared with
        ' Options and Layout up to base+56.
        SettingsTextBox52.Text = ReadSingleText(6035084).ToString
        ' Suffixes past 56 are also base offsets: 6035784 = 6035032 + 752. ShowOptions uses the
        ' same +752, +712, +716 and +700, while ShowLayout uses +600, +524, +528 and +548 instead.
        SettingsTextBox752.Text = ReadSingleText(6035784).ToString
        SettingsTextBox712.Text = ReadSingleText(6035744).ToString
        SettingsTextBox716.Text = ReadSingleText(6035748).ToString
        SettingsTextBox700.Text = ReadSingleText(6035732).ToString
        SettingsTextBox40.Text = ReadSingleText(6035072).ToString
        SettingsTextBox56.Text = ReadSingleText(6035088).ToString
        SettingsTextBox44.Text = ReadSingleText(6035076).ToString

        ' 6038200 = 6035032 + 3168. ShowOptions reads +7696 and ShowLayout +4016 in this position.
        SettingsTextBox3168.Text = ReadSingleText(6038200).ToString

    End Sub

    ''' <summary>
    ''' Combo writes cannot throw, since SelectedIndex + 1 is at least 0, but any text box after
    ''' them can. A bad box at 6035056 leaves only the first combo byte written.
    ''' </summary>
    Private Sub SaveSettings()

        ' A SelectedIndex of -1 writes 0, so an empty selection loads back as empty.
        WriteByte(6035032, CStr(SettingsComboBox0.SelectedIndex + 1))

        WriteSingle(6035056, CStr(CSng(SettingsTextBox24.Text)))

        ' Mirrors the one-based read: SelectedIndex 2 writes "3".
        WriteByte(6035060, CStr(SettingsComboBox28.SelectedIndex + 1))

        ' Zero-based, so it is written without a shift. With no selection this passes "-1", whose
        ' low byte is 255.
        WriteByte(6035061, CStr(SettingsComboBox29.SelectedIndex))

        ' With no selection, or an index above 1, nothing is written and the stored byte keeps its
        ' old value.
        If SettingsComboBox16.SelectedIndex = 0 Then
            ' "12" and "13" parse straight to Int16 and fit in the low byte unchanged.
            WriteByte(6035048, "12")
        End If

        If SettingsComboBox16.SelectedIndex = 1 Then
            WriteByte(6035048, "13")
        End If

        ' On an empty box, CSng fails here before WriteSingle's own empty check is reached.
        WriteSingle(6035064, CStr(CSng(SettingsTextBox32.Text)))
        WriteSingle(6035068, CStr(CSng(SettingsTextBox36.Text)))

        ' +8 is written before +4, the same order ShowSettings reads them.
        WriteByte(6035040, CStr(SettingsComboBox8.SelectedIndex + 1))

        WriteByte(6035036, CStr(SettingsComboBox4.SelectedIndex + 1))

        WriteSingle(6035084, CStr(CSng(SettingsTextBox52.Text)))
        ' The far singles go back to +752, +712, +716 and +700, so each box returns to the offset
        ' it was read from.
        WriteSingle(6035784, CStr(CSng(SettingsTextBox752.Text)))
        WriteSingle(6035744, CStr(CSng(SettingsTextBox712.Text)))
        WriteSingle(6035748, CStr(CSng(SettingsTextBox716.Text)))
        WriteSingle(6035732, CStr(CSng(SettingsTextBox700.Text)))
        WriteSingle(6035072, CStr(CSng(SettingsTextBox40.Text)))
        WriteSingle(6035088, CStr(CSng(SettingsTextBox56.Text)))
        WriteSingle(6035076, CStr(CSng(SettingsTextBox44.Text)))

        ' +3168 is the last write and is reached only if every earlier box converts.
        WriteSingle(6038200, CStr(CSng(SettingsTextBox3168.Text)))

    End Sub

    Private Sub ShowOptions()

        ' Base 6040792. Each offset up to +56 is the Settings offset plus 5760, e.g. 6040816 =
        ' 6035056 + 5760.
        OptionsComboBox0.SelectedIndex = ReadByte(6040792) - 1

        OptionsTextBox24.Text = ReadSingleText(6040816).ToString

        OptionsComboBox28.SelectedIndex = ReadByte(6040820) - 1

        ' Base+29 is zero-based, like its Settings counterpart, so a stored 0 selects the first
        ' item.
        OptionsComboBox29.SelectedIndex = ReadByte(6040821)

        ' Any value other than 12 shows index 1, so saving after a load writes 13 there.
        ' SaveOptions writes 12 or 13 to this byte.
        If ReadByte(6040808) = 12 Then
            OptionsComboBox16.SelectedIndex = 0
        Else
            OptionsComboBox16.SelectedIndex = 1
        End If

        OptionsTextBox32.Text = ReadSingleText(6040824).ToString

        OptionsTextBox36.Text = ReadSingleText(6040828).ToString

        ' Base+8 here and base+4 below, both one-based.
        OptionsComboBox8.SelectedIndex = ReadByte(6040800) - 1

        OptionsComboBox4.SelectedIndex = ReadByte(6040796) - 1

        OptionsTextBox52.Text = ReadSingleText(6040844).ToString
        ' Same +752, +712, +716 and +700 offsets as ShowSettings, counted here from 6040792.
        OptionsTextBox752.Text = ReadSingleText(6041544).ToString
        OptionsTextBox712.Text = ReadSingleText(6041504).ToString
        OptionsTextBox716.Text = ReadSingleText(6041508).ToString
        OptionsTextBox700.Text = ReadSingleText(6041492).ToString
        OptionsTextBox40.Text = ReadSingleText(6040832).ToString
        OptionsTextBox56.Text = ReadSingleText(6040848).ToString
        OptionsTextBox44.Text = ReadSingleText(6040836).ToString
        ' 6048488 = 6040792 + 7696, in the position Settings gives to +3168.
        OptionsTextBox7696.Text = ReadSingleText(6048488).ToString

    End Sub

    ''' <summary>
    ''' Writes every field ShowOptions reads, at the same offsets and in the same order. A CSng
    ''' failure stops the method with the earlier fields, combos included, already written.
    ''' </summary>
    Private Sub SaveOptions()

        WriteByte(6040792, CStr(OptionsComboBox0.SelectedIndex + 1))

        WriteSingle(6040816, CStr(CSng(OptionsTextBox24.Text)))

        WriteByte(6040820, CStr(OptionsComboBox28.SelectedIndex + 1))

        WriteByte(6040821, CStr(OptionsComboBox29.SelectedIndex))

        If OptionsComboBox16.SelectedIndex = 0 Then
            WriteByte(6040808, "12")
        End If

        If OptionsComboBox16.SelectedIndex = 1 Then
            WriteByte(6040808, "13")
        End If

        WriteSingle(6040824, CStr(CSng(OptionsTextBox32.Text)))

        WriteSingle(6040828, CStr(CSng(OptionsTextBox36.Text)))

        WriteByte(6040800, CStr(OptionsComboBox8.SelectedIndex + 1))

        WriteByte(6040796, CStr(OptionsComboBox4.SelectedIndex + 1))

        ' The far singles go back to +752, +712, +716 and +700 from base 6040792.
        WriteSingle(6040844, CStr(CSng(OptionsTextBox52.Text)))
        WriteSingle(6041544, CStr(CSng(OptionsTextBox752.Text)))
        WriteSingle(6041504, CStr(CSng(OptionsTextBox712.Text)))
        WriteSingle(6041508, CStr(CSng(OptionsTextBox716.Text)))
        WriteSingle(6041492, CStr(CSng(OptionsTextBox700.Text)))
        WriteSingle(6040832, CStr(CSng(OptionsTextBox40.Text)))
        WriteSingle(6040848, CStr(CSng(OptionsTextBox56.Text)))
        WriteSingle(6040836, CStr(CSng(OptionsTextBox44.Text)))
        ' +7696 is written last, so it is stored only if every earlier box converted.
        WriteSingle(6048488, CStr(CSng(OptionsTextBox7696.Text)))

    End Sub

    Private Sub ShowLayout()

        ' Base 5925308. Here 5925332 is base+24 and 5925336 is base+28, the same relative
        ' positions as in ShowSettings and ShowOptions.
        LayoutComboBox0.SelectedIndex = ReadByte(5925308) - 1

        LayoutTextBox24.Text = ReadSingleText(5925332).ToString

        LayoutComboBox28.SelectedIndex = ReadByte(5925336) - 1

        ' Base+29 is zero-based, so a stored 0 selects the first item.
        LayoutComboBox29.SelectedIndex = ReadByte(5925337)

        ' As in ShowOptions, only 12 maps to index 0, and every other value shows index 1.
        If ReadByte(5925324) = 12 Then
            LayoutComboBox16.SelectedIndex = 0
        Else
            LayoutComboBox16.SelectedIndex = 1
        End If

        ' Singles at base+32 and base+36.
        LayoutTextBox32.Text = ReadSingleText(5925340).ToString
        LayoutTextBox36.Text = ReadSingleText(5925344).ToString

        ' Base+8 here and base+4 below, both one-based.
        LayoutComboBox8.SelectedIndex = ReadByte(5925316) - 1

        LayoutComboBox4.SelectedIndex = ReadByte(5925312) - 1

        LayoutTextBox52.Text = ReadSingleText(5925360).ToString
        ' 5925908 = base+600, and +524, +528 and +548 follow; Settings and Options read +752,
        ' +712, +716 and +700 in this position.
        LayoutTextBox600.Text = ReadSingleText(5925908).ToString
        LayoutTextBox524.Text = ReadSingleText(5925832).ToString
        LayoutTextBox528.Text = ReadSingleText(5925836).ToString
        LayoutTextBox548.Text = ReadSingleText(5925856).ToString
        LayoutTextBox40.Text = ReadSingleText(5925348).ToString
        LayoutTextBox56.Text = ReadSingleText(5925364).ToString
        LayoutTextBox44.Text = ReadSingleText(5925352).ToString
        ' 5929324 = 5925308 + 4016, the last read of this method.
        LayoutTextBox4016.Text = ReadSingleText(5929324).ToString

    End Sub

#End Region

End Class
