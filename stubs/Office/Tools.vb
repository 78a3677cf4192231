' Stand-in for the VSTO runtime (Microsoft.Office.Tools, Microsoft.Office.Tools.Word,
' Microsoft.VisualStudio.Tools.Applications.Runtime): the add-in base class, its factory and
' the custom task panes, holding what the add-in sets and nothing more. The host program
' creates the add-in through ApplicationFactory and runs its start-up as the runtime does.
Imports System.Windows.Forms

Namespace Microsoft.VisualStudio.Tools.Applications.Runtime
    <AttributeUsage(AttributeTargets.Class)>
    Public Class StartupObjectAttribute
        Inherits Attribute
        Public Sub New(index As Integer)
        End Sub
    End Class
End Namespace

Namespace Microsoft.Office.Tools
    Public Interface IDataHost
        ReadOnly Property IsCacheInitialized As Boolean
        Sub FillCachedData(owner As Object)
        Sub StartCaching(owner As Object, name As String)
        Sub StopCaching(owner As Object, name As String)
        Function IsCached(owner As Object, name As String) As Boolean
        Function NeedsFill(owner As Object, name As String) As Boolean
    End Interface

    Public MustInherit Class AddInBase
        Implements IDisposable
        Private ReadOnly hostFactory As Microsoft.Office.Tools.Word.ApplicationFactory
        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler

        Protected Sub New(factory As Microsoft.Office.Tools.Word.ApplicationFactory, serviceProvider As IServiceProvider, primaryCookie As String, identifier As String)
            hostFactory = factory
        End Sub

        Protected ReadOnly Property DataHost As IDataHost
            Get
                Return Nothing
            End Get
        End Property

        Protected Overridable Sub Initialize()
        End Sub
        Protected Overridable Sub FinishInitialization()
        End Sub
        Protected Overridable Sub InitializeDataBindings()
        End Sub
        Protected Overridable Function CreateRibbonExtensibilityObject() As Microsoft.Office.Core.IRibbonExtensibility
            Return Nothing
        End Function
        Protected Sub BeginInit()
        End Sub
        Protected Sub EndInit()
        End Sub
        Protected Overridable Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnShutdown()
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub
        Protected Function GetHostItem(Of T)(type As Type, name As String) As T
            ' The type and name arguments are ignored in this stub, and the factory's Word
            ' Application is returned whatever is asked for. The VSTO runtime instead looks the
            ' host item up by them.
            Return CType(CObj(hostFactory.HostApplication), T)
        End Function

        ' What the VSTO runtime calls on a loaded add-in, in its order.
        Public Sub RunInitialize()
            Initialize()
        End Sub
        Public Sub RunInitializeDataBindings()
            InitializeDataBindings()
        End Sub
        Public Sub RunFinishInitialization()
            FinishInitialization()
        End Sub
        Public Function RequestRibbon() As Microsoft.Office.Core.IRibbonExtensibility
            Return CreateRibbonExtensibilityObject()
        End Function
        Public Sub RunShutdown()
            OnShutdown()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class CustomTaskPane
        Implements IDisposable
        Public Event VisibleChanged As EventHandler
        Private visibleValue As Boolean
        Public Property Title As String
        Public Property Control As UserControl
        Public Property Window As Object
        Public Property Width As Integer = 300
        Public Property Height As Integer = 300
        Public Property DockPosition As Microsoft.Office.Core.MsoCTPDockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionRight
        Public Property DockPositionRestrict As Microsoft.Office.Core.MsoCTPDockPositionRestrict
        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(value As Boolean)
                visibleValue = value
                RaiseEvent VisibleChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class CustomTaskPaneCollection
        Implements IDisposable, IEnumerable
        Private ReadOnly panes As New List(Of CustomTaskPane)
        ' The host docks and undocks panes when they come and go.
        Public Event Changed As EventHandler

        Public Function Add(control As UserControl, title As String) As CustomTaskPane
            Return Add(control, title, Nothing)
        End Function
        Public Function Add(control As UserControl, title As String, window As Object) As CustomTaskPane
            ' A pane added without a window gets a fresh placeholder object here, where VSTO
            ' attaches it to Word's active window.
            If window Is Nothing Then window = New Object
            Dim pane As New CustomTaskPane With {.Control = control, .Title = title, .Window = window}
            AddHandler pane.VisibleChanged, Sub() RaiseEvent Changed(Me, EventArgs.Empty)
            panes.Add(pane)
            RaiseEvent Changed(Me, EventArgs.Empty)
            Return pane
        End Function
        Public Function Remove(pane As CustomTaskPane) As Boolean
            Dim removed = panes.Remove(pane)
            RaiseEvent Changed(Me, EventArgs.Empty)
            Return removed
        End Function
        Public ReadOnly Property Count As Integer
            Get
                Return panes.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(index As Integer) As CustomTaskPane
            Get
                Return panes(index)
            End Get
        End Property
        Public Sub BeginInit()
        End Sub
        Public Sub EndInit()
        End Sub
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return panes.ToArray().GetEnumerator()
        End Function
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class SmartTagCollection
        Implements IDisposable
        Public Sub BeginInit()
        End Sub
        Public Sub EndInit()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class
End Namespace

Namespace Microsoft.Office.Tools.Word
    Public Class ApplicationFactory
        Public ReadOnly Property HostApplication As Microsoft.Office.Interop.Word.Application
        Public Sub New(application As Microsoft.Office.Interop.Word.Application)
            HostApplication = application
        End Sub
        ' The host docks the panes of the collection it hands the add-in.
        Public ReadOnly Property CustomTaskPanes As Microsoft.Office.Tools.CustomTaskPaneCollection
        ''' <summary>
        ''' All arguments are ignored in this stub. Each call replaces the collection that
        ''' CustomTaskPanes returns with a new, empty one.
        ''' </summary>
        Public Function CreateCustomTaskPaneCollection(a As Object, b As Object, c As String, d As String, owner As Object) As Microsoft.Office.Tools.CustomTaskPaneCollection
            _CustomTaskPanes = New Microsoft.Office.Tools.CustomTaskPaneCollection()
            Return _CustomTaskPanes
        End Function
        Public Function CreateSmartTagCollection(a As Object, b As Object, c As String, d As String, owner As Object) As Microsoft.Office.Tools.SmartTagCollection
            Return New Microsoft.Office.Tools.SmartTagCollection()
        End Function
    End Class
End Namespace
