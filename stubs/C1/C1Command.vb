' Stand-in for ComponentOne Command for WinForms (C1.Win.C1Command): C1DockingTab is a TabControl (ShowTabs False hides
' the tab headers, a page with TabVisible False leaves the headers), C1DockingTabPage a TabPage (Show or Visible True selects it), and
' C1Command/C1CommandHolder plain components; only the members the project uses.
Imports System.ComponentModel

Namespace C1.Win.C1Command

    Public Enum VisualStyle
        Custom
        System
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        Office2013
    End Enum

    Public Enum TabStyleEnum
        [Default]
        Classic
        VisualStudio
        VisualStudio2008
        Office2003
        Office2007
        Office2010
        VS2010
        WindowsXP
    End Enum

    Public Enum ButtonLayoutEnum
        [Default]
        ScrollNearButtons
    End Enum

    <Flags>
    Public Enum ButtonLookFlags
        Text = 1
        Image = 2
        TextAndImage = 3
    End Enum

    ''' <summary>A tab control; its pages are kept in order, also those whose tab is hidden.</summary>
    Public Class C1DockingTab
        Inherits TabControl
        Implements ISupportInitialize

        Private _showTabs As Boolean = True
        Private ReadOnly _pages As New List(Of C1DockingTabPage)
        Private _updating As Boolean
        Private _pendingIndex As Integer = -1

        Public Property VisualStyle As VisualStyle
        Public Property VisualStyleBase As VisualStyle
        Public Property TabsSpacing As Integer
        Public Property TabStyle As TabStyleEnum
        Public Property BorderStyle As BorderStyle
        Public Property TabAreaSpacing As Integer
        Public Property CanCloseTabs As Boolean
        Public Property SplitterWidth As Integer
        Public Property TabLayout As ButtonLayoutEnum
        Public Property TabLook As ButtonLookFlags = ButtonLookFlags.Text
        Public Property TabsCanFocus As Boolean = True
        Public Property CaptionText As String = ""

        Public Property Indent As Integer

        ''' <summary>False hides the tab headers: the pages fill the control and are switched by code.</summary>
        Public Property ShowTabs As Boolean
            Get
                Return _showTabs
            End Get
            Set(value As Boolean)
                _showTabs = value
                PerformLayout()
                For Each p As TabPage In TabPages
                    p.Bounds = DisplayRectangle
                Next
                Invalidate()
            End Set
        End Property

        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                If _showTabs Then Return MyBase.DisplayRectangle
                Return New Rectangle(0, 0, Width, Height)
            End Get
        End Property

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            If Not _showTabs Then
                For Each p As TabPage In TabPages
                    p.Bounds = DisplayRectangle
                Next
            End If
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If Not _showTabs Then
                For Each p As TabPage In TabPages
                    p.Bounds = DisplayRectangle
                Next
            End If
        End Sub

        ''' <summary>Index of the selected page among all pages (also those whose tab is hidden).</summary>
        Public Shadows Property SelectedIndex As Integer
            Get
                Dim p = TryCast(SelectedTab, C1DockingTabPage)
                If p Is Nothing Then Return MyBase.SelectedIndex
                Return _pages.IndexOf(p)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= _pages.Count Then
                    _pendingIndex = value
                    Return
                End If
                SelectPage(_pages(value))
            End Set
        End Property

        Friend Sub SelectPage(p As C1DockingTabPage)
            If Not TabPages.Contains(p) Then
                ' A page whose tab is hidden is shown without its tab until another page is chosen.
                InsertVisible(p)
            End If
            SelectedTab = p
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If _updating Then Return
            ' Pages shown through their hidden tab leave again when another page is chosen.
            For Each p In _pages
                If Not p.TabVisible AndAlso p IsNot SelectedTab AndAlso TabPages.Contains(p) Then
                    _updating = True
                    TabPages.Remove(p)
                    _updating = False
                End If
            Next
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnControlAdded(e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            Dim p = TryCast(e.Control, C1DockingTabPage)
            If p Is Nothing OrElse _updating Then Return
            If Not _pages.Contains(p) Then _pages.Add(p)
            If Not _showTabs Then p.Bounds = DisplayRectangle
            If Not p.TabVisible Then
                _updating = True
                TabPages.Remove(p)
                _updating = False
            End If
            If _pendingIndex >= 0 AndAlso _pendingIndex < _pages.Count Then
                Dim i = _pendingIndex
                _pendingIndex = -1
                SelectedIndex = i
            End If
        End Sub

        Protected Overrides Sub OnControlRemoved(e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            Dim p = TryCast(e.Control, C1DockingTabPage)
            If p IsNot Nothing AndAlso Not _updating Then _pages.Remove(p)
        End Sub

        Private Sub InsertVisible(p As C1DockingTabPage)
            Dim at = 0
            For Each q In _pages
                If q Is p Then Exit For
                If TabPages.Contains(q) Then at += 1
            Next
            _updating = True
            TabPages.Insert(at, p)
            If Not _showTabs Then p.Bounds = DisplayRectangle
            _updating = False
        End Sub

        Friend Sub TabVisibleChanged(p As C1DockingTabPage)
            If Not _pages.Contains(p) Then Return
            If p.TabVisible AndAlso Not TabPages.Contains(p) Then
                InsertVisible(p)
            ElseIf Not p.TabVisible AndAlso TabPages.Contains(p) Then
                Dim wasSelected = SelectedTab Is p
                _updating = True
                TabPages.Remove(p)
                _updating = False
                If wasSelected Then OnSelectedIndexChanged(EventArgs.Empty)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A page of a C1DockingTab.</summary>
    Public Class C1DockingTabPage
        Inherits TabPage

        Private _tabVisible As Boolean = True
        Private _owner As C1DockingTab

        Public Property CaptionText As String = ""
        Public Property TabBackColor As Color
        Public Property TabBackColorSelected As Color

        Protected Overrides Sub OnParentChanged(e As EventArgs)
            MyBase.OnParentChanged(e)
            Dim t = TryCast(Parent, C1DockingTab)
            If t IsNot Nothing Then _owner = t
        End Sub

        ''' <summary>False hides the page's tab; the page stays in its docking tab and can still be shown.</summary>
        Public Property TabVisible As Boolean
            Get
                Return _tabVisible
            End Get
            Set(value As Boolean)
                If _tabVisible = value Then Return
                _tabVisible = value
                If _owner IsNot Nothing Then _owner.TabVisibleChanged(Me)
            End Set
        End Property

        ''' <summary>True brings the page to the front of its docking tab (the code shows its pages so); False hides it.</summary>
        Public Shadows Property Visible As Boolean
            Get
                Return MyBase.Visible
            End Get
            Set(value As Boolean)
                If value Then
                    Show()
                Else
                    MyBase.Visible = False
                End If
            End Set
        End Property

        ''' <summary>Selects this page in its docking tab, on the thread that made the tab (the code calls it from a worker).</summary>
        Public Shadows Sub Show()
            If _owner IsNot Nothing AndAlso _owner.InvokeRequired Then
                _owner.Invoke(New MethodInvoker(AddressOf Show))
                Return
            End If
            MyBase.Show()
            If _owner IsNot Nothing Then _owner.SelectPage(Me)
        End Sub
    End Class

    Public Delegate Sub ClickEventHandler(sender As Object, e As ClickEventArgs)

    Public Class ClickEventArgs
        Inherits EventArgs

        Public Sub New(command As C1Command)
            Me.Command = command
        End Sub

        Public ReadOnly Property Command As C1Command
    End Class

    ''' <summary>A command (menu item).</summary>
    Public Class C1Command
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property ShortcutText As String = ""
        Public Property Image As Image

        Public Event Click As ClickEventHandler
    End Class

    Public Class C1CommandMenu
        Inherits C1Command
    End Class

    ''' <summary>Holds the commands of a form or control.</summary>
    Public Class C1CommandHolder
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Commands As New List(Of C1Command)
        Public Property Owner As Control
        Public Property VisualStyle As VisualStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
