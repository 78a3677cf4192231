' Stand-in for Word's ribbon: builds WinForms controls from the add-in's customUI XML and calls
' the callbacks that the XML names on the add-in's ribbon object by name, as Office does
' (onLoad, get*, onAction; a <command idMso> repurposes Word's own command of that id).
Imports System.Reflection
Imports System.Xml.Linq
Imports Microsoft.Office.Core

''' <summary>One control of the ribbon, as the callbacks see it and as the host shows it.</summary>
Public Class RibbonControl
    Implements IRibbonControl

    Private ReadOnly host As WordHost
    Friend ReadOnly Element As XElement
    Friend ReadOnly Parent As RibbonControl
    Friend Item As ToolStripItem
    Friend Page As TabPage
    Friend Box As GroupBox

    Public Property Label As String
    Public Property Tooltip As String
    Public Property Image As Image
    Public Property Visible As Boolean = True
    Public Property Enabled As Boolean = True
    Public Property Pressed As Boolean

    Friend Sub New(host As WordHost, element As XElement, parent As RibbonControl, id As String)
        Me.host = host
        Me.Element = element
        Me.Parent = parent
        Me.Id = id
    End Sub

    Public ReadOnly Property Kind As String
        Get
            Return If(Element Is Nothing, "command", Element.Name.LocalName)
        End Get
    End Property

    Public ReadOnly Property Id As String Implements IRibbonControl.Id

    Public ReadOnly Property Tag As String Implements IRibbonControl.Tag
        Get
            Return If(Element Is Nothing, Nothing, CStr(Element.Attribute("tag")))
        End Get
    End Property

    Public ReadOnly Property Context As Object Implements IRibbonControl.Context
        Get
            Return host.ActiveWindowOrNothing()
        End Get
    End Property
End Class

Friend Class RibbonHost
    Implements IRibbonUI

    Private ReadOnly host As WordHost
    Private ReadOnly tabs As TabControl
    Private ReadOnly controls As New Dictionary(Of String, RibbonControl)
    Private ReadOnly ordered As New List(Of RibbonControl)
    Private ReadOnly commands As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private loadImage As String
    Public ReadOnly RibbonObject As Object
    Public Property ActiveTab As String

    Public Sub New(host As WordHost, ribbonObject As Object, tabs As TabControl)
        Me.host = host
        Me.RibbonObject = ribbonObject
        Me.tabs = tabs
    End Sub

#Region "Building"

    Public Sub Build(xml As String)
        If String.IsNullOrEmpty(xml) Then Exit Sub
        Dim root As XElement = XElement.Parse(xml)
        Dim ns As XNamespace = root.Name.Namespace
        loadImage = CStr(root.Attribute("loadImage"))
        For Each cmd As XElement In root.Descendants(ns + "command")
            If cmd.Attribute("onAction") IsNot Nothing Then commands(CStr(cmd.Attribute("idMso"))) = CStr(cmd.Attribute("onAction"))
        Next
        ' A tab given by idMso gets a new page of its own here, holding only the add-in's groups,
        ' whereas Office adds those groups to its built-in tab of that id.
        For Each tabElement As XElement In root.Descendants(ns + "tab")
            Dim tab = Register(tabElement, Nothing)
            Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
            tab.Page = New TabPage() With {.Tag = tab}
            tab.Page.Controls.Add(flow)
            For Each groupElement As XElement In tabElement.Elements(ns + "group")
                Dim group = Register(groupElement, tab)
                Dim strip As New ToolStrip With {.Dock = DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .LayoutStyle = ToolStripLayoutStyle.Flow}
                group.Box = New GroupBox()
                group.Box.Controls.Add(strip)
                flow.Controls.Add(group.Box)
                For Each child As XElement In groupElement.Elements()
                    AddControl(child, strip.Items, group, False)
                Next
            Next
        Next
        Dim onLoad As String = CStr(root.Attribute("onLoad"))
        If onLoad IsNot Nothing Then Callback(onLoad, True, Me)
        Invalidate()
    End Sub

    Private Function Register(element As XElement, parent As RibbonControl) As RibbonControl
        Dim id As String = If(CStr(element.Attribute("id")), If(CStr(element.Attribute("idQ")), CStr(element.Attribute("idMso"))))
        Dim control As New RibbonControl(host, element, parent, id)
        If id IsNot Nothing Then controls(id) = control
        ordered.Add(control)
        Return control
    End Function

    Private Sub AddControl(element As XElement, items As ToolStripItemCollection, parent As RibbonControl, inMenu As Boolean)
        ' Element kinds not named below, such as editBox, make no control in this stub, whereas
        ' Office shows them.
        Select Case element.Name.LocalName
            Case "box", "buttonGroup"
                For Each child As XElement In element.Elements()
                    AddControl(child, items, parent, inMenu)
                Next
            Case "separator", "menuSeparator"
                items.Add(New ToolStripSeparator())
            Case "button", "toggleButton", "checkBox", "labelControl"
                Dim control = Register(element, parent)
                If inMenu Then
                    control.Item = New ToolStripMenuItem()
                ElseIf element.Name.LocalName = "labelControl" Then
                    control.Item = New ToolStripLabel()
                Else
                    control.Item = New ToolStripButton()
                End If
                AddHandler control.Item.Click, Sub() UserAction(Sub() Click(control))
                items.Add(control.Item)
            ' A comboBox is built here as a drop-down whose item pick calls onAction, whereas
            ' Office calls a comboBox's onChange with the text entered.
            Case "menu", "dynamicMenu", "gallery", "dropDown", "comboBox", "splitButton"
                Dim control = Register(element, parent)
                Dim dropDown As ToolStripDropDownItem
                If inMenu Then
                    dropDown = New ToolStripMenuItem()
                ElseIf element.Name.LocalName = "splitButton" Then
                    dropDown = New ToolStripSplitButton()
                Else
                    dropDown = New ToolStripDropDownButton()
                End If
                control.Item = dropDown
                items.Add(dropDown)
                Select Case element.Name.LocalName
                    Case "splitButton"
                        For Each child As XElement In element.Elements()
                            If child.Name.LocalName = "menu" Then
                                For Each entry As XElement In child.Elements()
                                    AddControl(entry, dropDown.DropDownItems, control, True)
                                Next
                            Else
                                Dim main = Register(child, control)
                                If TypeOf dropDown Is ToolStripSplitButton Then
                                    AddHandler DirectCast(dropDown, ToolStripSplitButton).ButtonClick, Sub() UserAction(Sub() Click(main))
                                End If
                            End If
                        Next
                    Case "menu"
                        For Each child As XElement In element.Elements()
                            AddControl(child, dropDown.DropDownItems, control, True)
                        Next
                    Case "dynamicMenu"
                        dropDown.DropDownItems.Add(New ToolStripMenuItem("..."))
                        ' getContent runs at every opening here, whereas Office keeps a dynamic
                        ' menu's content until the control is invalidated.
                        AddHandler dropDown.DropDownOpening, Sub() UserAction(Sub() FillDynamicMenu(control))
                    Case Else
                        dropDown.DropDownItems.Add(New ToolStripMenuItem("..."))
                        AddHandler dropDown.DropDownOpening, Sub() UserAction(Sub() FillItems(control))
                End Select
        End Select
    End Sub

    Private Sub FillDynamicMenu(control As RibbonControl)
        Dim dropDown = DirectCast(control.Item, ToolStripDropDownItem)
        dropDown.DropDownItems.Clear()
        Dim content As String = CStr(Callback(Attr(control, "getContent"), False, control))
        If String.IsNullOrEmpty(content) Then Exit Sub
        For Each child As XElement In XElement.Parse(content).Elements()
            AddControl(child, dropDown.DropDownItems, control, True)
        Next
        For Each c In ordered.Where(Function(x) x.Parent Is control)
            Refresh(c)
        Next
    End Sub

    Private Sub FillItems(control As RibbonControl)
        Dim dropDown = DirectCast(control.Item, ToolStripDropDownItem)
        dropDown.DropDownItems.Clear()
        Dim labels = ItemLabels(control)
        For i As Integer = 0 To labels.Count - 1
            Dim index As Integer = i
            Dim entry As New ToolStripMenuItem(labels(i), ItemImage(control, i))
            AddHandler entry.Click, Sub() UserAction(Sub() ClickItem(control, index))
            dropDown.DropDownItems.Add(entry)
        Next
    End Sub

    ''' <summary>Runs a user's action from the window; a failure shows as Word shows an add-in error.</summary>
    Private Sub UserAction(action As Action)
        Try
            action()
            host.AfterAction()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Add-in error")
        End Try
    End Sub

