' Stand-in for Word as the add-in's host: creates the Word application stand-in, loads the
' add-in as the VSTO runtime does, shows the ribbon the add-in describes, docks its task panes
' and offers Word's own New, Open, Save, Print, Close and window switch. The start program
' and the tests drive the same object; every call runs on one UI thread shared by all hosts
' of the process, so modal dialogs and message boxes can be answered while they are open.
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports DrateVel
Imports Microsoft.Office.Tools

Public Class WordHost
    Implements IDisposable

    Private Shared uiThread As Thread
    Private Shared marshal As Control
    ' Word runs once in a process, as the add-in's modules expect (they keep the application they
    ' first see): every host of the process starts the add-in on the same Word.
    Private Shared processWord As Microsoft.Office.Interop.Word.Application

    Private wordApp As Object
    Private addInValue As ThisAddIn
    Private panesValue As CustomTaskPaneCollection
    Private ribbonUi As RibbonHost
    Private window As HostWindow
    Private watcher As System.Windows.Forms.Timer
    Private ReadOnly handlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly handled As New HashSet(Of Form)
    ' Every dialog seen open, disposed on the UI thread at shutdown as Word's window would on
    ' exit, so none is left to a finalizer (Mono's WinForms lays a finalized owned form out).
    Private ReadOnly seen As New HashSet(Of Form)
    Private answers As DialogResult()
    Private answerIndex As Integer
    Private handlerFailure As ExceptionDispatchInfo
    Private ReadOnly closed As New ManualResetEvent(False)

    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Property Messages As New List(Of String)
    ''' <summary>Word's own commands that ran (idMso), after any repurposing callback let them.</summary>
    Public ReadOnly Property CommandsRun As New List(Of String)
    ''' <summary>How long a call may wait for an unanswered dialog before the host closes it.</summary>
    Public Property DialogTimeout As TimeSpan = TimeSpan.FromSeconds(60)

    Public ReadOnly Property Word As Object
        Get
            Return wordApp
        End Get
    End Property

    Public ReadOnly Property AddIn As ThisAddIn
        Get
            Return addInValue
        End Get
    End Property

    Public ReadOnly Property Ribbon As Object
        Get
            Return ribbonUi.RibbonObject
        End Get
    End Property

    Public ReadOnly Property ActiveTab As String
        Get
            Return OnUi(Function() ribbonUi.ActiveTab)
        End Get
    End Property

    ''' <summary>The add-in's task panes now shown, in the order they were added.</summary>
    Public ReadOnly Property Panes As List(Of CustomTaskPane)
        Get
            Return OnUi(Function() panesValue.Cast(Of CustomTaskPane)().Where(Function(p) p.Visible).ToList())
        End Get
    End Property

    ''' <summary>The active document as the host shows it.</summary>
    Public ReadOnly Property DocumentText As String
        Get
            Return OnUi(Function() window.DocumentView.Text)
        End Get
    End Property

    Public ReadOnly Property MainWindow As Form
        Get
            Return window
        End Get
    End Property

#Region "Start and shutdown"

    ''' <summary>Starts Word with the add-in loaded and a blank document, as Word starts.</summary>
    Public Sub Start()
        EnsureUiThread()
        OnUi(Sub()
                 watcher = New System.Windows.Forms.Timer With {.Interval = 50}
                 AddHandler watcher.Tick, AddressOf WatchForms
                 watcher.Start()
                 window = New HostWindow(Me)
                 AddHandler window.FormClosed, Sub() closed.Set()
                 window.Show()

                 If processWord Is Nothing Then processWord = New Microsoft.Office.Interop.Word.Application()
                 wordApp = processWord
                 Dim factory As New Microsoft.Office.Tools.Word.ApplicationFactory(wordApp)
                 addInValue = New ThisAddIn(factory, Nothing)
                 addInValue.RunInitialize()
                 panesValue = factory.CustomTaskPanes
                 AddHandler panesValue.Changed, Sub() window.DockPanes(panesValue)
                 addInValue.RunInitializeDataBindings()
                 addInValue.RunFinishInitialization()

                 Dim extensibility = addInValue.RequestRibbon()
                 ribbonUi = New RibbonHost(Me, extensibility, window.RibbonTabs)
                 If extensibility IsNot Nothing Then ribbonUi.Build(extensibility.GetCustomUI("Microsoft.Word.Document"))
                 wordApp.Documents.Add()
                 AfterAction()
             End Sub)
    End Sub

    Public Sub WaitForClose()
        closed.WaitOne()
    End Sub

    ''' <summary>Unloads the add-in and closes the window, as Word does on exit.</summary>
    Public Sub Shutdown()
        If window Is Nothing Then Exit Sub
        OnUi(Sub()
                 Try
                     If addInValue IsNot Nothing Then addInValue.RunShutdown()
                 Finally
                     processWord.UnloadAddIns()
                     watcher.Stop()
                     watcher.Dispose()
                     If Not window.IsDisposed Then window.Close()
                     window.Dispose()
                     For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                         f.Close()
                     Next
                     For Each f As Form In seen
                         If Not f.IsDisposed Then f.Dispose()
                     Next
                 End Try
             End Sub)
        window = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Shutdown()
    End Sub

