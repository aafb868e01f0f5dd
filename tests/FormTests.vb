Imports System.Drawing
Imports System.Reflection

''' <summary>Key filters, unit conversions and the help window on Main.</summary>
<Collection("Window")>
Public Class FormTests

    Private Shared Function Typed(ByVal box As TextBox, ByVal key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {e})
        Return e.KeyChar
    End Function

    <Fact>
    Public Sub ValueBoxesKeepDigitsAndOneMinusAndRefuseLetters()
        Run(Sub()
                Using window As New Main()
                    For Each box As TextBox In {window.InputBox12, window.GetInputBox12}
                        Assert.Equal("5"c, Typed(box, "5"c))
                        Assert.Equal(ChrW(0), Typed(box, "a"c))
                        box.Text = "1"
                        Assert.Equal("-"c, Typed(box, "-"c))
                        box.Text = "-1"
                        Assert.Equal(ChrW(0), Typed(box, "-"c))
                    Next
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub InchesConvertToMetersAndRefuseText()
        Run(Sub()
                Using window As New Main()
                    window.ChangeWatchedBox1.Text = "10"
                    Assert.Equal("0.254", window.PlainBox4.Text)
                    window.ChangeWatchedBox1.Text = ""
                    Assert.Equal("", window.PlainBox4.Text)
                    Dim messages = Answering({}, Sub() window.ChangeWatchedBox1.Text = "x")
                    Assert.Equal({"s1772948546"}, messages)
                    Assert.Equal("", window.ChangeWatchedBox1.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub DiameterConvertsToRadiusAndRefusesText()
        Run(Sub()
                Using window As New Main()
                    window.ChangeWatchedBox2.Text = "18"
                    Assert.Equal("0.2286", window.PlainBox5.Text)
                    window.ChangeWatchedBox2.Text = ""
                    Assert.Equal("", window.PlainBox5.Text)
                    Dim messages = Answering({}, Sub() window.ChangeWatchedBox2.Text = "x")
                    Assert.Equal({"s1772948546"}, messages)
                    Assert.Equal("", window.ChangeWatchedBox2.Text)
                End Using
            End Sub)
    End Sub

    <Fact>
    Public Sub HelpOpensCentredOverTheMainWindowWhereverItIs()
        Dim path As String = MakeFile()
        Run(Sub()
                Using window As Main = Start(path)
                    For Each place As Point In {New Point(10, 10), New Point(200, 120)}
                        window.Location = place
                        window.toolStripButton5.PerformClick()
                        Dim help As LoadHelpAtStartup = Application.OpenForms.OfType(Of LoadHelpAtStartup)().Single()
                        Assert.Equal(New Point(CInt(place.X + window.Width / 2 - help.Width / 2), CInt(place.Y + window.Height / 2 - help.Height / 2)), help.Location)
                    Next
                    Application.OpenForms.OfType(Of LoadHelpAtStartup)().Single().Close()
                End Using
            End Sub)
    End Sub

End Class
