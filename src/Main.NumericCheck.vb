Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Numeric Check "
    ' Decimal On
    Private Sub TableOneTextBox88_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox88.KeyPress
        ' Key filter for a numeric field. Digits and backspace always pass, a dot or a leading minus
        ' once per box, and a plus only while LayoutTextBox56 holds none. isAllowed marks a key as already
        ' accepted, so the IsNumeric test at the end leaves it alone. The minus and plus checks
        ' read the sender's text and LayoutTextBox56.Text in turn.
        Dim isAllowed As Boolean = False
        ' Assigning KeyChar to itself leaves the key unchanged, so the flag is what lets it
        ' through. A dot passes only while the box's text holds none.
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        ' Keys.Back is 8, so this matches Chr(8), the character KeyPress delivers for backspace.
        ' Without this line IsNumeric would reject it and the field could not be erased from the
        ' keyboard.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        ' And evaluates both sides, so the box's text is read on every key, not only on a minus.
        ' When the box already has a minus, the flag stays False and the key falls to the
        ' IsNumeric test. A minus is taken only with the caret at the start of the text.
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        ' Exit Sub is what keeps an accepted plus. If the plus fell through, the ElseIf below
        ' would turn it into Chr(0).
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        ' Any key not already flagged must pass IsNumeric. Letters, and control characters other
        ' than backspace, are replaced here.
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            ' Putting Chr(0) in place of the key keeps the TextBox from inserting it.
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            ' A plus gets here only when LayoutTextBox56 already has one and IsNumeric accepts it. If
            ' IsNumeric rejects it, the branch above blanks it instead, so a second plus is
            ' blocked either way.
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Its plus limit also comes from
    ''' LayoutTextBox56.Text, not from this box.
    ''' </summary>
    Private Sub TableOneTextBox84Mirror_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox84Mirror.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as TableOneTextBox88_KeyPress. None of these handlers calls a shared routine, so a
    ''' rule change has to be copied into each one.
    ''' </summary>
    Private Sub OptionsTextBox24_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress, including the Exit Sub that keeps an accepted plus.
    ''' </summary>
    Private Sub LayoutTextBox548_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox548.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A plus is refused here once LayoutTextBox56 holds one,
    ''' even while this box is empty.
    ''' </summary>
    Private Sub LayoutTextBox528_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox528.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Backspace passes through the Keys.Back match, and
    ''' digits pass through IsNumeric.
    ''' </summary>
    Private Sub LayoutTextBox524_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox524.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A dot is let through only while the box holds none.
    ''' </summary>
    Private Sub LayoutTextBox600_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox600.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A blocked key is replaced by Chr(0) rather than being
    ''' marked through e.Handled.
    ''' </summary>
    Private Sub LayoutTextBox52_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox52.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. The dot and minus checks read the box that raised the
    ''' event, the plus check reads LayoutTextBox56.
    ''' </summary>
    Private Sub LayoutTextBox36_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A second plus ends as Chr(0) whichever way IsNumeric
    ''' judges it.
    ''' </summary>
    Private Sub LayoutTextBox32_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox32.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress, with the plus limit taken from
    ''' LayoutTextBox56.Text.
    ''' </summary>
    Private Sub LayoutTextBox44_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox44.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as TableOneTextBox88_KeyPress. Any edit to those rules belongs in every copy.
    ''' </summary>
    Private Sub LayoutTextBox56_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox56.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. The flag set for a dot, backspace, minus or plus is
    ''' what spares the key from the IsNumeric test.
    ''' </summary>
    Private Sub LayoutTextBox40_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox40.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. An accepted plus leaves through Exit Sub before the
    ''' final test.
    ''' </summary>
    Private Sub LayoutTextBox24_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A plus is allowed only while LayoutTextBox56 has none, and
    ''' its position is not checked.
    ''' </summary>
    Private Sub LayoutTextBox4016_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LayoutTextBox4016.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Control characters other than backspace fail IsNumeric
    ''' and are replaced.
    ''' </summary>
    Private Sub OptionsTextBox7696_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox7696.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Its plus check reads LayoutTextBox56.Text, whatever this box
    ''' holds.
    ''' </summary>
    Private Sub SettingsTextBox3168_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SettingsTextBox3168.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as TableOneTextBox88_KeyPress. Keep this copy in step with the others.
    ''' </summary>
    Private Sub OptionsTextBox40_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox40.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Backspace is matched as Chr(8) through Keys.Back.
    ''' </summary>
    Private Sub TableThreeTextBox36_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A second dot is refused, since the text is searched
    ''' for one first.
    ''' </summary>
    Private Sub TableOneTextBox88Mirror_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox88Mirror.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. The plus limit comes from LayoutTextBox56.Text, not from
    ''' this box.
    ''' </summary>
    Private Sub TableThreeTextBox24_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress, with a blocked key replaced by Chr(0).
    ''' </summary>
    Private Sub TableOneTextBox96Mirror_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox96Mirror.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. A plus is refused once LayoutTextBox56 contains one.
    ''' </summary>
    Private Sub TableThreeTextBox12_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox12.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Same key rules as TableOneTextBox88_KeyPress. A change made to one copy must be repeated in the
    ''' rest.
    ''' </summary>
    Private Sub TableThreeTextBox0_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox0.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Without its Exit Sub, an accepted plus would be
    ''' blanked by the ElseIf.
    ''' </summary>
    Private Sub TableOneTextBox124_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox124.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. The plus check alone looks at
    ''' LayoutTextBox56.
    ''' </summary>
    Private Sub TableOneTextBox64_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox64.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as TableOneTextBox88_KeyPress. Digits pass through IsNumeric, and everything not
    ''' flagged or numeric becomes Chr(0).
    ''' </summary>
    Private Sub TableThreeTextBox84_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox84.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And LayoutTextBox56.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
#End Region

End Class
