Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms for the tests: all on one UI thread, with modal dialogs and
''' message boxes handled from a forms timer while they are open.
''' </summary>
Module FormsDriver

    Private ReadOnly work As New BlockingCollection(Of Action)
    Private uiThread As Thread

    ''' <summary>Runs body on the one UI thread and rethrows what it threw.</summary>
    Sub OnUi(body As Action)
        SyncLock work
            If uiThread Is Nothing Then
                uiThread = New Thread(Sub()
                                          For Each item In work.GetConsumingEnumerable()
                                              item()
                                          Next
                                      End Sub)
                uiThread.IsBackground = True
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Opens the modal page of type T under a menu item, runs act on it and closes it.</summary>
    Sub OnPage(Of T As Form)(item As MenuItem, act As Action(Of T))
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim seen As Boolean = False
        Using poll As New System.Windows.Forms.Timer()
            poll.Interval = 50
            AddHandler poll.Tick, Sub()
                                      Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                      If dialog Is Nothing Then Return
                                      poll.Stop()
                                      seen = True
                                      Try
                                          act(dialog)
                                      Catch ex As Exception
                                          failure = ExceptionDispatchInfo.Capture(ex)
                                      Finally
                                          dialog.Close()
                                      End Try
                                  End Sub
            poll.Start()
            item.PerformClick()
        End Using
        If failure IsNot Nothing Then failure.Throw()
        Assert.True(seen, GetType(T).Name & " was not shown")
    End Sub

    ''' <summary>
    ''' Runs act, closing each message box it shows; returns their texts as "caption: message".
    ''' </summary>
    Function MessagesFrom(act As Action) As List(Of String)
        Dim messages As New List(Of String)
        Using poll As New System.Windows.Forms.Timer()
            poll.Interval = 50
            AddHandler poll.Tick, Sub()
                                      For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                          Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                          messages.Add(box.Text & ": " & CStr(text.GetValue(box)))
                                          box.Close()
                                      Next
                                  End Sub
            poll.Start()
            act()
        End Using
        Return messages
    End Function

    ''' <summary>Starts the main window and opens a card of the forced type (list index) on the forced port.</summary>
    Function OpenMain(Optional cardType As Integer = 0, Optional comIndex As Integer = 0) As EvroLio.fclsMain
        Dim main As New EvroLio.fclsMain
        main.Show()
        main.lstboxComPorts.SelectedIndex = comIndex
        main.listboxForceWDogTypes.SelectedIndex = cardType
        main.mnuDevice_Open.PerformClick()
        Return main
    End Function

    ''' <summary>Closes the card and puts the main window away without ending the program.</summary>
    Sub Finish(main As EvroLio.fclsMain)
        main.mnuDevice_Close.PerformClick()
        main.Hide()
    End Sub

    ''' <summary>A control that the form keeps private, found by its name.</summary>
    Function Named(Of T As Control)(form As Form, name As String) As T
        Return DirectCast(form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Lets the UI thread handle its messages and timers for a while.</summary>
    Sub Pump(milliseconds As Integer)
        Dim clock = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < milliseconds
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Types text into a box and moves the focus on, as a user leaving the box does.</summary>
    Sub TypeAndLeave(box As TextBox, text As String, nextControl As Control)
        box.Focus()
        box.Text = text
        nextControl.Focus()
    End Sub

End Module
