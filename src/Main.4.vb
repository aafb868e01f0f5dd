Partial Public Class Main
    Inherits Form

    Private _dataFile As TweakState

#Region "Settings loader"

    ''' <summary>
    ''' Parses the text as Int16, so values above 32767 or below -32768 throw OverflowException and
    ''' non-numeric text throws FormatException; neither is caught here. Empty text writes nothing,
    ''' and Nothing throws at the Length check.
    ''' </summary>
    Public Sub writeInt8(ByVal offset As Integer, ByVal strInt8 As String)
        If strInt8.Length > 0 Then
            ' Only the low byte of the Int16 is written, so the byte at offset+1 keeps its value.
            _dataFile.WriteBytes(offset, New Byte() {System.BitConverter.GetBytes(Convert.ToInt16(strInt8))(0)})
        End If
    End Sub

    ''' <summary>
    ''' Reads the byte at offset as a number from 0 to 255.
    ''' </summary>
    Public Function ReadByte(ByVal offset As Integer) As Integer
        Return _dataFile.ReadBytes(offset, 1)(0)
    End Function

    ''' <summary>
    ''' Reads four bytes (offset to offset+3) in machine order as a Single, as text.
    ''' </summary>
    Public Function ReadSingleText(ByVal offset As Integer) As String
        Return System.BitConverter.ToSingle(_dataFile.ReadBytes(offset, 4), 0).ToString
    End Function

    ''' <summary>
    ''' Writes four bytes (offset to offset+3) in machine order. Empty text writes nothing.
    ''' </summary>
    Public Sub WriteSingle(ByVal offset As Integer, ByVal strSingle As String)
        Try
            If strSingle.Length > 0 Then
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
        GetInputBox12().Text = ReadSingleText(6155776).ToString
        GetInputBox11().Text = ReadSingleText(6155780).ToString
        GetInputBox10().Text = ReadByte(6155774).ToString
        GetInputBox09().Text = ReadByte(6155775).ToString
        GetInputBox08().Text = ReadSingleText(6155784).ToString
        GetInputBox07().Text = ReadSingleText(6155796).ToString
        GetInputBox06().Text = ReadByte(6155770).ToString
        GetInputBox05().Text = ReadByte(6155771).ToString
        GetInputBox04().Text = ReadSingleText(6155812).ToString
        GetInputBox03().Text = ReadSingleText(6155760).ToString
        GetInputBox02().Text = ReadByte(6155764).ToString
        GetInputBox01().Text = ReadSingleText(6155800).ToString
    End Sub

    Private Sub ShowSecondGroup()
        GetInputBox292().Text = ReadSingleText(6155836).ToString
        GetInputBox282().Text = ReadSingleText(6155840).ToString
        GetInputBox272().Text = ReadByte(6155834).ToString
        GetInputBox262().Text = ReadByte(6155835).ToString
        GetInputBox252().Text = ReadSingleText(6155844).ToString
        GetInputBox24().Text = ReadSingleText(6155856).ToString
        GetInputBox232().Text = ReadByte(6155830).ToString
        GetInputBox222().Text = ReadByte(6155831).ToString
        GetInputBox212().Text = ReadSingleText(6155872).ToString
        GetInputBox202().Text = ReadSingleText(6155820).ToString
        GetInputBox192().Text = ReadByte(6155824).ToString
        GetInputBox182().Text = ReadSingleText(6155860).ToString
    End Sub

    Private Sub ShowThirdGroup()
        GetInputBox172().Text = ReadSingleText(6155956).ToString
        GetInputBox16().Text = ReadSingleText(6155960).ToString
        GetInputBox15().Text = ReadByte(6155954).ToString
        GetInputBox142().Text = ReadByte(6155955).ToString
        GetInputBox13().Text = ReadSingleText(6155964).ToString
        GetInputBox122().Text = ReadSingleText(6155976).ToString
        GetInputBox112().Text = ReadByte(6155950).ToString
        GetInputBox102().Text = ReadByte(6155951).ToString
        GetInputBox092().Text = ReadSingleText(6155992).ToString
        GetInputBox082().Text = ReadSingleText(6155940).ToString
        GetInputBox072().Text = ReadByte(6155944).ToString
        GetInputBox062().Text = ReadSingleText(6155980).ToString
    End Sub

    Private Sub ShowFourthGroup()
        GetInputBox052().Text = ReadSingleText(6156016).ToString
        GetInputBox042().Text = ReadSingleText(6156020).ToString
        GetInputBox032().Text = ReadByte(6156014).ToString
        GetInputBox022().Text = ReadByte(6156015).ToString
        GetInputBox44().Text = ReadSingleText(6156024).ToString
        GetInputBox43().Text = ReadSingleText(6156036).ToString
        GetInputBox42().Text = ReadByte(6156010).ToString
        GetInputBox41().Text = ReadByte(6156011).ToString
        GetInputBox40().Text = ReadSingleText(6156052).ToString
        GetInputBox39().Text = ReadSingleText(6156000).ToString
        GetInputBox38().Text = ReadByte(6156004).ToString
        ' This single is at base+48 (6156000+48), where the other groups use base+40.
        GetInputBox37().Text = ReadSingleText(6156048).ToString
    End Sub

    Private Sub ShowFifthGroup()
        GetInputBox50().Text = ReadSingleText(6156316).ToString
        GetInputBox23().Text = ReadSingleText(6156320).ToString
        GetInputBox22().Text = ReadByte(6156314).ToString
        GetInputBox21().Text = ReadByte(6156315).ToString
        GetInputBox20().Text = ReadSingleText(6156324).ToString
        GetInputBox19().Text = ReadSingleText(6156336).ToString
        GetInputBox18().Text = ReadByte(6156310).ToString
        GetInputBox17().Text = ReadByte(6156311).ToString
        GetInputBox51().Text = ReadSingleText(6156352).ToString
        GetInputBox52().Text = ReadSingleText(6156300).ToString
        GetInputBox14().Text = ReadByte(6156304).ToString
        GetInputBox53().Text = ReadSingleText(6156340).ToString
    End Sub

    Private Sub ShowSixthGroup()
        GetInputBox36().Text = ReadSingleText(6156376).ToString
        GetInputBox35().Text = ReadSingleText(6156380).ToString
        GetInputBox34().Text = ReadByte(6156374).ToString
        GetInputBox33().Text = ReadByte(6156375).ToString
        GetInputBox32().Text = ReadSingleText(6156384).ToString
        GetInputBox31().Text = ReadSingleText(6156396).ToString
        GetInputBox30().Text = ReadByte(6156370).ToString
        GetInputBox29().Text = ReadByte(6156371).ToString
        GetInputBox28().Text = ReadSingleText(6156412).ToString
        GetInputBox27().Text = ReadSingleText(6156360).ToString
        GetInputBox26().Text = ReadByte(6156364).ToString
        GetInputBox25().Text = ReadSingleText(6156400).ToString
    End Sub

    ''' <summary>
    ''' CSng and CInt run before the write helpers. An empty or non-numeric box therefore throws
    ''' InvalidCastException at that line, and fields later in the group are not written. CInt
    ''' rounds halves to even, so "2.5" is stored as 2.
    ''' </summary>
    Private Sub SaveFirstGroup()
        WriteSingle(6155776, CStr(CSng(GetInputBox12().Text)))
        WriteSingle(6155780, CStr(CSng(GetInputBox11().Text)))
        writeInt8(6155774, CStr(CInt(GetInputBox10().Text)))
        writeInt8(6155775, CStr(CInt(GetInputBox09().Text)))
        WriteSingle(6155784, CStr(CSng(GetInputBox08().Text)))
        WriteSingle(6155796, CStr(CSng(GetInputBox07().Text)))
        writeInt8(6155770, CStr(CInt(GetInputBox06().Text)))
        writeInt8(6155771, CStr(CInt(GetInputBox05().Text)))
        WriteSingle(6155812, CStr(CSng(GetInputBox04().Text)))
        WriteSingle(6155760, CStr(CSng(GetInputBox03().Text)))
        writeInt8(6155764, CStr(CInt(GetInputBox02().Text)))
        WriteSingle(6155800, CStr(CSng(GetInputBox01().Text)))
    End Sub

    Private Sub SaveSecondGroup()
        WriteSingle(6155836, CStr(CSng(GetInputBox292().Text)))
        WriteSingle(6155840, CStr(CSng(GetInputBox282().Text)))
        writeInt8(6155834, CStr(CInt(GetInputBox272().Text)))
        writeInt8(6155835, CStr(CInt(GetInputBox262().Text)))
        WriteSingle(6155844, CStr(CSng(GetInputBox252().Text)))
        WriteSingle(6155856, CStr(CSng(GetInputBox24().Text)))
        writeInt8(6155830, CStr(CInt(GetInputBox232().Text)))
        writeInt8(6155831, CStr(CInt(GetInputBox222().Text)))
        WriteSingle(6155872, CStr(CSng(GetInputBox212().Text)))
        WriteSingle(6155820, CStr(CSng(GetInputBox202().Text)))
        writeInt8(6155824, CStr(CInt(GetInputBox192().Text)))
        WriteSingle(6155860, CStr(CSng(GetInputBox182().Text)))
    End Sub

    Private Sub SaveThirdGroup()
        WriteSingle(6155956, CStr(CSng(GetInputBox172().Text)))
        WriteSingle(6155960, CStr(CSng(GetInputBox16().Text)))
        writeInt8(6155954, CStr(CInt(GetInputBox15().Text)))
        writeInt8(6155955, CStr(CInt(GetInputBox142().Text)))
        WriteSingle(6155964, CStr(CSng(GetInputBox13().Text)))
        WriteSingle(6155976, CStr(CSng(GetInputBox122().Text)))
        writeInt8(6155950, CStr(CInt(GetInputBox112().Text)))
        writeInt8(6155951, CStr(CInt(GetInputBox102().Text)))
        WriteSingle(6155992, CStr(CSng(GetInputBox092().Text)))
        WriteSingle(6155940, CStr(CSng(GetInputBox082().Text)))
        writeInt8(6155944, CStr(CInt(GetInputBox072().Text)))
        WriteSingle(6155980, CStr(CSng(GetInputBox062().Text)))
    End Sub

    Private Sub SaveFourthGroup()
        WriteSingle(6156016, CStr(CSng(GetInputBox052().Text)))
        WriteSingle(6156020, CStr(CSng(GetInputBox042().Text)))
        writeInt8(6156014, CStr(CInt(GetInputBox032().Text)))
        writeInt8(6156015, CStr(CInt(GetInputBox022().Text)))
        WriteSingle(6156024, CStr(CSng(GetInputBox44().Text)))
        WriteSingle(6156036, CStr(CSng(GetInputBox43().Text)))
        writeInt8(6156010, CStr(CInt(GetInputBox42().Text)))
        writeInt8(6156011, CStr(CInt(GetInputBox41().Text)))
        WriteSingle(6156052, CStr(CSng(GetInputBox40().Text)))
        WriteSingle(6156000, CStr(CSng(GetInputBox39().Text)))
        writeInt8(6156004, CStr(CInt(GetInputBox38().Text)))
        WriteSingle(6156048, CStr(CSng(GetInputBox37().Text)))
    End Sub

    Private Sub SaveFifthGroup()
        WriteSingle(6156316, CStr(CSng(GetInputBox50().Text)))
        WriteSingle(6156320, CStr(CSng(GetInputBox23().Text)))
        writeInt8(6156314, CStr(CInt(GetInputBox22().Text)))
        writeInt8(6156315, CStr(CInt(GetInputBox21().Text)))
        WriteSingle(6156324, CStr(CSng(GetInputBox20().Text)))
        WriteSingle(6156336, CStr(CSng(GetInputBox19().Text)))
        writeInt8(6156310, CStr(CInt(GetInputBox18().Text)))
        writeInt8(6156311, CStr(CInt(GetInputBox17().Text)))
        WriteSingle(6156352, CStr(CSng(GetInputBox51().Text)))
        WriteSingle(6156300, CStr(CSng(GetInputBox52().Text)))
        writeInt8(6156304, CStr(CInt(GetInputBox14().Text)))
        WriteSingle(6156340, CStr(CSng(GetInputBox53().Text)))
    End Sub

    Private Sub SaveSixthGroup()
        WriteSingle(6156376, CStr(CSng(GetInputBox36().Text)))
        WriteSingle(6156380, CStr(CSng(GetInputBox35().Text)))
        writeInt8(6156374, CStr(CInt(GetInputBox34().Text)))
        writeInt8(6156375, CStr(CInt(GetInputBox33().Text)))
        WriteSingle(6156384, CStr(CSng(GetInputBox32().Text)))
        WriteSingle(6156396, CStr(CSng(GetInputBox31().Text)))
        writeInt8(6156370, CStr(CInt(GetInputBox30().Text)))
        writeInt8(6156371, CStr(CInt(GetInputBox29().Text)))
        WriteSingle(6156412, CStr(CSng(GetInputBox28().Text)))
        WriteSingle(6156360, CStr(CSng(GetInputBox27().Text)))
        writeInt8(6156364, CStr(CInt(GetInputBox26().Text)))
        WriteSingle(6156400, CStr(CSng(GetInputBox25().Text)))
    End Sub

    ''' <summary>
    ''' Up to base+56, the positions here match ShowOptions and ShowLayout relative to their bases
    ''' (6035032, 6040792, 5925308). For example, +28 holds a one-based byte and +29 a zero-based
    ''' byte in all three.
    ''' </summary>
    Private Sub ShowSettings()

        ' The stored byte is one-based and SelectedIndex is zero-based. A stored 0 gives -1,
        ' meaning no selection. A value past the item count makes the SelectedIndex setter throw.
        GetComboBox01().SelectedIndex = ReadByte(6035032) - 1

        GetInputBox302().Text = ReadSingleText(6035056).ToString

        GetComboBox02().SelectedIndex = ReadByte(6035060) - 1

        ' This byte is zero-based, so it is used without a shift.
        GetComboBox03().SelectedIndex = ReadByte(6035061)

        ' Only 12 and 13 map to items. Any other value leaves ComboBox04 showing its previous
        ' selection.
        Dim gearbox As Integer = ReadByte(6035048)
        If gearbox = 12 Then
            GetComboBox04().SelectedIndex = 0
        End If
        If gearbox = 13 Then
            GetComboBox04().SelectedIndex = 1
        End If

        GetInputBox352().Text = ReadSingleText(6035064).ToString
        GetInputBox342().Text = ReadSingleText(6035068).ToString

        GetComboBox06().SelectedIndex = ReadByte(6035040) - 1

        GetComboBox05().SelectedIndex = ReadByte(6035036) - 1

        GetInputBox372().Text = ReadSingleText(6035084).ToString
        GetInputBox362().Text = ReadSingleText(6035784).ToString
        GetInputBox392().Text = ReadSingleText(6035744).ToString
        GetInputBox382().Text = ReadSingleText(6035748).ToString
        GetInputBox402().Text = ReadSingleText(6035732).ToString
        GetInputBox312().Text = ReadSingleText(6035072).ToString
        GetInputBox322().Text = ReadSingleText(6035088).ToString
        GetInputBox332().Text = ReadSingleText(6035076).ToString

        InputBox17().Text = ReadSingleText(6038200).ToString

    End Sub

    Private Sub SaveSettings()

        ' A SelectedIndex of -1 writes 0, so an empty selection loads back as empty.
        writeInt8(6035032, CStr(GetComboBox01().SelectedIndex + 1))

        WriteSingle(6035056, CStr(CSng(GetInputBox302().Text)))

        writeInt8(6035060, CStr(GetComboBox02().SelectedIndex + 1))

        writeInt8(6035061, CStr(GetComboBox03().SelectedIndex))

        ' With no selection, or an index above 1, nothing is written and the stored byte keeps its
        ' old value.
        If GetComboBox04().SelectedIndex = 0 Then
            writeInt8(6035048, CStr(12))
        End If

        If GetComboBox04().SelectedIndex = 1 Then
            writeInt8(6035048, CStr(13))
        End If

        WriteSingle(6035064, CStr(CSng(GetInputBox352().Text)))
        WriteSingle(6035068, CStr(CSng(GetInputBox342().Text)))

        writeInt8(6035040, CStr(GetComboBox06().SelectedIndex + 1))

        writeInt8(6035036, CStr(GetComboBox05().SelectedIndex + 1))

        WriteSingle(6035084, CStr(CSng(GetInputBox372().Text)))
        WriteSingle(6035784, CStr(CSng(GetInputBox362().Text)))
        WriteSingle(6035744, CStr(CSng(GetInputBox392().Text)))
        WriteSingle(6035748, CStr(CSng(GetInputBox382().Text)))
        WriteSingle(6035732, CStr(CSng(GetInputBox402().Text)))
        WriteSingle(6035072, CStr(CSng(GetInputBox312().Text)))
        WriteSingle(6035088, CStr(CSng(GetInputBox322().Text)))
        WriteSingle(6035076, CStr(CSng(GetInputBox332().Text)))

        WriteSingle(6038200, CStr(CSng(InputBox17().Text)))

    End Sub

    Private Sub ShowOptions()

        GetComboBox10().SelectedIndex = ReadByte(6040792) - 1

        InputBox03().Text = ReadSingleText(6040816).ToString

        ComboBox02().SelectedIndex = ReadByte(6040820) - 1

        ComboBox01().SelectedIndex = ReadByte(6040821)

        ' Any value other than 12 shows index 1, so saving after a load writes 13 there.
        ' SaveOptions writes 12 or 13 to this byte.
        If ReadByte(6040808) = 12 Then
            GetComboBox09().SelectedIndex = 0
        Else
            GetComboBox09().SelectedIndex = 1
        End If

        GetInputBox47().Text = ReadSingleText(6040824).ToString

        GetInputBox46().Text = ReadSingleText(6040828).ToString

        GetComboBox08().SelectedIndex = ReadByte(6040800) - 1

        GetComboBox07().SelectedIndex = ReadByte(6040796) - 1

        GetInputBox45().Text = ReadSingleText(6040844).ToString
        GetInputBox442().Text = ReadSingleText(6041544).ToString
        GetInputBox432().Text = ReadSingleText(6041504).ToString
        GetInputBox422().Text = ReadSingleText(6041508).ToString
        GetInputBox412().Text = ReadSingleText(6041492).ToString
        InputBox022().Text = ReadSingleText(6040832).ToString
        GetInputBox49().Text = ReadSingleText(6040848).ToString
        GetInputBox48().Text = ReadSingleText(6040836).ToString
        InputBox16().Text = ReadSingleText(6048488).ToString

    End Sub

    Private Sub SaveOptions()

        writeInt8(6040792, CStr(GetComboBox10().SelectedIndex + 1))

        WriteSingle(6040816, CStr(CSng(InputBox03().Text)))

        writeInt8(6040820, CStr(ComboBox02().SelectedIndex + 1))

        writeInt8(6040821, CStr(ComboBox01().SelectedIndex))

        If GetComboBox09().SelectedIndex = 0 Then
            writeInt8(6040808, CStr(12))
        End If

        If GetComboBox09().SelectedIndex = 1 Then
            writeInt8(6040808, CStr(13))
        End If

        WriteSingle(6040824, CStr(CSng(GetInputBox47().Text)))

        WriteSingle(6040828, CStr(CSng(GetInputBox46().Text)))

        writeInt8(6040800, CStr(GetComboBox08().SelectedIndex + 1))

        writeInt8(6040796, CStr(GetComboBox07().SelectedIndex + 1))

        WriteSingle(6040844, CStr(CSng(GetInputBox45().Text)))
        WriteSingle(6041544, CStr(CSng(GetInputBox442().Text)))
        WriteSingle(6041504, CStr(CSng(GetInputBox432().Text)))
        WriteSingle(6041508, CStr(CSng(GetInputBox422().Text)))
        WriteSingle(6041492, CStr(CSng(GetInputBox412().Text)))
        WriteSingle(6040832, CStr(CSng(InputBox022().Text)))
        WriteSingle(6040848, CStr(CSng(GetInputBox49().Text)))
        WriteSingle(6040836, CStr(CSng(GetInputBox48().Text)))
        WriteSingle(6048488, CStr(CSng(InputBox16().Text)))

    End Sub

    Private Sub ShowLayout()

        ComboBox09().SelectedIndex = ReadByte(5925308) - 1

        InputBox14().Text = ReadSingleText(5925332).ToString

        ComboBox08().SelectedIndex = ReadByte(5925336) - 1

        ComboBox07().SelectedIndex = ReadByte(5925337)

        ' As in ShowOptions, only 12 maps to index 0, and every other value shows index 1.
        If ReadByte(5925324) = 12 Then
            ComboBox06().SelectedIndex = 0
        Else
            ComboBox06().SelectedIndex = 1
        End If

        InputBox10().Text = ReadSingleText(5925340).ToString
        InputBox09().Text = ReadSingleText(5925344).ToString

        GetComboBox11().SelectedIndex = ReadByte(5925316) - 1

        ComboBox04().SelectedIndex = ReadByte(5925312) - 1

        InputBox08().Text = ReadSingleText(5925360).ToString
        InputBox07().Text = ReadSingleText(5925908).ToString
        InputBox06().Text = ReadSingleText(5925832).ToString
        InputBox05().Text = ReadSingleText(5925836).ToString
        InputBox04().Text = ReadSingleText(5925856).ToString
        InputBox13().Text = ReadSingleText(5925348).ToString
        InputBox12().Text = ReadSingleText(5925364).ToString
        InputBox11().Text = ReadSingleText(5925352).ToString
        InputBox15().Text = ReadSingleText(5929324).ToString

    End Sub

#End Region

End Class