#End Region

#Region "Ribbon"

    ''' <summary>Runs the control's onAction exactly as clicking it does.</summary>
    Public Sub Click(id As String)
        OnUi(Sub()
                 ribbonUi.Click(id)
                 AfterAction()
             End Sub)
    End Sub

    ''' <summary>Picks item <paramref name="index"/> of a gallery or drop-down.</summary>
    Public Sub ClickItem(id As String, index As Integer)
        OnUi(Sub()
                 ribbonUi.ClickItem(id, index)
                 AfterAction()
             End Sub)
    End Sub

    Public Function Label(id As String) As String
        Return OnUi(Function() ribbonUi.Find(id).Label)
    End Function

    Public Function Tooltip(id As String) As String
        Return OnUi(Function() ribbonUi.Find(id).Tooltip)
    End Function

    Public Function Image(id As String) As Image
        Return OnUi(Function() ribbonUi.Find(id).Image)
    End Function

    Public Function IsVisible(id As String) As Boolean
        Return OnUi(Function() ribbonUi.IsVisible(ribbonUi.Find(id)))
    End Function

    Public Function IsEnabled(id As String) As Boolean
        Return OnUi(Function() ribbonUi.Find(id).Enabled)
    End Function

    Public Function ItemLabels(id As String) As List(Of String)
        Return OnUi(Function() ribbonUi.ItemLabels(ribbonUi.Find(id)))
    End Function

    ''' <summary>Runs Word's command <paramref name="idMso"/>, through the add-in's callback where the ribbon repurposes it.</summary>
    Public Sub Command(idMso As String)
        OnUi(Sub()
                 ribbonUi.RunCommand(idMso)
                 AfterAction()
             End Sub)
    End Sub

#End Region

#Region "Word's own commands"

    Public Function NewDocument() As Object
        Command("FileNew")
        Return OnUi(Function() wordApp.ActiveDocument)
    End Function

    Public Function Open(path As String) As Object
        Return OnUi(Function()
                        Dim doc = wordApp.Documents.Open(path)
                        AfterAction()
                        Return doc
                    End Function)
    End Function

    Public Sub Save()
        Command("FileSave")
    End Sub

    Public Sub Print()
        Command("FilePrint")
    End Sub

    Public Sub CloseDocument()
        Command("FileClose")
    End Sub

    ''' <summary>Activates another open document's window, as Word's window switch does.</summary>
    Public Sub SwitchTo(doc As Object)
        OnUi(Sub()
                 doc.Activate()
                 AfterAction()
             End Sub)
    End Sub

    ''' <summary>What Word itself does for its commands; the host's stand-in of each is plain.</summary>
    Friend Sub RunBuiltIn(idMso As String)
        CommandsRun.Add(idMso)
        Select Case idMso
            Case "FileNew"
                wordApp.Documents.Add()
            Case "FileOpen"
                Using dialog As New OpenFileDialog()
                    If dialog.ShowDialog(window) = DialogResult.OK Then wordApp.Documents.Open(dialog.FileName)
                End Using
            Case "FileSave"
                Dim doc = wordApp.ActiveDocument
                If String.IsNullOrEmpty(doc.Path) Then
                    Using dialog As New SaveFileDialog()
                        If dialog.ShowDialog(window) = DialogResult.OK Then doc.SaveAs(dialog.FileName)
                    End Using
                Else
                    doc.Save()
                End If
            Case "FilePrint"
                wordApp.ActiveDocument.PrintOut()
            Case "FileClose"
                wordApp.ActiveDocument.Close()
            Case Else
                window.Status = "Word's command " & idMso & " ran."
        End Select
    End Sub

    Friend Function ActiveWindowOrNothing() As Object
        Try
            Return wordApp.ActiveWindow
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Friend Sub AfterAction()
        If window IsNot Nothing AndAlso Not window.IsDisposed Then window.ShowDocuments(wordApp)
    End Sub

#End Region

#Region "Dialogs and message boxes"

    ''' <summary>Runs <paramref name="action"/> on the next form of type TForm that opens, while it is open.</summary>
    Public Sub WhenShown(Of TForm As Form)(action As Action(Of TForm))
        SyncLock handlers
            handlers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(TForm), Sub(f) action(DirectCast(f, TForm))))
        End SyncLock
    End Sub

    ''' <summary>Answers every message box from now on with these answers in turn, the last one repeating.</summary>
    Public Sub AnswerMessages(ParamArray results As DialogResult())
        answers = results
        answerIndex = 0
    End Sub

    Private Sub WatchForms(sender As Object, e As EventArgs)
        Dim open As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
        handled.RemoveWhere(Function(f) Not open.Contains(f))
        seen.UnionWith(open)
        For Each f As Form In open
            If f Is window OrElse Not f.Visible OrElse handled.Contains(f) Then Continue For
            Dim text As String = MessageText(f)
            If text IsNot Nothing Then
                handled.Add(f)
                Messages.Add(text)
                If answers IsNot Nothing AndAlso answers.Length > 0 Then
                    f.DialogResult = answers(Math.Min(answerIndex, answers.Length - 1))
                    answerIndex += 1
                End If
                Continue For
            End If
            Dim handler As Action(Of Form) = Nothing
            SyncLock handlers
                Dim i As Integer = handlers.FindIndex(Function(h) h.Key.IsInstanceOfType(f))
                If i >= 0 Then
                    handler = handlers(i).Value
                    handlers.RemoveAt(i)
                End If
            End SyncLock
            If handler Is Nothing Then Continue For
            handled.Add(f)
            Try
                handler(f)
            Catch ex As Exception
                handlerFailure = ExceptionDispatchInfo.Capture(ex)
                f.Close()
            End Try
        Next
    End Sub

    ''' <summary>The text of a message box, or Nothing for any other form (under Mono a message box is an internal form).</summary>
    Private Shared Function MessageText(f As Form) As String
        If f.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return If(field Is Nothing, f.Text, CStr(field.GetValue(f)))
    End Function

    Private Function CloseDialogs() As String
        Dim names As New List(Of String)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If f IsNot window AndAlso f.Visible AndAlso f.Modal Then
                names.Add(f.GetType().Name & " """ & If(MessageText(f), f.Text) & """")
                f.DialogResult = DialogResult.Cancel
            End If
        Next
        Return String.Join(", ", names)
    End Function

#End Region

#Region "The UI thread"

    Private Shared Sub EnsureUiThread()
        If uiThread IsNot Nothing Then Exit Sub
        Dim ready As New ManualResetEvent(False)
        uiThread = New Thread(Sub()
                                  marshal = New Control()
                                  marshal.CreateControl()
                                  Dim handle = marshal.Handle
                                  ready.Set()
                                  Application.Run()
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        ready.WaitOne()
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopUiThread
    End Sub

    ' Before the process's domain goes, the windows left to the garbage collector are finalized
    ' while the display is still there, and the UI thread ends its message loop.
    Private Shared Sub StopUiThread(sender As Object, e As EventArgs)
        marshal.Invoke(New MethodInvoker(Sub()
                                               GC.Collect()
                                               GC.WaitForPendingFinalizers()
                                               Application.ExitThread()
                                           End Sub))
        uiThread.Join(5000)
    End Sub

    Public Sub OnUi(action As Action)
        OnUi(Function()
                 action()
                 Return True
             End Function)
    End Sub

    ''' <summary>Runs <paramref name="func"/> on the UI thread and hands back its result or its exception.</summary>
    Public Function OnUi(Of T)(func As Func(Of T)) As T
        If Not marshal.InvokeRequired Then Return func()
        Dim result As T
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEvent(False)
        handlerFailure = Nothing
        marshal.BeginInvoke(New MethodInvoker(Sub()
                                                  Try
                                                      result = func()
                                                  Catch ex As Exception
                                                      failure = ExceptionDispatchInfo.Capture(ex)
                                                  Finally
                                                      done.Set()
                                                  End Try
                                              End Sub))
        Dim left As String = Nothing
        If Not done.WaitOne(DialogTimeout) Then
            Do
                marshal.BeginInvoke(New MethodInvoker(Sub() left &= CloseDialogs()))
            Loop Until done.WaitOne(1000)
        End If
        If failure IsNot Nothing Then failure.Throw()
        If handlerFailure IsNot Nothing Then handlerFailure.Throw()
        If left IsNot Nothing Then Throw New TimeoutException("The host closed dialogs nobody answered: " & left)
        Return result
    End Function

#End Region
End Class
