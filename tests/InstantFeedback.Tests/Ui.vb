Imports System.Reflection
Imports System.Threading

' Runs every test's window work on one UI thread with its own message loop, as the program does,
' and answers the modal windows that the program opens.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui
    Private mInvoker As Control
    Private ReadOnly mErrors As New List(Of Exception)

    Public Sub Run(ByVal action As Action)
        If mInvoker Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim loopThread As New Thread(Sub()
                                             AddHandler Application.ThreadException, Sub(s, e) mErrors.Add(e.Exception)
                                             mInvoker = New Control
                                             Dim handle As IntPtr = mInvoker.Handle
                                             ready.Set()
                                             Application.Run()
                                         End Sub)
            loopThread.IsBackground = True
            loopThread.SetApartmentState(ApartmentState.STA)
            loopThread.Start()
            ready.WaitOne()
        End If
        mErrors.Clear()
        Dim result As IAsyncResult = mInvoker.BeginInvoke(action)
        Assert.True(result.AsyncWaitHandle.WaitOne(60000), "The window work did not finish within a minute.")
        mInvoker.EndInvoke(result)
        Assert.Empty(mErrors)
    End Sub

    ''' <summary>
    ''' Closes every window and starts the program as Sub Main does, with the data files as they are.
    ''' </summary>
    Public Sub StartProgram()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        AppResources.Start()
        AppResources.MainForm.Show()
    End Sub

    ''' <summary>
    ''' Runs answer on the first shown window that fits, a modal one included.
    ''' </summary>
    Public Sub WhenShown(ByVal fits As Func(Of Form, Boolean), ByVal answer As Action(Of Form))
        Dim poll As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler poll.Tick, Sub()
                                  Dim found As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso fits(f))
                                  If found IsNot Nothing Then
                                      poll.Dispose()
                                      answer(found)
                                  End If
                              End Sub
        poll.Start()
    End Sub

    Public Sub WhenShown(Of T As Form)(ByVal answer As Action(Of T))
        WhenShown(Function(f) TypeOf f Is T, Sub(f) answer(DirectCast(f, T)))
    End Sub

    ''' <summary>
    ''' Gives the next message box's text to read and closes it.
    ''' </summary>
    Public Sub WhenMessage(ByVal read As Action(Of String))
        WhenShown(Function(f) f.GetType().Name = "MessageBoxForm",
                  Sub(f)
                      read(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                      f.Close()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Types the file name into the next Save As dialog and presses Save.
    ''' </summary>
    Public Sub WhenSaveAs(ByVal fileName As String)
        WhenShown(Function(f) f.Text = "Save As",
                  Sub(f)
                      f.Controls.OfType(Of ComboBox).First(Function(c) c.Text = String.Empty).Text = fileName
                      f.Controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                  End Sub)
    End Sub

    ''' <summary>
    ''' Enters the text in the next input box and presses OK.
    ''' </summary>
    Public Sub WhenInput(ByVal text As String)
        WhenShown(Of cInputBox)(Sub(f)
                                    f.txtInput.Text = text
                                    f.cmdOK.PerformClick()
                                End Sub)
    End Sub

    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Last()
    End Function
End Module
