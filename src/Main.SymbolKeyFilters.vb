Option Strict Off
Option Explicit On
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters one keystroke for a numeric settings box before the character is inserted, so Text
    ''' in the checks below is the content before this key. The second symbol's check reads FirstGroupTextBox16
    ''' whichever box raised the event, so every filter shares that one box's state.
    ''' </summary>
    Private Sub SecondGroupTextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox0.KeyPress
        ' Only the checks below set this. The final test uses it to spare keys that IsNumeric
        ' rejects.
        Dim allowed As Boolean = False
        ' A period is allowed only while the text already there has none, so no more
        ' than one can be entered.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            ' KeyChar keeps the key as typed, and the flag carries the decision. Example: with
            ' Text "12", pressing "." finds no period, so the key is flagged and kept. With Text
            ' "1.2" the test fails, and IsNumeric later rejects the period.
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Keys.Back converts to character 8, which is what the box receives on KeyPress for
        ' backspace. IsNumeric rejects it, so without this flag the user could not delete.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            ' Example: in a box holding "305", backspace arrives as character 8 and is flagged
            ' here. It then passes the final test even though it is not a digit, so the box's own
            ' handling removes a character.
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' This symbol is accepted only at the start of a box that does not yet contain it. Otherwise,
        ' the key gets no allowance and is kept only if IsNumeric accepts it. And does not
        ' short-circuit, so the box text is read on every keystroke. Convert.ToChar throws unless
        ' the looked-up string is exactly one character, so each StringTable entry used here must
        ' be a single character.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            ' Example: box "40" with the caret before the "4" accepts the symbol. The same key
            ' with the caret after the "0", or in a box that already holds the symbol anywhere,
            ' gets no flag. Contains searches the whole text, so a selection that would overwrite
            ' the existing symbol does not help.
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' The outer test separates the second symbol from every other key. Any other key skips
        ' this block and is judged only by the flags above and the final test.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' This applies the shared-box rule (FirstGroupTextBox16) to the second symbol, and decides on the spot.
            ' An absent symbol is kept by the Exit Sub, and a present one falls through and is
            ' dropped. The outer test repeats the first half of this one, so only the Contains
            ' part decides. Contains is an ordinal, case-sensitive match.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' Leaving here is what lets this symbol through. Falling to the final check would
                ' reach the ElseIf below, which drops this symbol whether or not it was allowed.
                Exit Sub
            End If
        End If
        ' Digits pass through IsNumeric. Anything that is neither numeric nor flagged above is
        ' discarded by overwriting KeyChar, since the box inserts whatever KeyChar holds after
        ' this handler returns.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            ' Example: a letter such as "a" is neither numeric nor flagged, so it lands here and
            ' is not inserted. Enter, character 13, takes the same path.
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' Only a key that is numeric or carries a flag reaches this branch. For the second
            ' symbol that means FirstGroupTextBox16 already contains it, since the absent case
            ' left through Exit Sub. The symbol is then dropped here or in the branch above,
            ' depending on whether an earlier check flagged it.
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox52.KeyPress
        ' This is a fresh local on each keystroke, so a flag raised for one key never carries over
        ' to the next key typed in SecondGroupTextBox52.
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' The three parts are joined with And, so the sender's text and SelectionStart are read
        ' even for a digit. Example: with "15" in the box and the caret at position 0, the symbol
        ' is flagged. Once the box starts with the symbol, a second press is not flagged.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' This return keeps the second symbol in SecondGroupTextBox52 on the strength of
                ' FirstGroupTextBox16 alone. While that box lacks the symbol, the key is kept here
                ' even when this box already holds one.
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox11.KeyPress
        Dim allowed As Boolean = False
        ' Example: an empty box gives Contains false, so a leading period is flagged and the box
        ' can read ".". After that, every further period is refused until the first one is
        ' deleted.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Convert.ToChar of the Keys value yields character 8, the same code the box reports for
        ' backspace, so this comparison matches a backspace press.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Digits 0 to 9 are numeric and pass without any flag. The period and backspace depend on
        ' their flags, because IsNumeric rejects each of them on its own.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox10.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Without this flag, the final test would overwrite the backspace character, and backspace
        ' could not shorten "12.5" to "12.".
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Only the second symbol enters this block. A digit, period or backspace skips it, so the
        ' Exit Sub inside cannot affect them.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' The check reads FirstGroupTextBox16, not the sender. Example: while
            ' FirstGroupTextBox16 lacks the symbol, each press of it in SecondGroupTextBox10 is
            ' kept. Once FirstGroupTextBox16 contains it, the press here falls through and is
            ' dropped.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox24.KeyPress
        Dim allowed As Boolean = False
        ' The test sees the text before this key, including any selected part. Example: with
        ' "2.75" fully selected, typing "." would replace it, but Contains still finds the old
        ' period, so the key gets no flag and is refused.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: SecondGroupTextBox24 holds "8" with the caret after it, so SelectionStart is 1.
        ' The symbol is not flagged and survives only if IsNumeric accepts it in the final test.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' This branch catches the second symbol when it reaches the final test with a flag
            ' from an earlier check. Together with the branch above, every second-symbol key that
            ' falls through to here is discarded.
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox15.KeyPress
        Dim allowed As Boolean = False
        ' A typed period is kept only while SecondGroupTextBox15 holds none. Example: "0" becomes
        ' "0." on the first press. A second press finds "." in "0." and is left to IsNumeric,
        ' which refuses it.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Reaching Exit Sub inside this block is the only way a key leaves before the final test.
        ' Every other key, flagged or not, is judged there.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Read this as: drop unless numeric or flagged. Example: a space is not numeric and sets
        ' no flag, so it is overwritten and nothing is inserted.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox14.KeyPress
        ' The flag starts False for each key press. Only the period, backspace, first-symbol and
        ' second-symbol checks can set it.
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: an empty SecondGroupTextBox14 has SelectionStart 0 and no symbol, so the first
        ' press is flagged. A second press at position 0 then finds the symbol and is not flagged.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' A numeric key passes this test even without a flag, so the period and caret rules above
        ' only limit non-numeric keys.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox20.KeyPress
        Dim allowed As Boolean = False
        ' The period is the literal "." in every one of these handlers. The check consults only
        ' the sender's own text.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: in SecondGroupTextBox20 holding "12" with the whole text selected,
        ' SelectionStart is 0 and the symbol is absent. The symbol is flagged and replaces the
        ' selection.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' When FirstGroupTextBox16 lacks the symbol, this return is taken and the handler
                ' ends with KeyChar unchanged.
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SecondGroupTextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox16.KeyPress
        Dim allowed As Boolean = False
        ' Contains compares characters exactly, so a comma typed as a decimal separator gets no
        ' flag from this test. IsNumeric alone then judges it.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: "45" with the caret at the end. Backspace sets the flag and is kept, and the
        ' box removes the "5".
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: "9" is numeric, so this test is false and the ElseIf compares it with the
        ' second symbol. Unless they match, the digit is kept.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox24.KeyPress
        ' The flag is local to this call, so each key in SettingsTextBox24 starts unflagged
        ' whatever the previous key did.
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' CType(sender, TextBox) ties the first-symbol rule to the box that raised the event,
        ' unlike the second-symbol rule below, which reads FirstGroupTextBox16.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: typing "1", ".", "5", "." into an empty box. The first three keys pass. The
        ' last finds "1.5" already holding a period, gets no flag and is overwritten here.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox40.KeyPress
        Dim allowed As Boolean = False
        ' The cast requires the raising control to be a TextBox. Otherwise InvalidCastException is
        ' thrown before any test runs.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Keys other than the second symbol skip this block and go straight to the final test.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: when FirstGroupTextBox16 already holds the second symbol, pressing that symbol
        ' here skips the Exit Sub and reaches this test. One of the two branches then overwrites
        ' it.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox56.KeyPress
        Dim allowed As Boolean = False
        ' Example: SettingsTextBox56 shows "100". A "." passes because no period is present yet,
        ' and it is inserted at the caret.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Backspace only gets a flag. KeyChar stays character 8, so the box performs its normal
        ' delete.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' SelectionStart is 0 whenever the caret or the selection starts at the left edge, even
        ' when the selection covers the whole text. Example: with "7" selected from position 0,
        ' the symbol replaces the "7".
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox44.KeyPress
        Dim allowed As Boolean = False
        ' Only the sender's text is searched, so a period in some other box does not stop one
        ' here.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' If StringTable.GetString returns anything other than one character for this entry,
        ' Convert.ToChar throws before the comparison. The same call in the ElseIf at the end
        ' throws as well.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: an empty SettingsTextBox44 receiving "x" sets no flag, and "x" is not numeric,
        ' so the key is discarded and the box stays empty.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox36.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: SettingsTextBox36 holds "3." with the caret at the end. Backspace is flagged
        ' and kept, which removes the period, so a later "." is flagged again.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' The decision reads FirstGroupTextBox16 at the moment of the key press, so editing
            ' that box changes what this box accepts on its next key.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Keys flagged earlier pass this test even though they are not numeric, and the ElseIf
        ' then removes only the second symbol.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox32.KeyPress
        Dim allowed As Boolean = False
        ' Example: text "6" plus "." is flagged. If the caret then moves to the front and "." is
        ' pressed again, "6." still contains a period, so the key is refused.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' The symbol is refused at every caret position other than 0. Example: "250" with the
        ' caret between "2" and "5" has SelectionStart 1, so no flag is set.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' Ending here leaves KeyChar holding the second symbol, so SettingsTextBox32
                ' inserts it at the caret.
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox752_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox752.KeyPress
        ' The flag is cleared on every call. The only state carried between keys is the text of
        ' the boxes.
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' This rule also checks position, unlike the period rule, so the symbol is inserted only
        ' at the front of the text as it stands at that moment.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: Enter arrives as character 13. It is neither numeric nor flagged, so it is
        ' discarded here.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox52.KeyPress
        Dim allowed As Boolean = False
        ' The period flag and the final IsNumeric test work as a pair: the flag admits the one
        ' period, and IsNumeric admits digits.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: an empty box receiving backspace still flags it, and the box then has nothing
        ' to delete.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' Example: FirstGroupTextBox16 reads "12" without the symbol, so pressing it in
            ' SettingsTextBox52 returns through Exit Sub and is inserted. If FirstGroupTextBox16
            ' later gains the symbol, the same press here is dropped.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox716_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox716.KeyPress
        Dim allowed As Boolean = False
        ' The test ignores caret position, so a period may go before the digits. Example: "5" with
        ' the caret at 0 becomes ".5".
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Every key costs two reads of the sender and a lookup here, because And evaluates each
        ' part even after an earlier part has failed.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Keys are matched against the single character returned for this entry. Keys that do not
        ' match go directly to the final test.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox712_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox712.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' This check sits before the final test because IsNumeric of character 8 is False. Without
        ' the flag, the last If would overwrite the backspace.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: SettingsTextBox712 holds "3" with the caret at 0. Contains is false and
        ' SelectionStart is 0, so the key is flagged and the box becomes the symbol followed by
        ' "3".
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' From here the key goes back to SettingsTextBox712 unchanged.
                Exit Sub
            End If
        End If
        ' Example: "4" is numeric, so this test fails and the key passes unless it equals the
        ' second symbol in the ElseIf.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub SettingsTextBox700_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox700.KeyPress
        Dim allowed As Boolean = False
        ' Example: "12.5" with "." pressed. Contains is true, the flag stays False, and the final
        ' test removes the key.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' All three parts must hold. With the symbol already present, even a press at position 0
        ' gets no flag and then rests on IsNumeric.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' The ElseIf beneath is evaluated only when this condition is false, that is, for numeric
        ' or flagged keys.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub OptionsTextBox700_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox700.KeyPress
        Dim allowed As Boolean = False
        ' Each box keeps its own single period, because only the sender's Text is searched.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' Example: FirstGroupTextBox16 is without the symbol and OptionsTextBox700 already
            ' holds it. The press is still kept through Exit Sub, since only FirstGroupTextBox16
            ' is searched.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: "3" in OptionsTextBox700 is numeric, so the first branch is skipped whether or
        ' not a flag was set.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub OptionsTextBox716_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox716.KeyPress
        Dim allowed As Boolean = False
        ' Example: the box "7" with the caret at 0 accepts "." and reads ".7". The next "."
        ' anywhere in it is refused.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' SelectionStart is read from the sender at the time of the key, so moving the caret with
        ' the arrow keys or the mouse changes whether this rule can pass.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' A key overwritten here is not inserted and leaves the box text as it was.
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub OptionsTextBox712_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox712.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Without this flag, backspace would fall into the first branch of the final test, since
        ' IsNumeric rejects character 8.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' The symbol tested here comes from a different StringTable entry than the one above, and
        ' each rule is checked separately.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        ' Example: box "1.0" receives "2" with the caret at the end. The key is numeric, so it is
        ' kept, giving "1.02".
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub OptionsTextBox752_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox752.KeyPress
        Dim allowed As Boolean = False
        ' Example: OptionsTextBox752 holds "9" and receives ".". Contains is false, the flag is
        ' set, and the final test lets the key through.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: an empty box with the caret at 0 flags the symbol. A box reading the symbol
        ' followed by "5", with the caret at 0, finds Contains true and sets no flag.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' After this return, OptionsTextBox752 inserts the symbol wherever the caret is,
                ' since no position check applies to this symbol, unlike the one above.
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub TableThreeTextBox48_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox48.KeyPress
        Dim allowed As Boolean = False
        ' Example: "." typed into "48" with the caret at the end passes, and then "5" makes
        ' "48.5". A further "." is refused by this test and dropped below.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            ' Only the text of FirstGroupTextBox16 is searched, and what TableThreeTextBox48
            ' contains plays no part in this rule.
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            ' This line is reached for keys that are neither numeric nor flagged. Example: a
            ' letter typed into TableThreeTextBox48 is overwritten and never appears.
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub TableThreeTextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox44.KeyPress
        Dim allowed As Boolean = False
        ' Text is read before the new key is placed, so a period typed now is counted only by the
        ' next key's check.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' For the second symbol, the period, backspace and first-symbol flags do not matter: it
        ' either returns inside this block or is dropped at the end.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as SecondGroupTextBox0_KeyPress; only the second symbol reads FirstGroupTextBox16 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub TableTwoTextBox112_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox112.KeyPress
        ' One flag per key press in TableTwoTextBox112, set by whichever check matches.
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Example: TableTwoTextBox112 holds "2.5" with the caret before the "2", so it takes the
        ' symbol at the front. Pressing the symbol again at 0 finds it already present and sets no
        ' flag.
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                ' Leaving with KeyChar as pressed is the only way the second symbol reaches
                ' TableTwoTextBox112.
                Exit Sub
            End If
        End If
        ' Example: after "2.5", pressing "." again sets no flag and is not numeric, so it is
        ' overwritten here and the box keeps "2.5".
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

End Class
