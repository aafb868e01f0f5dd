Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles KeyPress for one numeric box. A key passes if it is Backspace, a digit by IsNumeric,
    ''' the first minus or the first period. Any other key is replaced by a zero character, which is
    ''' how this filter rejects input, since e.Handled is never set. Text pasted into the box does
    ''' not raise KeyPress, so it never reaches this filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter012(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox5.KeyPress
        ' True once one of the tests below has accepted the key. The final If/ElseIf reads it to
        ' decide whether the key is replaced.
        Dim isAllowed As Boolean = False
        ' Keys.Delete has the value 46, the same code as '.', so this test is also true for a
        ' typed period. It marks every period allowed before the period test below runs.
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            ' Assigning the key to itself changes nothing. Acceptance is carried only by
            ' isAllowed, here and in the tests below.
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' Keys.Back is 8, the Backspace character, so erasing is never blocked.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' A minus is accepted only while the box's text holds none and the caret is at its start,
        ' so typing "5" and then "-" is refused. And evaluates both sides, so the
        ' Text is read for every key, not only for a minus.
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        ' The inner repeat of the period test adds nothing to the outer one. A period passes here
        ' only while the box's text holds no period.
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            ' Leaving here keeps an accepted period away from the ElseIf below, which would blank
            ' it.
            Exit Sub
        End If
        ' A key that no test accepted is blanked unless IsNumeric treats it as a number, which is
        ' what lets digits through.
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter02(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox6.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter03(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox7.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter04(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox8.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter05(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox9.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter06(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox10.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter07(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox11.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter08(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox12.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter09(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox13.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter10(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox14.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter11(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox15.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter12(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox16.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter13(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox17.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter14(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox18.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter15(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox19.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter16(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox20.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter17(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox21.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter18(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox22.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter19(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox23.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter20(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter21(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox25.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter22(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox26.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter23(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox27.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter24(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox28.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter25(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox29.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter26(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox30.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub
    ''' <summary>
    ''' Same rules and order as NumericKeyPressFilter012, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub NumericKeyPressFilter27(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox31.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = Convert.ToChar(Keys.Delete) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            isAllowed = True
        End If
        If e.KeyChar = Convert.ToChar(".") AndAlso (e.KeyChar = Convert.ToChar(".") And CType(sender, TextBox).Text.Contains(".") = False) Then
            e.KeyChar = e.KeyChar
            isAllowed = True
            Exit Sub
        End If
        If ((Not IsNumeric(e.KeyChar)) And isAllowed = False) Then
            e.KeyChar = ChrW(0)
        ElseIf e.KeyChar = Convert.ToChar(".") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

End Class