#End Region

#Region "Callbacks"

    Private Shared Function Attr(control As RibbonControl, name As String) As String
        Return If(control.Element Is Nothing, Nothing, CStr(control.Element.Attribute(name)))
    End Function

    ''' <summary>Calls the ribbon object's method by name, matching its parameter count, as Office does through IDispatch.</summary>
    Private Function Callback(name As String, isAction As Boolean, ParamArray args As Object()) As Object
        If name Is Nothing OrElse RibbonObject Is Nothing Then Return Nothing
        Dim method As MethodInfo = RibbonObject.GetType().GetMethods(BindingFlags.Public Or BindingFlags.Instance).
            FirstOrDefault(Function(m) String.Equals(m.Name, name, StringComparison.OrdinalIgnoreCase) AndAlso m.GetParameters().Length = args.Length)
        If method Is Nothing Then
            ' A missing action callback, and an action callback's exception below, surface as
            ' errors here, whereas Office by default ignores both and reports them only when
            ' showing add-in user interface errors is turned on.
            If isAction Then Throw New MissingMethodException(RibbonObject.GetType().Name, name)
            Return Nothing
        End If
        Try
            Return method.Invoke(RibbonObject, args)
        Catch ex As TargetInvocationException
            If isAction Then ExceptionServicesRethrow(ex.InnerException)
            Return Nothing
        End Try
    End Function

    Private Shared Sub ExceptionServicesRethrow(ex As Exception)
        Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex).Throw()
    End Sub

    ''' <summary>A property given in the XML, or else the value its get* callback returns.</summary>
    Private Function Ask(control As RibbonControl, attribute As String, getter As String, ParamArray extra As Object()) As Object
        Dim fixedValue As String = If(attribute Is Nothing, Nothing, Attr(control, attribute))
        If fixedValue IsNot Nothing Then Return fixedValue
        Dim args As New List(Of Object) From {control}
        args.AddRange(extra)
        Return Callback(Attr(control, getter), False, args.ToArray())
    End Function

    Private Shared Function AsBoolean(value As Object, fallback As Boolean) As Boolean
        If value Is Nothing Then Return fallback
        If TypeOf value Is Boolean Then Return CBool(value)
        Select Case CStr(value).Trim().ToLowerInvariant()
            Case "true", "1" : Return True
            Case "false", "0" : Return False
            Case Else : Return fallback
        End Select
    End Function

    Private Function AskImage(control As RibbonControl, ParamArray extra As Object()) As Image
        Dim value As Object = Nothing
        ' imageMso is not read here, so a control shows no image unless image or getImage supplies
        ' one, whereas Office shows its built-in icon.
        Dim imageName As String = Attr(control, "image")
        If extra.Length = 0 AndAlso imageName IsNot Nothing Then
            value = Callback(loadImage, False, imageName)
        ElseIf extra.Length = 0 Then
            value = Callback(Attr(control, "getImage"), False, control)
        Else
            value = Callback(Attr(control, "getItemImage"), False, control, extra(0))
        End If
        Return TryCast(value, Image)
    End Function

    ''' <summary>Asks every property of the control again and shows the answers.</summary>
    Private Sub Refresh(control As RibbonControl)
        If control.Element Is Nothing Then Exit Sub
        control.Label = CStr(Ask(control, "label", "getLabel"))
        If control.Label Is Nothing Then control.Label = If(CStr(control.Element.Attribute("idMso")), control.Id)
        ' The host shows one tooltip text, supertip first and else screentip, whereas Office shows
        ' the screentip as the title and the supertip below it.
        control.Tooltip = CStr(Ask(control, "supertip", "getSupertip"))
        If String.IsNullOrEmpty(control.Tooltip) Then control.Tooltip = CStr(Ask(control, "screentip", "getScreentip"))
        control.Visible = AsBoolean(Ask(control, "visible", "getVisible"), True)
        control.Enabled = AsBoolean(Ask(control, "enabled", "getEnabled"), True)
        control.Pressed = AsBoolean(Ask(control, Nothing, "getPressed"), control.Pressed)
        control.Image = AskImage(control)
        Dim showLabel As Boolean = AsBoolean(Ask(control, "showLabel", "getShowLabel"), True)
        Dim showImage As Boolean = AsBoolean(Ask(control, "showImage", "getShowImage"), True)
        Dim size As String = CStr(Ask(control, "size", "getSize"))
        Dim large As Boolean = size IsNot Nothing AndAlso (size.Equals("large", StringComparison.OrdinalIgnoreCase) OrElse size = "1")

        If control.Page IsNot Nothing Then
            control.Page.Text = control.Label
        ElseIf control.Box IsNot Nothing Then
            control.Box.Text = control.Label
            control.Box.Visible = control.Visible
        ElseIf control.Item IsNot Nothing Then
            Dim item = control.Item
            item.Text = control.Label
            item.ToolTipText = control.Tooltip
            item.Image = If(showImage, control.Image, Nothing)
            item.DisplayStyle = If(showLabel OrElse item.Image Is Nothing, ToolStripItemDisplayStyle.ImageAndText, ToolStripItemDisplayStyle.Image)
            item.TextImageRelation = If(large, TextImageRelation.ImageAboveText, TextImageRelation.ImageBeforeText)
            item.Available = control.Visible
            item.Enabled = control.Enabled
            If TypeOf item Is ToolStripButton Then DirectCast(item, ToolStripButton).Checked = control.Pressed
            If TypeOf item Is ToolStripMenuItem Then DirectCast(item, ToolStripMenuItem).Checked = control.Pressed
        End If
    End Sub

    ''' <summary>Sizes each group for about five rows of its visible controls.</summary>
    Private Sub SizeGroups()
        For Each group In ordered.Where(Function(c) c.Box IsNot Nothing)
            Dim strip = DirectCast(group.Box.Controls(0), ToolStrip)
            Dim shown As Integer = strip.Items.Cast(Of ToolStripItem)().Count(Function(i) i.Available)
            group.Box.Size = New Size(Math.Min(170 * Math.Max(1, CInt(Math.Ceiling(shown / 5))), 1100), 180)
        Next
    End Sub

    Private Sub ShowTabs()
        SizeGroups()
        Dim pages = ordered.Where(Function(c) c.Page IsNot Nothing AndAlso c.Visible).Select(Function(c) c.Page).ToArray()
        If tabs.TabPages.Cast(Of TabPage)().SequenceEqual(pages) Then Exit Sub
        tabs.TabPages.Clear()
        tabs.TabPages.AddRange(pages)
    End Sub

    Public Sub Invalidate() Implements IRibbonUI.Invalidate
        ' Every control is asked again at once here, whereas Office only marks controls and calls
        ' their get* callbacks when they are next shown.
        For Each control In ordered.ToArray()
            Refresh(control)
        Next
        ShowTabs()
    End Sub

    Public Sub InvalidateControl(controlID As String) Implements IRibbonUI.InvalidateControl
        Dim control As RibbonControl = Nothing
        If controls.TryGetValue(controlID, control) Then Refresh(control)
        ShowTabs()
    End Sub

    Public Sub ActivateTab(controlID As String) Implements IRibbonUI.ActivateTab
        ActiveTab = controlID
        Dim control As RibbonControl = Nothing
        If controls.TryGetValue(controlID, control) AndAlso control.Page IsNot Nothing AndAlso tabs.TabPages.Contains(control.Page) Then
            tabs.SelectedTab = control.Page
        End If
    End Sub

