''' <summary>Key filters, unit conversions and the help window on Main.</summary>
<Collection("Window")>
Public Class FormTests

    ''' <summary>
    ''' Invokes the protected OnKeyPress through reflection so the form's KeyPress handlers run as
    ''' for a real keystroke. It returns the KeyChar they leave, and a refused key comes back as
    ''' ChrW(0).
    ''' </summary>
    Private Shared Function Typed(ByVal box As TextBox, ByVal key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        Return e.KeyChar
    End Function

    <Fact>
    Public Sub ValueBoxesKeepDigitsOneLeadingMinusAndOnePointAndRefuseLetters()
        Run(Sub()
                Using window As New Main()
                    For Each box As TextBox In {window.FirstGroupTextBox40, window.ThirdGroupTextBox14, window.TableOneTextBox88, window.FourthGroupTextBox10, window.SecondGroupTextBox0, window.TableThreeTextBox112, window.TableThreeTextBox148, window.LayoutTextBox56, window.FirstGroupTextBox16}
                        ' Other boxes already holding a minus and a point must not block this one.
                        ' When the box is one of these two, the next line empties it again.
                        window.LayoutTextBox56.Text = "-1.5"
                        window.FirstGroupTextBox16.Text = "-1.5"
                        box.Text = ""
                        Assert.Equal("5"c, Typed(box, "5"c))
                        Assert.Equal(ChrW(0), Typed(box, "a"c))
                        Assert.Equal("-"c, Typed(box, "-"c))
                        Assert.Equal("."c, Typed(box, "."c))
                        window.LayoutTextBox56.Text = ""
                        window.FirstGroupTextBox16.Text = ""
                        ' With the caret at position 3, the end of "1.5", a minus would not be
                        ' leading and a point would be the second one.
                        box.Text = "1.5"
                        box.SelectionStart = 3
                        Assert.Equal(ChrW(0), Typed(box, "-"c))
                        Assert.Equal(ChrW(0), Typed(box, "."c))
                    Next
                End Using
            End Sub)
    End Sub

    ''' <summary>
    ''' 10 inches times 0.0254 gives 0.254 m. A diameter of 18 is halved to 9, and 9 times 0.0254
    ''' gives 0.2286.
    ''' </summary>
    <Theory>
    <InlineData("InchesTextBox", "MetersTextBox", "10", "0.254")>
    <InlineData("DiameterTextBox", "RadiusTextBox", "18", "0.2286")>
    Public Sub ConversionsShowTheirResultAndRefuseText(ByVal entry As String, ByVal result As String, ByVal typed As String, ByVal shown As String)
        Run(Sub()
                Using window As New Main()
                    Dim entryBox As TextBox = Find(Of TextBox)(window, entry)
                    entryBox.Text = typed
                    Assert.Equal(shown, Find(Of TextBox)(window, result).Text)
                    entryBox.Text = ""
                    ' Emptying the entry clears the result rather than showing 0 or a message.
                    Assert.Equal("", Find(Of TextBox)(window, result).Text)
                    ' Setting Text raises the change handler, which shows one message for "x" and
                    ' empties the box again.
                    Dim messages = Answering({}, Sub() entryBox.Text = "x")
                    Assert.Equal({"s1772948546"}, messages)
                    Assert.Equal("", entryBox.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensCentredOverTheMainWindowWhereverItIs()
        Dim path As String = MakeFile()
        Run(Sub()
                Using window As Main = Start(path)
                    ' Two different positions show that the centring follows the window rather
                    ' than a fixed place.
                    For Each place As Point In {New Point(10, 10), New Point(200, 120)}
                        window.Location = place
                        window.toolStripButton5.PerformClick()
                        ' Single also checks that the second click left only one help window open.
                        Dim help As LoadHelpAtStartup = Application.OpenForms.OfType(Of LoadHelpAtStartup)().Single()
                        ' CInt rounds the halved sizes to the nearest integer, and an exact .5
                        ' goes to the even value.
                        Assert.Equal(New Point(CInt(place.X + window.Width / 2 - help.Width / 2), CInt(place.Y + window.Height / 2 - help.Height / 2)), help.Location)
                    Next
                    ' Closing it keeps it out of OpenForms for later tests.
                    Application.OpenForms.OfType(Of LoadHelpAtStartup)().Single().Close()
                End Using
            End Sub)
    End Sub

End Class
