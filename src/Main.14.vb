Option Explicit On
Option Strict Off

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyPress handler for a numeric box. Tr marks keys that pass even though IsNumeric would
    ''' reject them: one point, backspace, one leading minus and Enter. Any other key that is not a
    ''' single digit is rejected at the end. With the box holding "-1.5", typing "7" passes,
    ''' while "-" and "a" are both rejected.
    ''' </summary>
    Private Sub NumericKeyPressFilter01(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox42.KeyPress
        ' Tr starts False, so a key passes only if a rule below sets it or IsNumeric accepts the
        ' character.
        Dim Tr As Boolean = False
        ' The self-assignment leaves the key as typed, and only setting Tr has any effect. A point
        ' is let through only while the box text holds none.
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        ' Backspace has to be flagged here. Otherwise the final IsNumeric test would reject it and
        ' nothing could be deleted.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        ' A minus passes only at the start of a box that holds none.
        ' And does not short-circuit, so the box's text is read on every key, not only on
        ' "-". The rule limits how many minus signs there are and where they go, so typing "-"
        ' after "12" is refused.
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        ' Enter is handled before the IsNumeric test because it is not numeric and would otherwise
        ' always be rejected.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            ' Exit Sub leaves KeyChar unchanged, so the box receives Enter while its text holds no
            ' carriage return. When the text already has one, Enter falls through with Tr still
            ' False and is rejected below.
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        ' Rejection works by overwriting KeyChar. A key not flagged by Tr passes only if IsNumeric
        ' accepts the single character, as it does for "0" to "9".
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the box that raised the event.
    ''' </summary>
    Private Sub NumericKeyPressFilter022(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox43.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter032(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox44.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter042(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox45.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter052(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox46.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter062(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox47.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter072(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox48.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter082(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox49.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter092(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox50.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter102(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox51.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter112(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox52.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter122(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox53.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter132(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox022.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter142(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox032.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter152(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox042.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter162(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox052.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter172(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox062.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter182(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox072.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter192(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox082.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter202(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox092.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter212(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox102.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter222(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox112.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter232(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox122.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter242(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox142.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter252(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox172.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter262(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox182.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules as NumericKeyPressFilter01. The point, minus and Enter checks all read
    ''' the sender's box.
    ''' </summary>
    Private Sub NumericKeyPressFilter272(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox192.KeyPress
        Dim Tr As Boolean = False
        If e.KeyChar = "." And CType(sender, TextBox).Text.Contains(".") = False Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Back) Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar("-") And CType(sender, TextBox).Text.Contains("-") = False And CType(sender, TextBox).SelectionStart = 0 Then e.KeyChar = e.KeyChar : Tr = True
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            If e.KeyChar = Convert.ToChar(Keys.Return) And CType(sender, TextBox).Text.Contains(Convert.ToChar(Keys.Return)) = False Then e.KeyChar = e.KeyChar : Tr = True : Exit Sub
        End If
        If Not IsNumeric(e.KeyChar) And Tr = False Then
            e.KeyChar = ""
        Else
            If e.KeyChar = Convert.ToChar(Keys.Return) Then e.KeyChar = ""
        End If
    End Sub

End Class
