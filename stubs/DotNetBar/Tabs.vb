' Stand-in for the DevComponents DotNetBar control library (commercial, not to be had here):
' tab controls, built on the Windows Forms TabControl with one TabPage a tab.
Namespace DevComponents.DotNetBar

    Public Class TabControl
        Inherits System.Windows.Forms.TabControl
        Implements ISupportInitialize

        Public Sub New()
            Tabs = New SubItemsCollection(Sub(item) Return)
        End Sub

        Public ReadOnly Property Tabs As SubItemsCollection
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabLayoutType As eTabLayoutType

        Private _selected As Integer

        ''' <summary>The tab shown: its attached panel is selected, once the tabs are there.</summary>
        Public Property SelectedTabIndex As Integer
            Get
                For i As Integer = 0 To Tabs.Count - 1
                    If CType(Tabs(i), TabItem).AttachedControl Is SelectedTab Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                _selected = value
                If value >= 0 AndAlso value < Tabs.Count Then SelectedTab = TryCast(CType(Tabs(value), TabItem).AttachedControl, TabPage)
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            CreateHandles(Me)
            SelectedTabIndex = _selected
        End Sub

        ''' <summary>Makes the controls of all panels now, as the real control holds its panels as
        ''' ordinary child controls: under Mono a grid made later, when its panel is first shown,
        ''' rebinds and loses the settings of its columns.</summary>
        Private Shared Sub CreateHandles(parent As Control)
            For Each child As Control In parent.Controls
                Dim handle As IntPtr = child.Handle
                CreateHandles(child)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A tab; its Text is the caption of its attached panel.</summary>
    Public Class TabItem
        Inherits BaseItem

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
        End Sub

        Public Property AttachedControl As Control

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If AttachedControl IsNot Nothing Then AttachedControl.Text = value
            End Set
        End Property
    End Class

    Public Class TabControlPanel
        Inherits TabPage
        Public Property TabItem As TabItem
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
    End Class

    Public Class SuperTabControl
        Inherits TabControl
        Public Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer
        Public Property TabVerticalSpacing As Integer
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public Property CloseBox As New BaseItem
        Public Property MenuBox As New BaseItem
    End Class

    Public Class SuperTabItem
        Inherits TabItem
    End Class

    Public Class SuperTabControlPanel
        Inherits TabControlPanel
    End Class

End Namespace
