Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Handles saving the whole form. Every value field is checked first. Only when all of them
    ''' hold text are the settings groups and tables written and then read back into the form. The
    ''' sender and event arguments are never read, so the handler behaves the same whichever control
    ''' raised it. Any value field added to the form needs its own check in this list, placed before
    ''' the saves, or an empty value in it will reach the save methods.
    ''' </summary>
    Private Sub ValidateRequiredFields(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton2.Click
        ' When one side is a String, comparing it to Nothing with the equals operator is true both
        ' for Nothing and for an empty string. This one test therefore catches a cleared box and a
        ' box that never got text. Text made only of spaces is not empty and passes. So does text
        ' that is not a number, because this method checks neither format nor range.
        If GetInputBox12.Text = Nothing Then
            ' Every check shows this same message from StringTable, with the form caption as the
            ' title, so the user is not told which box is empty. MsgBox is modal, so nothing else
            ' on the form runs until the message is dismissed.
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            ' Leaving at the first empty box means one click shows at most one message. None of
            ' the saves below has run at this point, so a rejected click leaves every stored
            ' setting exactly as it was.
            Exit Sub
        End If
        If GetInputBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox09.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox08.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox07.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox06.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox05.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox04.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox03.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox02.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox01.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox182.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox192.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox202.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox212.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox222.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox232.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox252.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox262.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox272.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox282.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox292.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox062.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox072.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox082.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox092.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox102.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox112.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox122.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox13.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox142.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox172.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox37.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox38.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox39.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox41.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox42.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox43.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' GetInputBox022 is a separate control from InputBox022 and InputBox02 further down. Each
        ' of these is checked on its own, so removing one check does not cover the others.
        If GetInputBox022.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox032.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox042.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox052.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox25.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox26.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox27.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox28.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox29.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox30.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox31.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox32.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox33.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox34.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox35.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox53.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox51.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox17.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox18.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox19.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox21.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox22.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox23.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox50.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox302.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox312.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox322.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox332.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox342.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox352.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox362.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox372.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox382.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox392.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox402.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox412.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox422.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox432.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox442.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox45.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox46.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox47.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox48.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If GetInputBox49.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' From here on, the InputBox, KeyFilteredBox and PlainBox controls are checked. Names like
        ' InputBox03 and InputBox032 belong to different controls, and both need a check.
        If InputBox022.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox03.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox04.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox05.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox06.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox07.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox08.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox09.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox12.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox13.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' InputBox17 is checked before InputBox16 and InputBox15, and the rest of the list is not
        ' in numeric order either. Every failed check ends with the same message and the same
        ' exit. The order therefore only decides which empty box stops the run first, and the user
        ' cannot see that. Reordering these checks changes no outcome.
        If InputBox17.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox29.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox30.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox31.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox01.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox27.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox02.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox032.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox042.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox052.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox062.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox072.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox082.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox092.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox102.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox112.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox122.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox132.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox142.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If InputBox152.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' PlainBox and KeyFilteredBox fields go through the same emptiness test as the others.
        ' Their text is not trimmed or parsed here before it reaches the saves.
        If PlainBox1.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox2.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If PlainBox2.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox3.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If PlainBox3.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox5.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox28.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox6.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox7.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox8.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox9.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox12.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox13.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox25.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox26.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox21.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox22.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox23.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox18.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox19.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If KeyFilteredBox17.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' This point is reached only when every box above holds at least one character. The twelve
        ' saves run in this fixed order with no error handling around them. If one throws, the
        ' saves before it are already written, the saves after it are skipped, and the form is not
        ' reloaded. Stored settings can then differ from what the form shows.
        SaveSettings()
        SaveOptions()
        SaveSettings2()
        SaveFirstGroup()
        SaveSecondGroup()
        SaveThirdGroup()
        SaveFourthGroup()
        SaveFifthGroup()
        SaveSixthGroup()
        ' The three tables are written after all six groups. They keep the same one, two, three
        ' order that the load calls at the end use.
        SaveTableOne()
        SaveTableTwo()
        SaveTableThree()
        ' Reloading starts only after all twelve save calls have returned. Every Show and Load
        ' call below therefore runs with all groups and tables already written, never partway
        ' through saving.
        ShowSettings()
        ShowOptions()
        ShowLayout()
        ShowFirstGroup()
        ShowSecondGroup()
        ShowThirdGroup()
        ShowFourthGroup()
        ShowFifthGroup()
        ShowSixthGroup()
        ' The tables are loaded last, after every group has been shown, which mirrors the save
        ' order above. If a load throws, the values are already saved but the form is only partly
        ' refreshed.
        LoadTableOne()
        LoadTableTwo()
        LoadTableThree()
    End Sub

End Class
