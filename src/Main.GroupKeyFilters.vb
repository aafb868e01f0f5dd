Partial Public Class Main
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Keystroke filter for a numeric field. It lets through digits, the decimal point, backspace
	''' and two special characters, and cancels any other key by setting KeyChar to ChrW(0), so the
	''' TextBox inserts nothing.
	''' </summary>
	Private Sub ThirdGroupTextBox14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox14.KeyPress
		' Each non-digit case below that accepts the key sets this, so the last check can tell
		' accepted keys apart from rejected ones.
		Dim isAllowed As Boolean = False
		' Contains reads the whole current text, including any selected part. In "12" a typed "."
		' is accepted and gives "12.". A second "." then finds Contains True, leaves isAllowed
		' False and is cancelled by the last check.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			' Assigning KeyChar to itself leaves the typed character as it is, so the TextBox
			' inserts it. Only an assignment of ChrW(0) changes what ends up in the text.
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Character code 8 is backspace. Without this case the IsNumeric test below would cancel
		' it, and text could not be deleted by key.
		If e.KeyChar = Convert.ToChar(8) Then
			' Convert.ToChar given the Integer 8 builds the character with that code, so this
			' compares against the backspace control character and not against the digit 8.
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Convert.ToChar on a string throws unless the string holds exactly one character, so this
		' StringTable entry must stay a single character. And does not short-circuit, so the
		' Contains and caret lookups on the sender run on every keystroke, not only when this key
		' matches.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			' Worked case: text "25" with the caret at 0 passes all three tests, and the character
			' goes in front of the 2. With the caret at 2 this block is skipped and the key is
			' left to the last check.
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' The second special character is accepted only while FirstGroupTextBox16's text does not yet
		' contain it. This StringTable entry must also be exactly one character for
		' Convert.ToChar.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			' Leaving here is required. Falling through would reach the Else branch below, which
			' cancels this same character even though it was just accepted.
			Exit Sub
		End If
		' Digits pass IsNumeric. Every other key that no case above accepted is cancelled.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			' A repeat of the second special character can only get this far when the text already
			' contains it. Whichever branch it takes, it ends up cancelled, so it appears at most
			' once.
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, with the same rules. The second character's checks
	''' read FirstGroupTextBox16's text.
	''' </summary>
	Private Sub ThirdGroupTextBox20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox20.KeyPress
		' isAllowed starts False on each call, so nothing is remembered between keystrokes. Every
		' decision rereads the box, so once backspace removes the ".", a new "." is accepted
		' again.
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' If the whole text is selected and already holds this character, SelectionStart is 0 but
		' Contains is True. Retyping it over the selection is then not accepted here, even though
		' it would replace the old one.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' No caret test applies to this character, so where it lands in the sender is not
		' restricted. The sender's own text is not consulted by this test.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Digits, decimal point, backspace and the
	''' two once-only characters pass, and anything else is cancelled.
	''' </summary>
	Private Sub FifthGroupTextBox11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox11.KeyPress
		Dim isAllowed As Boolean = False
		' The point is matched as the literal "." character. The culture's decimal separator is
		' not read, so the box accepts "." whatever the regional settings are.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Delete, the arrow keys, Home and End raise no KeyPress, so they edit text and move the
		' caret without passing through this filter. Backspace does raise KeyPress, so it needs
		' its own case.
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' A key is kept when either test holds, IsNumeric or isAllowed. Digits carry no caret or
		' count check, so one can be typed even at position 0, in front of an existing special
		' character.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. A change to the accepted characters must
	''' be repeated in every copy to keep them alike.
	''' </summary>
	Private Sub FifthGroupTextBox10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox10.KeyPress
		Dim isAllowed As Boolean = False
		' The caret position is not checked for the point, so a leading point is allowed. "."
		' typed into an empty box gives ".", and "5" typed after it gives ".5".
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' CType throws InvalidCastException if this handler is ever attached to a control that is
		' not a TextBox, because sender is cast before any of its properties are read.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Inside the parentheses the key comparison is repeated. AndAlso has already required it,
		' so the part that decides the outcome is the Contains test on FirstGroupTextBox16.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, including the early exit that keeps an
	''' accepted second special character from being cancelled.
	''' </summary>
	Private Sub FifthGroupTextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox36.KeyPress
		Dim isAllowed As Boolean = False
		' Text set through the Text property, or pasted with the context menu, raises no KeyPress.
		' Such text can hold characters that this filter would refuse when typed.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' Typing "x" into "3.1": no case above matches, IsNumeric("x") is False and isAllowed is
		' False, so the key becomes ChrW(0) and the text stays "3.1".
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub FifthGroupTextBox24_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox24.KeyPress
		Dim isAllowed As Boolean = False
		' KeyPress is raised before the character is inserted, so Text here still describes the
		' box as it was before this key. "." is judged against the text without it.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' The right side of AndAlso runs only for a matching key, so FirstGroupTextBox16 is read
		' only then. It must be set by that time, or reading its Text throws
		' NullReferenceException.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' Nothing in this method limits the number of digits. "1234567890" passes key by key, each
		' digit accepted through IsNumeric.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub FifthGroupTextBox15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox15.KeyPress
		' isAllowed is the only record that one of the explicit cases matched. The final test
		' reads it, so a case that left it False would have its key cancelled unless the key were
		' a digit.
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' SelectionStart = 0 ties this character to the front of the text. With text "7" and the
		' caret after the 7, the case is skipped even though the character is not yet present.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			' Keys reach this Else only after IsNumeric or isAllowed has kept them, so this last
			' lookup runs for digits, the point and backspace, but not for rejected keys.
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Both StringTable entries must stay single
	''' characters, or Convert.ToChar throws on every keystroke.
	''' </summary>
	Private Sub FifthGroupTextBox14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox14.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Worked count of StringTable lookups for a digit: two on the first special-character
		' line, where And evaluates both sides, one on the left of AndAlso here, and one in the
		' final Else, four in all.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			' An accepted second special character costs five lookups before this exit: two on the
			' first special-character test and three on the AndAlso line above.
			Exit Sub
		End If
		' A rejected letter takes this branch and skips the Else, so it costs three lookups: the
		' two on the first special-character line and the left side of AndAlso.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub FifthGroupTextBox20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox20.KeyPress
		Dim isAllowed As Boolean = False
		' String.Contains compares ordinally, so only the exact "." character counts as an
		' existing point. Another separator character already in the text does not block a new
		' ".".
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' When the key matches but FirstGroupTextBox16 already holds it, this block is skipped.
		' The key then falls to the last check with isAllowed as the earlier cases left it.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			' Backspace shows why both operands matter: for code 8 IsNumeric is False, but
			' isAllowed is True, so the whole test is False and the key survives.
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub SecondGroupTextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox36.KeyPress
		Dim isAllowed As Boolean = False
		' Through the Handles clause, sender is SecondGroupTextBox36, so this point test reads
		' that box. The second special character below is checked against FirstGroupTextBox16
		' instead.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' An empty box has SelectionStart 0 and contains nothing, so the first special character
		' is accepted as its first key.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			' ChrW(0) is written into KeyChar while e.Handled stays False. Any later KeyPress
			' handler on the same box sees the key as ChrW(0), not as the key that was typed.
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Backspace is accepted explicitly, because
	''' IsNumeric alone would cancel it.
	''' </summary>
	Private Sub SixthGroupTextBox40_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox40.KeyPress
		Dim isAllowed As Boolean = False
		' A selected "." still counts. In "1.5" fully selected, typing "." is not accepted by this
		' case, even though the selection would be replaced.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' The accepted path here never reaches the final IsNumeric test, so whether IsNumeric
		' would pass this character plays no part in accepting it.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' Enter reaches KeyPress as character code 13. It fails IsNumeric and sets no flag, so it
		' is replaced with ChrW(0).
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub SixthGroupTextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox4.KeyPress
		Dim isAllowed As Boolean = False
		' The cases are separate Ifs rather than ElseIf, so every case is evaluated for every key.
		' Only the cases that match set isAllowed.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Worked case: the box holds "9" and the user presses Home, then this character. Home
		' moves the caret without a KeyPress, SelectionStart is 0, and the text becomes this
		' character followed by 9.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, including the early exit after the second
	''' special character is accepted.
	''' </summary>
	Private Sub SixthGroupTextBox0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox0.KeyPress
		Dim isAllowed As Boolean = False
		' With "0." in the box and the caret at 1, a typed "." is refused. Only whether a point is
		' already present matters, not where the caret is.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' For a digit this If is False, so the Else runs and compares the digit with the second
		' special character again. The digit is left unchanged unless the two are the same
		' character.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Digits, decimal point, backspace and the
	''' two once-only characters pass.
	''' </summary>
	Private Sub SixthGroupTextBox52_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox52.KeyPress
		Dim isAllowed As Boolean = False
		' Each press rereads Text. A second point pasted through the context menu is not blocked
		' here, but once the box holds one, every further typed "." is refused.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Shift combinations that produce a character reach here like any other key. Only the
		' produced character is compared, not the keys that were held.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub SixthGroupTextBox11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox11.KeyPress
		Dim isAllowed As Boolean = False
		' Worked case: "4.2" and a typed "7". Contains is True, so the "." case is skipped, but
		' IsNumeric passes the 7 and the text becomes "4.27".
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' With the caret anywhere, even after the "." or at the end, this character is accepted
		' while FirstGroupTextBox16 lacks it.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub SixthGroupTextBox10_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox10.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' The five-lookup path: an accepted second special character reads StringTable twice on
		' the first special-character line and three times here before the Exit Sub below.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Both StringTable entries must stay single
	''' characters for Convert.ToChar.
	''' </summary>
	Private Sub SixthGroupTextBox36_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox36.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' A box that starts with this character still accepts digits and "." after it. Only
		' another copy of this character fails this case.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' IsNumeric receives a single Char here, so it judges the typed character alone and never
		' the text it would produce. "5" passes even after a lone ".".
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub SixthGroupTextBox24_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox24.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' A caret at 0 with a non-empty selection still counts as 0. Selecting "12" from the start
		' and typing this character replaces the digits with it.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub SixthGroupTextBox15_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox15.KeyPress
		Dim isAllowed As Boolean = False
		' The flag set by the "." case is what keeps a point past the last check, because
		' IsNumeric does not accept "." by itself.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. A repeat of the second special character
	''' is cancelled at the end.
	''' </summary>
	Private Sub SixthGroupTextBox14_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox14.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Deleting the first special character with backspace frees the front again. The next
		' press at caret 0 passes Contains and is accepted.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' The method's only effect is the final KeyChar. Nothing is returned or stored, and the
		' box's text changes after the handler returns.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, including the early exit after the second
	''' special character is accepted.
	''' </summary>
	Private Sub SixthGroupTextBox20_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox20.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Backspace sets isAllowed here, yet it still goes through the special-character tests
		' below, including their StringTable lookups, before it is kept.
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' FirstGroupTextBox16 is read by every filter in this file, so text entered there changes
		' what this SixthGroupTextBox20 filter accepts.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub SixthGroupTextBox16_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SixthGroupTextBox16.KeyPress
		Dim isAllowed As Boolean = False
		' For "." the result depends only on the sender's current text: an empty box or "25"
		' accept it, and "2.5" does not.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' Digits reach the Else and pass through it unchanged, as long as the second special
		' character is not a digit.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Backspace is accepted explicitly, because
	''' IsNumeric alone would cancel it.
	''' </summary>
	Private Sub FourthGroupTextBox48_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox48.KeyPress
		Dim isAllowed As Boolean = False
		' This box's point test is independent of the other filters. A "." in another box does not
		' block one here, because only the sender's text is read.
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Unlike the "." test and the first special-character test, this test reads another
		' control. The same character typed into FirstGroupTextBox16 changes the result here.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub FourthGroupTextBox4_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox4.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Worked case: caret at 0 in "3.5" with this character absent. Contains is False and
		' SelectionStart is 0, so the key is accepted and becomes the first character.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. The second character's checks read FirstGroupTextBox16's
	''' text.
	''' </summary>
	Private Sub FourthGroupTextBox0_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox0.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' A letter such as "a" typed into FourthGroupTextBox0 lands here with isAllowed False and
		' is swapped for ChrW(0), so the box's text is left as it was.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress. Both StringTable entries must stay single
	''' characters for Convert.ToChar.
	''' </summary>
	Private Sub FourthGroupTextBox52_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox52.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' For this box the three operands are the typed key, FourthGroupTextBox52's own text and
		' its caret, and all three must agree before the key is kept.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

	''' <summary>
	''' Same keystroke filter as ThirdGroupTextBox14_KeyPress, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub FourthGroupTextBox11_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox11.KeyPress
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not FirstGroupTextBox16.Text.Contains(StringTable.GetString(1772948888))) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
			Exit Sub
		End If
		' Each handler carries its own copy of these rules, so an edit here changes only
		' FourthGroupTextBox11. The other boxes keep their own copies of the filter.
		If Not IsNumeric(e.KeyChar) And Not isAllowed Then
			e.KeyChar = ChrW(0)
		Else
			If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) Then
				e.KeyChar = ChrW(0)
			End If
		End If
	End Sub

End Class