#End Region

#Region "Using the controls"

    Public Function Find(id As String) As RibbonControl
        Dim control As RibbonControl = Nothing
        If Not controls.TryGetValue(id, control) Then Throw New ArgumentException("The ribbon has no control " & id)
        Return control
    End Function

    Public Function IsVisible(control As RibbonControl) As Boolean
        Do While control IsNot Nothing
            If Not control.Visible Then Return False
            control = control.Parent
        Loop
        Return True
    End Function

    Public Sub Click(id As String)
        Click(Find(id))
    End Sub

    Private Sub Click(control As RibbonControl)
        If Not IsVisible(control) OrElse Not control.Enabled Then
            Throw New InvalidOperationException("The control " & control.Id & " is hidden or disabled.")
        End If
        Dim onAction As String = Attr(control, "onAction")
        Select Case control.Kind
            Case "toggleButton", "checkBox"
                control.Pressed = Not control.Pressed
                Callback(onAction, True, control, control.Pressed)
                Refresh(control)
            Case "splitButton"
                Dim main = ordered.FirstOrDefault(Function(c) c.Parent Is control AndAlso c.Item Is Nothing)
                If main IsNot Nothing Then Click(main)
            Case Else
                If onAction IsNot Nothing Then
                    Callback(onAction, True, control)
                ElseIf Attr(control, "idMso") IsNot Nothing Then
                    RunCommand(Attr(control, "idMso"))
                End If
        End Select
    End Sub

    Public Function ItemLabels(control As RibbonControl) As List(Of String)
        Dim labels As New List(Of String)
        For Each item As XElement In control.Element.Elements().Where(Function(e) e.Name.LocalName = "item")
            labels.Add(If(CStr(item.Attribute("label")), CStr(item.Attribute("id"))))
        Next
        Dim count As Object = Callback(Attr(control, "getItemCount"), False, control)
        For i As Integer = 0 To If(count Is Nothing, 0, CInt(count)) - 1
            labels.Add(CStr(Callback(Attr(control, "getItemLabel"), False, control, i)))
        Next
        Return labels
    End Function

    Private Function ItemImage(control As RibbonControl, index As Integer) As Image
        If Attr(control, "getItemImage") Is Nothing Then Return Nothing
        Return AskImage(control, index)
    End Function

    Public Sub ClickItem(id As String, index As Integer)
        ClickItem(Find(id), index)
    End Sub

    Private Sub ClickItem(control As RibbonControl, index As Integer)
        If Not IsVisible(control) OrElse Not control.Enabled Then
            Throw New InvalidOperationException("The control " & control.Id & " is hidden or disabled.")
        End If
        Dim fixedItems = control.Element.Elements().Where(Function(e) e.Name.LocalName = "item").ToList()
        Dim selectedId As String
        If index < fixedItems.Count Then
            selectedId = CStr(fixedItems(index).Attribute("id"))
        Else
            selectedId = CStr(Callback(Attr(control, "getItemID"), False, control, index - fixedItems.Count))
        End If
        Callback(Attr(control, "onAction"), True, control, selectedId, index)
    End Sub

    ''' <summary>Word's command idMso: the add-in's repurposing callback first (cancelDefault comes in True), then Word's own unless cancelled.</summary>
    Public Sub RunCommand(idMso As String)
        Dim onAction As String = Nothing
        If commands.TryGetValue(idMso, onAction) Then
            Dim args As Object() = {New RibbonControl(host, Nothing, Nothing, idMso), True}
            Callback(onAction, True, args)
            If CBool(args(1)) Then Exit Sub
        End If
        host.RunBuiltIn(idMso)
    End Sub

    Public ReadOnly Property RepurposedCommands As IEnumerable(Of String)
        Get
            Return commands.Keys
        End Get
    End Property

#End Region
End Class
