Option Strict Off
Option Explicit On
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Filters one keystroke for a numeric settings box before the character is inserted, so Text
    ''' in the checks below is the content before this key. The second symbol's check reads GetInputBox12
    ''' whichever box raised the event, so every filter shares that one box's state.
    ''' </summary>
    Private Sub NumericKeyFilter01(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox202.KeyPress
        ' Only the checks below set this. The final test uses it to spare keys that IsNumeric
        ' rejects.
        Dim allowed As Boolean = False
        ' A period is allowed only while the text already there has none, so no more
        ' than one can be entered.
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' Keys.Back converts to character 8, which is what the box receives on KeyPress for
        ' backspace. IsNumeric rejects it, so without this flag the user could not delete.
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        ' This symbol is accepted only at the start of a box that does not yet contain it. Otherwise,
        ' the key gets no allowance and is kept only if IsNumeric accepts it. And does not
        ' short-circuit, so the box text is read on every keystroke. Convert.ToChar throws unless
        ' the looked-up string is exactly one character, so each StringTable entry used here must
        ' be a single character.
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            ' This applies the shared-box rule (GetInputBox12) to the second symbol, and decides on the spot.
            ' An absent symbol is kept by the Exit Sub, and a present one falls through and is
            ' dropped. The outer test repeats the first half of this one, so only the Contains
            ' part decides. Contains is an ordinal, case-sensitive match.
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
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
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter02(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox212.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter03(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox222.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter04(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox232.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter05(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox252.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter06(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox262.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter07(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox272.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter08(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox282.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter09(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox292.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter10(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox302.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter11(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox312.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter12(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox322.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter13(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox332.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter14(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox342.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter15(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox352.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter16(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox362.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter17(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox372.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter18(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox382.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter19(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox392.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter20(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox402.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter21(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox412.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter22(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox422.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter23(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox432.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter24(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GetInputBox442.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter25(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox2.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter26(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox3.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rules and order as NumericKeyFilter01; only the second symbol reads GetInputBox12 whichever
    ''' box raised the event.
    ''' </summary>
    Private Sub NumericKeyFilter27(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles KeyFilteredBox4.KeyPress
        Dim allowed As Boolean = False
        If e.KeyChar = "." And Not CType(sender, TextBox).Text.Contains(".") Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(System.Windows.Forms.Keys.Back) Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948905)) And Not CType(sender, TextBox).Text.Contains(StringTable.ag(1772948905)) And CType(sender, TextBox).SelectionStart = 0 Then
            e.KeyChar = e.KeyChar
            allowed = True
        End If
        If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            If e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) And Not GetInputBox12().Text.Contains(StringTable.ag(1772948888)) Then
                e.KeyChar = e.KeyChar
                allowed = True
                Exit Sub
            End If
        End If
        If Not IsNumeric(e.KeyChar) And Not allowed Then
            e.KeyChar = ""
        ElseIf e.KeyChar = Convert.ToChar(StringTable.ag(1772948888)) Then
            e.KeyChar = ""
        End If
    End Sub

End Class
