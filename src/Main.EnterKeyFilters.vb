Option Explicit On
Option Strict Off

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyPress handler for a numeric box. isAllowed marks keys that pass even though IsNumeric would
    ''' reject them: one point, backspace, one leading minus and Enter. Any other key that is not a
    ''' single digit is rejected at the end. With the box holding "-1.5", typing "7" passes,
    ''' while "-" and "a" are both rejected.
    ''' </summary>
    Private Sub FourthGroupTextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox10.KeyPress
        ' isAllowed starts False, so a key passes only if a rule below sets it or IsNumeric accepts the
        ' character.
        Dim isAllowed As Boolean = False
        ' The self-assignment leaves the key as typed, and only setting isAllowed has any effect. A point
        ' is let through only while the box text holds none.
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        ' Backspace has to be flagged here. Otherwise the final IsNumeric test would reject it and
        ' nothing could be deleted.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        ' A minus passes only at the start of a box that holds none.
        ' And does not short-circuit, so the box's text is read on every key, not only on
        ' "-". The rule limits how many minus signs there are and where they go, so typing "-"
        ' after "12" is refused.
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        ' Enter is handled before the IsNumeric test because it is not numeric and would otherwise
        ' always be rejected.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' Exit Sub leaves KeyChar unchanged, so the box receives Enter while its text holds no
            ' carriage return. When the text already has one, Enter falls through with isAllowed still
            ' False and is rejected below.
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        ' Rejection works by overwriting KeyChar. A key not flagged by isAllowed passes only if IsNumeric
        ' accepts the single character, as it does for "0" to "9".
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the box that raised the event.
    ''' </summary>
    Private Sub FourthGroupTextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FourthGroupTextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox24.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub OptionsTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox52.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub OptionsTextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub OptionsTextBox32_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox32.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub OptionsTextBox44_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox44.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub OptionsTextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles OptionsTextBox56.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FifthGroupTextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox16.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FifthGroupTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox52.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FifthGroupTextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox0.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FifthGroupTextBox40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FifthGroupTextBox40.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FourthGroupTextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox15.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FourthGroupTextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox14.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FourthGroupTextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox20.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub FourthGroupTextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FourthGroupTextBox16.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox40.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox4.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox0_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox0.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox52.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox11.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox10.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox36_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox36.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox15.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub ThirdGroupTextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ThirdGroupTextBox16.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub SecondGroupTextBox40_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox40.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as FourthGroupTextBox10_KeyPress. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub SecondGroupTextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SecondGroupTextBox4.KeyPress
        Dim isAllowed As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : isAllowed = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : isAllowed = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And isAllowed = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

End Class
