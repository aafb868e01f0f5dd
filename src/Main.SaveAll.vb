Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Handles saving the whole form. Every value field is checked first. Only when all of them
    ''' hold text are the settings groups and tables written and then read back into the form. The
    ''' sender and event arguments are never read, so the handler behaves the same whichever control
    ''' raised it. Any value field added to the form needs its own check in this list, placed before
    ''' the saves, or an empty value in it will reach the save methods.
    ''' </summary>
    Private Sub SaveAll(ByVal sender As Object, ByVal e As EventArgs) Handles toolStripButton2.Click
        ' When one side is a String, comparing it to Nothing with the equals operator is true both
        ' for Nothing and for an empty string. This one test therefore catches a cleared box and a
        ' box that never got text. Text made only of spaces is not empty and passes. So does text
        ' that is not a number, because this method checks neither format nor range.
        If FirstGroupTextBox16.Text = Nothing Then
            ' Every check shows this same message from StringTable, with the form caption as the
            ' title, so the user is not told which box is empty. MsgBox is modal, so nothing else
            ' on the form runs until the message is dismissed.
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            ' Leaving at the first empty box means one click shows at most one message. None of
            ' the saves below has run at this point, so a rejected click leaves every stored
            ' setting exactly as it was.
            Exit Sub
        End If
        ' Together with the check above, the first group's twelve checks cover boxes 16, 20, 14,
        ' 15, 24, 36, 10, 11, 52, 0, 4 and 40, in that order.
        If FirstGroupTextBox20.Text = Nothing Then
            ' StringTable.GetString is called only inside a failing branch, so a click where every
            ' box holds text never looks up the message at all.
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Each check reads the Text property and nothing else. A box that is hidden, disabled,
        ' read-only or on a tab page that is not showing is still tested, and if it is empty it
        ' stops the save just like a visible box.
        If FirstGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' A failed check does not clear, select or focus any box. Everything the user typed stays
        ' in place, and the same button can be clicked again once the empty box is filled.
        If FirstGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FirstGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The first group's list ends with box 40. The second group's list that follows uses the
        ' same twelve numbers read backwards.
        If FirstGroupTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The second group is checked from 40 down to 16, the reverse of the first group's order.
        ' The third, fifth and sixth groups repeat this reversed order exactly.
        If SecondGroupTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Boxes with the same number in different groups are separate controls, and each one is
        ' tested on its own. Text in FirstGroupTextBox52, for example, does not satisfy this check
        ' on SecondGroupTextBox52.
        If SecondGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SecondGroupTextBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The third group's twelve checks use the same numbers and order as the second group's.
        ' Nothing here compares the two groups' values, so they may hold different text when the
        ' saves run.
        If ThirdGroupTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If ThirdGroupTextBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The fourth group starts with FourthGroupTextBox48, where the second, third, fifth and
        ' sixth groups start with a box numbered 40. No FourthGroupTextBox40 is tested in this
        ' method. The other eleven names and their order match the second group's.
        If FourthGroupTextBox48.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FourthGroupTextBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The sixth group is checked before the fifth, while further down SaveFifthGroup runs
        ' before SaveSixthGroup. No save starts until the last check has passed, so this
        ' difference in order has no effect.
        If SixthGroupTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SixthGroupTextBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The fifth group's twelve checks repeat the sixth group's numbers and order. With these,
        ' the six groups account for seventy-two checks.
        If FifthGroupTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox4.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox11.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox10.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox15.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox14.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox20.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If FifthGroupTextBox16.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Eleven Settings boxes are checked in this run. The twelfth, SettingsTextBox3168, is
        ' tested later among the table checks, and SaveSettings runs only after both parts have
        ' passed.
        If SettingsTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox56.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox32.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Settings and Options test the same eleven numbers, 24, 40, 56, 44, 36, 32, 752, 52, 716,
        ' 712 and 700. Each Settings box is still a control of its own, separate from the Options
        ' box with the same number.
        If SettingsTextBox752.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox716.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox712.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If SettingsTextBox700.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Options walks those eleven numbers in a different order, starting at 700 and ending at
        ' 24. Its twelfth box, OptionsTextBox7696, comes later.
        If OptionsTextBox700.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox716.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox712.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox752.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox32.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If OptionsTextBox56.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' From here on, the remaining Options, Layout and table boxes and PlainBox1 to PlainBox3
        ' are checked, each on its own.
        If OptionsTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' OptionsTextBox24 closes this run of eleven Options checks. The Layout checks follow
        ' directly after it.
        If OptionsTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' Layout shares 52, 36, 32, 44, 56, 40 and 24 with Settings and Options. In place of their
        ' 752, 716, 712 and 700 it has 548, 528, 524 and 600, and its twelfth box,
        ' LayoutTextBox4016, is tested further down.
        If LayoutTextBox548.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox528.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox524.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox600.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox32.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox56.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox40.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' LayoutTextBox24 closes the eleven Layout checks. All three of the Settings, Options and
        ' Layout runs end on a box numbered 24.
        If LayoutTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The checks follow no order of sections or offsets.
        ' Every failed check ends with the same message and the same
        ' exit. The order therefore only decides which empty box stops the run first, and the user
        ' cannot see that. Reordering these checks changes no outcome.
        If SettingsTextBox3168.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' OptionsTextBox7696 completes the Options section, and LayoutTextBox4016 below completes
        ' Layout. Each of Settings, Options and Layout therefore has twelve checks in all, split
        ' between two places in this list.
        If OptionsTextBox7696.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If LayoutTextBox4016.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' From here the TableOne, TableTwo and TableThree boxes are mixed into one sequence rather
        ' than checked table by table. TableTwo and TableThree each get sixteen checks over the
        ' same sixteen numbers, and TableOne gets thirteen.
        If TableThreeTextBox144.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox120.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox144.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox88.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox80.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableOneTextBox84Mirror and TableOneTextBox84 are both tested, each on its own. The same
        ' holds for the Mirror boxes numbered 88, 92 and 96 and their partners without the suffix.
        ' Nothing here compares a pair, so the two boxes can hold different text when the saves
        ' run.
        If TableOneTextBox84Mirror.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox88Mirror.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox96Mirror.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox12.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox124.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox64.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox84.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox148.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableOne's numbers overlap the other two tables only at 120, 84, 0 and 12. Its boxes
        ' numbered 124, 64, 88, 92 and 96 have no counterpart in the TableTwo or TableThree
        ' checks.
        If TableOneTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox12.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox56.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' PlainBox fields and table boxes go through the same emptiness test as the others.
        ' Their text is not trimmed or parsed here before it reaches the saves.
        If PlainBox1.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox48.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' The three PlainBox checks are interleaved with TableThree checks. Like the other boxes,
        ' each needs only one character to pass.
        If PlainBox2.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If PlainBox3.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableTwoTextBox112 and TableThreeTextBox112 are checked one after the other, but they
        ' are independent. Text in one does not stand in for the other.
        If TableTwoTextBox112.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox112.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox80.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox44.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox36.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox48.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox24.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox56.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox12.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox0.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' A box holding only a minus sign, a dot or a line break passes, because the test asks
        ' only whether Text is empty. Such text reaches the saves as typed.
        If TableTwoTextBox148.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox84.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox92Mirror.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox52.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox120.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableOneTextBox96 is tested here, well after its Mirror box. Both must hold text before
        ' the saves can start.
        If TableOneTextBox96.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox120.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableThreeTextBox116.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableOneTextBox92.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox116.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableOneTextBox84 is the last TableOne check. It completes the four pairs of Mirror and
        ' plain boxes numbered 84, 88, 92 and 96.
        If TableOneTextBox84.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        If TableTwoTextBox108.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' TableThreeTextBox108 is the last of the 156 checks. Only a click that gets past it
        ' reaches any save.
        If TableThreeTextBox108.Text = Nothing Then
            MsgBox(StringTable.GetString(1772970703), MsgBoxStyle.Critical, Me.Text)
            Exit Sub
        End If
        ' This point is reached only when every box above holds at least one character. The twelve
        ' saves run in this fixed order with no error handling around them. If one throws, the
        ' saves before it are already written, the saves after it are skipped, and the form is not
        ' reloaded. Stored settings can then differ from what the form shows.
        SaveSettings()
        ' The save methods take no arguments, and this handler passes them nothing, so each one
        ' must obtain its values by itself. The checks above are the only guarantee this handler
        ' gives them about those values.
        SaveOptions()
        ' Settings, Options and Layout are saved first. The six groups follow in numeric order
        ' from First to Sixth.
        SaveLayout()
        ' Each group is saved by a separate call. If SaveThirdGroup throws, for example, the First
        ' and Second groups are already written and the Fourth to Sixth stay as they were before
        ' the click.
        SaveFirstGroup()
        ' All checks, saves and refreshes run synchronously inside this click handler on the
        ' thread that raised the click. The form does not respond to input until the last load
        ' returns.
        SaveSecondGroup()
        SaveThirdGroup()
        SaveFourthGroup()
        SaveFifthGroup()
        ' SaveSixthGroup is the last group save. A click that reaches this call has written every
        ' group, and only the three table saves remain.
        SaveSixthGroup()
        ' The three tables are written after all six groups. They keep the same one, two, three
        ' order that the load calls at the end use.
        SaveTableOne()
        ' The handler reads no return value from any save. A save can stop this sequence only by
        ' throwing.
        SaveTableTwo()
        ' SaveTableThree is the last save call, so any failure after it comes with all twelve
        ' saves already done.
        SaveTableThree()
        ' Reloading starts only after all twelve save calls have returned. Every Show and Load
        ' call below therefore runs with all groups and tables already written, never partway
        ' through saving.
        ShowSettings()
        ' The Show calls follow the save order exactly: Settings, Options and Layout, then First
        ' to Sixth. Each section is refreshed in the order it was written.
        ShowOptions()
        ShowLayout()
        ' Like the saves, the Show methods take no arguments. Nothing this handler holds is handed
        ' to them directly, so they obtain what they show by themselves.
        ShowFirstGroup()
        ShowSecondGroup()
        ShowThirdGroup()
        ShowFourthGroup()
        ShowFifthGroup()
        ' ShowSixthGroup is the last group refresh. Only the three table loads run after it.
        ShowSixthGroup()
        ' The tables are loaded last, after every group has been shown, which mirrors the save
        ' order above. If a load throws, the values are already saved but the form is only partly
        ' refreshed.
        LoadTableOne()
        ' The three loads run one after another with no error handling. If LoadTableTwo throws,
        ' TableOne has already been refreshed and TableThree has not.
        LoadTableTwo()
        ' LoadTableThree is the last step. After it returns, the handler ends without any message,
        ' so the only sign of a successful save is the refreshed form.
        LoadTableThree()
    End Sub

End Class
