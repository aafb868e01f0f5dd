Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters keystrokes so the box takes only digits, backspace, one decimal point and one
    ''' leading minus sign. Each rule below sets isAllowed, and the final check swallows any key
    ''' that is neither flagged nor numeric.
    ''' </summary>
    Private Sub TableThreeTextBox148_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TableThreeTextBox148.KeyPress
        Dim isAllowed As Boolean = False
        ' A decimal point is accepted only while the text has no '.' yet. Contains checks the
        ' whole text, so a selected '.' that the keystroke would replace still blocks a new one.
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Backspace arrives here as character code 8. It must be flagged, because IsNumeric
        ' rejects it and the final check would otherwise swallow it.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' A minus is accepted only with the caret at position 0 and no '-' already in the text.
        ' For example, with "12" and the caret at 0 the result is "-12". With the caret at 2, or
        ' with the text "-12", the key is rejected.
        If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") Then
            ' Checks the minus rule again and leaves the handler at once, so an accepted minus
            ' never reaches the final filter.
            If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
                e.KeyChar = e.KeyChar
                isAllowed = True
                Exit Sub
            End If
        End If
        ' Any key not flagged above and not a digit is replaced by Chr(0), so nothing is inserted.
        ' Examples are letters, a second '.', or a minus away from the start.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("-") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same keystroke rules to TableOneTextBox0: digits, backspace, one '.', and a
    ''' single '-' typed at caret position 0.
    ''' </summary>
    Private Sub TableOneTextBox0_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TableOneTextBox0.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") Then
            If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
                e.KeyChar = e.KeyChar
                isAllowed = True
                Exit Sub
            End If
        End If
        ' A single digit character passes because IsNumeric is True for it. Every other key not
        ' flagged earlier becomes Chr(0).
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("-") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Uses the same rules for TableOneTextBox12. A change to the accepted characters has to be
    ''' made in all four handlers to keep these boxes consistent.
    ''' </summary>
    Private Sub TableOneTextBox12_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TableOneTextBox12.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") Then
            If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
                e.KeyChar = e.KeyChar
                isAllowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("-") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same filter to TableThreeTextBox56, including the one-decimal-point and
    ''' leading-minus limits.
    ''' </summary>
    Private Sub TableThreeTextBox56_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TableThreeTextBox56.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "."c And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") Then
            If e.KeyChar = Convert.ToChar("-") And (CType(sender, TextBox).Text.Contains("-") = False) And CType(sender, TextBox).SelectionStart = 0 Then
                e.KeyChar = e.KeyChar
                isAllowed = True
                Exit Sub
            End If
        End If
        ' As in the other handlers, a rejected key is replaced by Chr(0) rather than marked
        ' handled, so the box receives nothing for it.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("-") Then
            e.KeyChar = Chr(0)
        End If

    End Sub
End Class
