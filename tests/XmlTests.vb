''' <summary>
''' Export and import of groups of values as XML, each pair through its own button: the import
''' puts the exported values back, writes them into the file and shows them again.
''' </summary>
<Collection("Window")>
Public Class XmlTests

    ''' <summary>
    ''' Exports with every value box and list set to a value of its own, imports after they all
    ''' changed, and returns the boxes and lists that show their exported value again.
    ''' </summary>
    Private Shared Function RoundTrip(ByVal window As Main, ByVal export As String, ByVal import As String) As String()
        ' The same path serves as the export target and the import source, so the import reads
        ' exactly what the export wrote.
        Dim xml As String = TempXml()
        Dim exported = SetAll(window, 1, 1)
        Dim messages = Answering({xml}, Sub() Click(window, export))
        ' Every box and list changes before the import, so a matching value afterwards can only
        ' come from the import.
        SetAll(window, 200, 0)
        messages.AddRange(Answering({xml}, Sub() Click(window, import)))
        ' One message from the export and one from the import are expected, both kept in the same
        ' list.
        Assert.Equal(2, messages.Count)
        Assert.All(messages, Sub(m) Assert.DoesNotContain("Exception", m))
        ' Only names whose current value equals the exported one are kept, so the length counts
        ' the restored boxes and lists.
        Return Values(window).Where(Function(v) exported(v.Key) = v.Value).Select(Function(v) v.Key).ToArray()
    End Function

    ''' <summary>
    ''' Each row gives an export control, its import button, one box the import must restore, and
    ''' how many boxes and lists come back in total.
    ''' </summary>
    <Theory>
    <InlineData("button1", "button2", "SettingsTextBox24", 18)>
    <InlineData("button3", "button4", "OptionsTextBox32", 18)>
    <InlineData("button5", "button6", "LayoutTextBox24", 18)>
    <InlineData("button11", "button12", "FirstGroupTextBox16", 12)>
    <InlineData("saveXFGValuesToolStripMenuItem", "button7", "TableOneTextBox84", 9)>
    <InlineData("saveXRGValuesToolStripMenuItem", "button8", "TableTwoTextBox80", 16)>
    <InlineData("button9", "button10", "TableThreeTextBox80", 16)>
    <InlineData("button23", "button24", "FifthGroupTextBox40", 167)>
    Public Sub ImportPutsTheExportedValuesBack(ByVal export As String, ByVal import As String, ByVal box As String, ByVal count As Integer)
        Dim path As String = MakeFile()
        Run(Sub()
                Using window As Main = Start(path)
                    Dim back = RoundTrip(window, export, import)
                    Assert.Contains(box, back)
                    Assert.Equal(count, back.Length)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub GroupImportsPutTheExportedValuesBack()
        Dim path As String = MakeFile()
        Run(Sub()
                Using window As Main = Start(path)
                    Dim back As String() = Nothing
                    ' Every pair runs its own round trip on the same window, and each must restore
                    ' exactly 12 controls.
                    For Each pair In {({"button13", "button14"}), ({"button15", "button16"}), ({"button17", "button18"}), ({"button21", "button22"}), ({"button19", "button20"})}
                        back = RoundTrip(window, pair(0), pair(1))
                        Assert.Equal(12, back.Length)
                        ' All restored controls must share the import button's parent, so an
                        ' import never touches another group's boxes.
                        Assert.All(back, Sub(name) Assert.Same(Find(Of Control)(window, pair(1)).Parent, Find(Of Control)(window, name).Parent))
                    Next
                    ' The fifth group, last here, reads four of its boxes under other names too.
                    Assert.Subset(New HashSet(Of String)(back), New HashSet(Of String)({"FifthGroupTextBox16", "FifthGroupTextBox52", "FifthGroupTextBox0", "FifthGroupTextBox40"}))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportStopsAtAMissingAttributeAndWritesNothing()
        Dim path As String = MakeFile()
        Dim before As Byte() = File.ReadAllBytes(path)
        Run(Sub()
                Using window As Main = Start(path)
                    Dim xml As String = TempXml()
                    SetAll(window, 1, 1)
                    Answering({xml}, Sub() Click(window, "button1"))
                    Dim document As New XmlDocument()
                    document.Load(xml)
                    ' One attribute is removed from the first element under the root, so the
                    ' import meets a gap partway through.
                    document.DocumentElement.FirstChild.Attributes.RemoveNamedItem("s1772973242")
                    document.Save(xml)
                    Dim changed = SetAll(window, 200, 0)
                    Dim messages = Answering({xml}, Sub() Click(window, "button2"))

                    ' A single message is expected, from the failed import, since the export's
                    ' messages are not collected here.
                    Assert.StartsWith("s1772973573", messages.Single())
                    ' The list expects its exported index back while the box below keeps its
                    ' changed text, showing values read before the gap are applied and those after
                    ' are not.
                    Assert.Equal(1, window.SettingsComboBox29.SelectedIndex)
                    Assert.Equal(changed("SettingsTextBox40"), window.SettingsTextBox40.Text)
                    Assert.Equal(before, File.ReadAllBytes(path))
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub GroupImportOfAFileWithoutItsElementFails()
        Dim path As String = MakeFile()
        Run(Sub()
                Using window As Main = Start(path)
                    Dim xml As String = TempXml()
                    Answering({xml}, Sub() Click(window, "button1"))
                    ' The file comes from the settings export, so this group import finds no
                    ' element of its own and must report failure.
                    Dim messages = Answering({xml}, Sub() Click(window, "button14"))
                    Assert.StartsWith("Import failed: ", messages.Single())
                End Using
            End Sub)
    End Sub

End Class
