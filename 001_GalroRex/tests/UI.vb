''' <summary>
''' The program's forms are default instances, which belong to the thread that made them, so
''' every test works them on one UI thread with its own message loop. A test starts a click on
''' that thread and, while the click waits in a modal dialog or message box, answers it from the
''' test's own thread; the modal loops keep serving Invoke.
''' </summary>
Friend Module OnUiThread
    Private ReadOnly Loop_ As Control = StartLoop()

    ''' <summary>The program's default form instances; use them on the UI thread only.</summary>
    Public ReadOnly Property Forms As GalroRex.My.MyProject.MyForms
        Get
            Return GalroRex.My.MyProject.Forms
        End Get
    End Property

    Private Function StartLoop() As Control
        Dim made As Control = Nothing
        Dim ready As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(Sub()
                                          made = New Control()
                                          made.CreateControl()
                                          ready.Set()
                                          Application.Run()
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        ready.WaitOne()
        Return made
    End Function

    ''' <summary>Runs f on the UI thread and returns its value.</summary>
    Public Function Ui(Of T)(f As Func(Of T)) As T
        Return CType(Loop_.Invoke(f), T)
    End Function

    ''' <summary>Runs a on the UI thread and waits for it; a message box on the way fails the test.</summary>
    Public Sub Run(a As Action)
        Wait(Start(a))
    End Sub

    ''' <summary>Begins a on the UI thread without waiting for it.</summary>
    Public Function Start(a As Action) As IAsyncResult
        Return Loop_.BeginInvoke(a)
    End Function

    ''' <summary>Waits for a started action; a message box left open fails the test.</summary>
    Public Sub Wait(started As IAsyncResult)
        If Not started.AsyncWaitHandle.WaitOne(30000) Then
            Throw New TimeoutException("Still busy; open: " & OpenForms())
        End If
        Loop_.EndInvoke(started)
    End Sub

    Private Function OpenForms() As String
        Return String.Join(", ", Ui(Function() Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name & "/" & MessageText(f)).ToArray()))
    End Function

    Private Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    ''' <summary>Waits for a form that satisfies the test to be shown, and returns it.</summary>
    Public Function WaitFor(test As Func(Of Form, Boolean)) As Form
        For i = 1 To 300
            Dim found = Ui(Function() Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Visible AndAlso test(f)))
            If found IsNot Nothing Then Return found
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("No such form was shown; open: " & OpenForms())
    End Function

    ''' <summary>Waits until check, run on the UI thread, holds.</summary>
    Public Sub WaitUntil(check As Func(Of Boolean))
        For i = 1 To 300
            If Ui(check) Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("The screen never got there; open: " & OpenForms())
    End Sub

    ''' <summary>Waits for a form of type T to be shown, and returns it.</summary>
    Public Function WaitFor(Of T As Form)() As T
        Return CType(WaitFor(Function(f) TypeOf f Is T), T)
    End Function

    ''' <summary>Waits for a message box, presses its button with that caption, and returns the message.</summary>
    Public Function Answer(button As String) As String
        Dim box = WaitFor(Function(f) f.GetType().Name = "MessageBoxForm")
        Return Ui(Function()
                      Dim text = MessageText(box)
                      box.Controls.OfType(Of Button).First(Function(b) b.Text = button).PerformClick()
                      Return text
                  End Function)
    End Function

    ''' <summary>Makes a row current and clicks (or double-clicks) the grid, as a person does.</summary>
    Public Sub ClickRow(grid As DataGridView, row As Integer, Optional twice As Boolean = False)
        grid.CurrentCell = grid.Rows(row).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index)
        Raise(grid, If(twice, "OnDoubleClick", "OnClick"), EventArgs.Empty)
    End Sub

    ''' <summary>Raises a control's event through its own On... method.</summary>
    Public Sub Raise(c As Control, name As String, e As EventArgs)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {e})
    End Sub

    ''' <summary>The texts of one column of a grid's rows.</summary>
    Public Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToArray()
    End Function

    ''' <summary>The texts of one column of the rows that a report viewer shows for one table.</summary>
    Public Function Viewed(viewer As Control, table As String, index As Integer) As String()
        Return Column(viewer.Controls.Find(table, True).Single().Controls.OfType(Of DataGridView)().Single(), index)
    End Function
End Module
