Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Numeric Check "
    ' Decimal On
    Private Sub NAB1_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox01.KeyPress
        ' Key filter for a numeric field. Digits and backspace always pass, a dot or a leading minus
        ' once per box, and a plus only while inputBox12 holds none. IsDotAllowed marks a key as already
        ' accepted, so the IsNumeric test at the end leaves it alone. The minus and plus checks
        ' read the sender's text and inputBox12.Text in turn.
        Dim IsDotAllowed As Boolean = False
        ' Assigning KeyChar to itself leaves the key unchanged, so the flag is what lets it
        ' through. A dot passes only while the box's text holds none.
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        ' Keys.Back is 8, so this matches Chr(8), the character KeyPress delivers for backspace.
        ' Without this line IsNumeric would reject it and the field could not be erased from the
        ' keyboard.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        ' And evaluates both sides, so the box's text is read on every key, not only on a minus.
        ' When the box already has a minus, the flag stays False and the key falls to the
        ' IsNumeric test. A minus is taken only with the caret at the start of the text.
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        ' Exit Sub is what keeps an accepted plus. If the plus fell through, the ElseIf below
        ' would turn it into Chr(0).
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        ' Any key not already flagged must pass IsNumeric. Letters, and control characters other
        ' than backspace, are replaced here.
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            ' Putting Chr(0) in place of the key keeps the TextBox from inserting it.
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            ' A plus gets here only when inputBox12 already has one and IsNumeric accepts it. If
            ' IsNumeric rejects it, the branch above blanks it instead, so a second plus is
            ' blocked either way.
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Its plus limit also comes from
    ''' inputBox12.Text, not from this box.
    ''' </summary>
    Private Sub NAB2_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox02.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as NAB1_TextBox_KeyPress. None of these handlers calls a shared routine, so a
    ''' rule change has to be copied into each one.
    ''' </summary>
    Private Sub NAB3_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox03.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress, including the Exit Sub that keeps an accepted plus.
    ''' </summary>
    Private Sub NAB4_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox04.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A plus is refused here once inputBox12 holds one,
    ''' even while this box is empty.
    ''' </summary>
    Private Sub NABLAT1_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox05.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Backspace passes through the Keys.Back match, and
    ''' digits pass through IsNumeric.
    ''' </summary>
    Private Sub NABLAT2_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox06.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A dot is let through only while the box holds none.
    ''' </summary>
    Private Sub NABLAT3_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox07.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A blocked key is replaced by Chr(0) rather than being
    ''' marked through e.Handled.
    ''' </summary>
    Private Sub NABLAT4_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox08.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. The dot and minus checks read the box that raised the
    ''' event, the plus check reads inputBox12.
    ''' </summary>
    Private Sub NABLAT5_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox09.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A second plus ends as Chr(0) whichever way IsNumeric
    ''' judges it.
    ''' </summary>
    Private Sub NABLAT6_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox10.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress, with the plus limit taken from
    ''' inputBox12.Text.
    ''' </summary>
    Private Sub NABLWAY1_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox11.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as NAB1_TextBox_KeyPress. Any edit to those rules belongs in every copy.
    ''' </summary>
    Private Sub NABLWAY2_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox12.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. The flag set for a dot, backspace, minus or plus is
    ''' what spares the key from the IsNumeric test.
    ''' </summary>
    Private Sub NABLWAY3_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox13.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. An accepted plus leaves through Exit Sub before the
    ''' final test.
    ''' </summary>
    Private Sub NABLWAY4_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox14.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A plus is allowed only while inputBox12 has none, and
    ''' its position is not checked.
    ''' </summary>
    Private Sub NABLWAY5_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox15.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Control characters other than backspace fail IsNumeric
    ''' and are replaced.
    ''' </summary>
    Private Sub NABLWAY6_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox16.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Its plus check reads inputBox12.Text, whatever this box
    ''' holds.
    ''' </summary>
    Private Sub NABLWAY7_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox17.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as NAB1_TextBox_KeyPress. Keep this copy in step with the others.
    ''' </summary>
    Private Sub NABLWAY8_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox022.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Backspace is matched as Chr(8) through Keys.Back.
    ''' </summary>
    Private Sub NABLWAY9_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox032.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A second dot is refused, since the text is searched
    ''' for one first.
    ''' </summary>
    Private Sub NABLWAY10_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox042.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. The plus limit comes from inputBox12.Text, not from
    ''' this box.
    ''' </summary>
    Private Sub NABLWAY11_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox052.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress, with a blocked key replaced by Chr(0).
    ''' </summary>
    Private Sub NABLWAY12_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox062.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. A plus is refused once inputBox12 contains one.
    ''' </summary>
    Private Sub NABLWAY13_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox072.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' Same key rules as NAB1_TextBox_KeyPress. A change made to one copy must be repeated in the
    ''' rest.
    ''' </summary>
    Private Sub NABLWAY14_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox082.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Without its Exit Sub, an accepted plus would be
    ''' blanked by the ElseIf.
    ''' </summary>
    Private Sub NABLWAY15_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox092.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. The plus check alone looks at
    ''' inputBox12.
    ''' </summary>
    Private Sub NABLWAY16_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox102.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
    ''' <summary>
    ''' Same filter as NAB1_TextBox_KeyPress. Digits pass through IsNumeric, and everything not
    ''' flagged or numeric becomes Chr(0).
    ''' </summary>
    Private Sub NABLWAY17_TextBox_KeyPress(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputBox112.KeyPress
        Dim IsDotAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : IsDotAllowed = True
        If e.KeyChar = Convert.ToChar("+") AndAlso (e.KeyChar = Convert.ToChar("+") And inputBox12.Text.Contains("+") = False) Then e.KeyChar = e.KeyChar : IsDotAllowed = True : Exit Sub
        If Not IsNumeric(e.KeyChar) And IsDotAllowed = False Then
            e.KeyChar = Chr(0)
        ElseIf e.KeyChar = Convert.ToChar("+") Then
            e.KeyChar = Chr(0)
        End If
    End Sub
#End Region

End Class
