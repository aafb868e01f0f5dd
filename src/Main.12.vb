Partial Public Class Main
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Keystroke filter for a numeric field. It lets through digits, the decimal point, backspace
	''' and two special characters, and cancels any other key by setting KeyChar to ChrW(0), so the
	''' TextBox inserts nothing.
	''' </summary>
	Private Sub FilterNumericKeyPress01(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox15.KeyPress
		' Each non-digit case below that accepts the key sets this, so the last check can tell
		' accepted keys apart from rejected ones.
		Dim isAllowed As Boolean = False
		If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Character code 8 is backspace. Without this case the IsNumeric test below would cancel
		' it, and text could not be deleted by key.
		If e.KeyChar = Convert.ToChar(8) Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' Convert.ToChar on a string throws unless the string holds exactly one character, so this
		' StringTable entry must stay a single character. And does not short-circuit, so the
		' Contains and caret lookups on the sender run on every keystroke, not only when this key
		' matches.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.GetString(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
			e.KeyChar = e.KeyChar
			isAllowed = True
		End If
		' The second special character is accepted only while GetInputBox12's text does not yet
		' contain it. This StringTable entry must also be exactly one character for
		' Convert.ToChar.
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, with the same rules. The second character's checks
	''' read GetInputBox12's text.
	''' </summary>
	Private Sub FilterNumericKeyPress02(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox16.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Digits, decimal point, backspace and the
	''' two once-only characters pass, and anything else is cancelled.
	''' </summary>
	Private Sub FilterNumericKeyPress03(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox17.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. A change to the accepted characters must
	''' be repeated in every copy to keep them alike.
	''' </summary>
	Private Sub FilterNumericKeyPress04(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox18.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, including the early exit that keeps an
	''' accepted second special character from being cancelled.
	''' </summary>
	Private Sub FilterNumericKeyPress05(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox19.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress06(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox20.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub FilterNumericKeyPress07(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox21.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Both StringTable entries must stay single
	''' characters, or Convert.ToChar throws on every keystroke.
	''' </summary>
	Private Sub FilterNumericKeyPress08(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox22.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub FilterNumericKeyPress09(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox23.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress10(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox24.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Backspace is accepted explicitly, because
	''' IsNumeric alone would cancel it.
	''' </summary>
	Private Sub FilterNumericKeyPress11(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox25.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress12(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox26.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, including the early exit after the second
	''' special character is accepted.
	''' </summary>
	Private Sub FilterNumericKeyPress13(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox27.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Digits, decimal point, backspace and the
	''' two once-only characters pass.
	''' </summary>
	Private Sub FilterNumericKeyPress14(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox28.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub FilterNumericKeyPress15(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox29.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress16(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox30.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Both StringTable entries must stay single
	''' characters for Convert.ToChar.
	''' </summary>
	Private Sub FilterNumericKeyPress17(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox31.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub FilterNumericKeyPress18(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox32.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress19(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox33.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. A repeat of the second special character
	''' is cancelled at the end.
	''' </summary>
	Private Sub FilterNumericKeyPress20(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox34.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, including the early exit after the second
	''' special character is accepted.
	''' </summary>
	Private Sub FilterNumericKeyPress21(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox35.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress22(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox36.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Backspace is accepted explicitly, because
	''' IsNumeric alone would cancel it.
	''' </summary>
	Private Sub FilterNumericKeyPress23(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox37.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Rejected keys become ChrW(0), so the
	''' TextBox inserts nothing for them.
	''' </summary>
	Private Sub FilterNumericKeyPress24(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox38.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. The second character's checks read GetInputBox12's
	''' text.
	''' </summary>
	Private Sub FilterNumericKeyPress25(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox39.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01. Both StringTable entries must stay single
	''' characters for Convert.ToChar.
	''' </summary>
	Private Sub FilterNumericKeyPress26(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox40.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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
	''' Same keystroke filter as FilterNumericKeyPress01, with the same order of checks and the same
	''' once-only rule.
	''' </summary>
	Private Sub FilterNumericKeyPress27(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox41.KeyPress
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
		If e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) AndAlso (e.KeyChar = Convert.ToChar(StringTable.GetString(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.GetString(1772948888))) Then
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

End Class
