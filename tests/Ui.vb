''' <summary>
''' Runs the tests' window work on one thread, starts Main on a file made for the test, and
''' answers the program's file dialogs and message boxes as a user would.
''' </summary>
Friend Module Ui

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim thread As New Thread(Sub()
                                     For Each job In Work.GetConsumingEnumerable()
                                         job()
                                     Next
                                 End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Return thread
    End Function

    ''' <summary>Runs body on the window thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Runs body while each file dialog is answered with the next path and each message box is
    ''' closed; returns the texts of the message boxes.
    ''' </summary>
    Public Function Answering(ByVal paths As String(), ByVal body As Action) As List(Of String)
        Dim pending As New Queue(Of String)(paths)
        Dim messages As New List(Of String)
        Dim busy As Boolean = False
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       If busy Then Return
                                       busy = True
                                       Answer(pending, messages)
                                       busy = False
                                   End Sub
            timer.Start()
            body()
        End Using
        Return messages
    End Function

    Private Sub Answer(ByVal pending As Queue(Of String), ByVal messages As List(Of String))
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not window.Visible Then Continue For
            Select Case window.GetType().Name
                Case "MessageBoxForm"
                    messages.Add(CStr(Field(window, "msgbox_text")))
                    window.Close()
                Case "DialogForm"
                    Dim dialog As Object = Field(window, "owner")
                    CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = pending.Dequeue()
                    CType(Field(dialog, "openSaveButton"), Button).PerformClick()
            End Select
        Next
    End Sub

    Private Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        Do
            Dim found As FieldInfo = type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic)
            If found IsNot Nothing Then Return found.GetValue(target)
            type = type.BaseType
        Loop
    End Function

    ''' <summary>A file past the last offset Main reads, zero but for the given bytes.</summary>
    Public Function MakeFile(ByVal ParamArray bytes As KeyValuePair(Of Integer, Byte())()) As String
        Dim data(6156500) As Byte
        ' The lists of 12 and 13 show other bytes as 13, so the file starts on values they hold.
        data(6035048) = 12 : data(6040808) = 12 : data(5925324) = 12
        For Each pair In bytes
            pair.Value.CopyTo(data, pair.Key)
        Next
        Dim path As String = System.IO.Path.GetTempFileName()
        File.WriteAllBytes(path, data)
        Return path
    End Function

    Public Function At(ByVal offset As Integer, ByVal value As Single) As KeyValuePair(Of Integer, Byte())
        Return New KeyValuePair(Of Integer, Byte())(offset, BitConverter.GetBytes(value))
    End Function

    Public Function At(ByVal offset As Integer, ByVal value As Byte) As KeyValuePair(Of Integer, Byte())
        Return New KeyValuePair(Of Integer, Byte())(offset, {value})
    End Function

    ''' <summary>Shows Main, picking path in the dialog its Load opens.</summary>
    Public Function Start(ByVal path As String) As Main
        Dim window As New Main()
        Answering({path}, Sub() window.Show())
        Return window
    End Function

    Public Function Find(Of T As Control)(ByVal window As Form, ByVal name As String) As T
        Return CType(window.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Clicks the button or tool strip item of that name.</summary>
    Public Sub Click(ByVal window As Main, ByVal name As String)
        Dim found As Control() = window.Controls.Find(name, True)
        If found.Length > 0 Then
            window.tabControl1.SelectedTab = CType(found(0).Parent, TabPage)
            CType(found(0), Button).PerformClick()
        Else
            window.toolStrip1.Items.Find(name, True).Concat(window.toolStripButton4.DropDownItems.Find(name, False)).First().PerformClick()
        End If
    End Sub

    ''' <summary>The value boxes and lists, each with its text or selected index.</summary>
    Public Function Values(ByVal window As Main) As Dictionary(Of String, String)
        Dim shown As New Dictionary(Of String, String)
        For Each page As TabPage In window.tabControl1.TabPages
            For Each control As Control In page.Controls
                If TypeOf control Is ComboBox Then
                    shown(control.Name) = CType(control, ComboBox).SelectedIndex.ToString()
                ElseIf TypeOf control Is TextBox AndAlso control.Name Like "*TextBox#*" Then
                    shown(control.Name) = control.Text
                End If
            Next
        Next
        Return shown
    End Function

    ''' <summary>
    ''' Puts first, first + 1, ... into the value boxes and selects index in every list; returns
    ''' what they show then.
    ''' </summary>
    Public Function SetAll(ByVal window As Main, ByVal first As Integer, ByVal index As Integer) As Dictionary(Of String, String)
        For Each name As String In Values(window).Keys
            Dim control As Control = Find(Of Control)(window, name)
            If TypeOf control Is ComboBox Then
                CType(control, ComboBox).SelectedIndex = index
            Else
                control.Text = CStr(first)
                first += 1
            End If
        Next
        Return Values(window)
    End Function

    Public Function TempXml() As String
        Return System.IO.Path.Combine(System.IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
    End Function

End Module
