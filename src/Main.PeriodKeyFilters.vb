Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles KeyPress for one numeric box. A key passes if it is Backspace, a digit by IsNumeric,
    ''' the first minus or the first period. Any other key is replaced by a zero character, which is
    ''' how this filter rejects input, since e.Handled is never set. Text pasted into the box does
    ''' not raise KeyPress, so it never reaches this filter.
    ''' </summary>
    Private Sub TableThreeTextBox112_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox112.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox44.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox36.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox48_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox48.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox24.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox56.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox12.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox0.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox148_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox148.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox84_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox84.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableOneTextBox84_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox84.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox108_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox108.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox108_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox108.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox116_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox116.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableOneTextBox92_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox92.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox116_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox116.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox120_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox120.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableOneTextBox96_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox96.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox120_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox120.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox52.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableOneTextBox92Mirror_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox92Mirror.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox52.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox80_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox80.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox80_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox80.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableThreeTextBox144_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableThreeTextBox144.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableOneTextBox120_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableOneTextBox120.KeyPress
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
    ''' Same rules and order as TableThreeTextBox112_KeyPress, with the minus and period tests also
    ''' reading the sender's text. Editing one filter changes only that filter.
    ''' </summary>
    Private Sub TableTwoTextBox144_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TableTwoTextBox144.KeyPress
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
