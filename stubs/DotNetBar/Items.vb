' Stand-in for the DevComponents DotNetBar control library (commercial, not to be had here):
' bars, menu items and tiles, each item built on the Windows Forms tool strip item that does
' the same work.
Imports System.Collections.ObjectModel

Namespace DevComponents.DotNetBar

    ''' <summary>The items of a bar or the sub-items of an item; each added item is put on screen
    ''' through the owner's hook.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)

        Private ReadOnly _added As Action(Of BaseItem)

        Public Sub New(added As Action(Of BaseItem))
            _added = added
        End Sub

        Public Sub AddRange(items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            _added(item)
        End Sub
    End Class

    Public Class BaseItem
        Inherits Component

        Public Event Click As EventHandler

        Protected ReadOnly Tool As ToolStripItem
        Private ReadOnly _separator As New ToolStripSeparator With {.Visible = False}
        Private _visible As Boolean = True

        Public Sub New()
            Me.New(New ToolStripMenuItem)
        End Sub

        Protected Sub New(tool As ToolStripItem)
            Me.Tool = tool
            SubItems = New SubItemsCollection(AddressOf SubItemAdded)
            AddHandler tool.Click, Sub(s, e) RaiseClick()
        End Sub

        Public ReadOnly Property SubItems As SubItemsCollection
        Public Property Name As String
        Public Property GlobalItem As Boolean
        Public Property AutoExpandOnClick As Boolean
        ''' <summary>
        ''' ShowSubItems is only stored here, so sub-items still drop down when it is False, while
        ''' DotNetBar shows no sub-items for the item in that case.
        ''' </summary>
        Public Property ShowSubItems As Boolean = True

        Public Overridable Property Text As String
            Get
                Return Tool.Text
            End Get
            Set(value As String)
                Tool.Text = value
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Tool.Visible = value
            End Set
        End Property

        Public Property Image As Image
            Get
                Return Tool.Image
            End Get
            Set(value As Image)
                Tool.Image = value
            End Set
        End Property

        Public Property Tooltip As String
            Get
                Return Tool.ToolTipText
            End Get
            Set(value As String)
                Tool.ToolTipText = value
            End Set
        End Property

        Public Property AccessibleName As String
            Get
                Return Tool.AccessibleName
            End Get
            Set(value As String)
                Tool.AccessibleName = value
            End Set
        End Property

        ''' <summary>A line before the item separates it from the ones before.</summary>
        Public Property BeginGroup As Boolean
            Get
                Return _separator.Visible
            End Get
            Set(value As Boolean)
                _separator.Visible = value
            End Set
        End Property

        ''' <summary>Clicks the item as the user does.</summary>
        Public Overridable Sub RaiseClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Puts the item on the tool strip item list of its container.</summary>
        Friend Overridable Sub AttachTo(items As ToolStripItemCollection)
            items.Add(_separator)
            items.Add(Tool)
        End Sub

        Protected Overridable Sub SubItemAdded(item As BaseItem)
            Dim menu As ToolStripDropDownItem = TryCast(Tool, ToolStripDropDownItem)
            If menu IsNot Nothing Then item.AttachTo(menu.DropDownItems)
        End Sub
    End Class

    Public Class PopupOpenEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub DotNetBarPopupEventHandler(sender As Object, e As PopupOpenEventArgs)

    Public Class ButtonItem
        Inherits BaseItem

        Public Event CheckedChanged As EventHandler
        Public Event PopupOpen As DotNetBarPopupEventHandler

        Public Sub New()
            AddHandler Menu.DropDownOpening, Sub(s, e) RaiseEvent PopupOpen(Me, New PopupOpenEventArgs)
        End Sub

        Private ReadOnly Property Menu As ToolStripMenuItem
            Get
                Return CType(Tool, ToolStripMenuItem)
            End Get
        End Property

        Public Property AutoCheckOnClick As Boolean
        ''' <summary>
        ''' ButtonStyle is only stored here, while DotNetBar uses it to choose whether the button
        ''' shows its image, its text or both.
        ''' </summary>
        Public Property ButtonStyle As eButtonStyle

        Public Property Checked As Boolean
            Get
                Return Menu.Checked
            End Get
            Set(value As Boolean)
                If value = Menu.Checked Then Return
                Menu.Checked = value
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Overrides Sub RaiseClick()
            If AutoCheckOnClick Then Checked = Not Checked
            MyBase.RaiseClick()
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New ToolStripLabel)
        End Sub

        ''' <summary>
        ''' The border and padding settings are only stored here, while DotNetBar draws the label's
        ''' border line and padding from them.
        ''' </summary>
        Public Property BorderSide As eBorderSide
        Public Property BorderType As eBorderType
        Public Property PaddingBottom As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingTop As Integer
        Public Property SingleLineColor As Color

        Public Property BackColor As Color
            Get
                Return Tool.BackColor
            End Get
            Set(value As Color)
                Tool.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Tool.ForeColor
            End Get
            Set(value As Color)
                Tool.ForeColor = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Tool.Width
            End Get
            Set(value As Integer)
                Tool.AutoSize = False
                Tool.Width = value
            End Set
        End Property
    End Class

    Public Class TextBoxItem
        Inherits BaseItem

        Public Event TextChanged As EventHandler
        Public Event KeyPress As KeyPressEventHandler

        Public Sub New()
            MyBase.New(New ToolStripTextBox)
            AddHandler Box.TextChanged, Sub(s, e) RaiseEvent TextChanged(Me, e)
            AddHandler Box.KeyPress, Sub(s, e) RaiseEvent KeyPress(Me, e)
        End Sub

        Private ReadOnly Property Box As ToolStripTextBox
            Get
                Return CType(Tool, ToolStripTextBox)
            End Get
        End Property

        Public Property WatermarkColor As Color

        Public Property PasswordChar As Char
            Get
                Return Box.TextBox.PasswordChar
            End Get
            Set(value As Char)
                Box.TextBox.PasswordChar = value
            End Set
        End Property

        Public Property TextAlign As HorizontalAlignment
            Get
                Return Box.TextBoxTextAlign
            End Get
            Set(value As HorizontalAlignment)
                Box.TextBoxTextAlign = value
            End Set
        End Property

        Public Property TextBoxWidth As Integer
            Get
                Return Box.Width
            End Get
            Set(value As Integer)
                Box.Width = value
            End Set
        End Property
    End Class

    ''' <summary>Groups items; they stand inline in the container that holds it.</summary>
    Public Class ItemContainer
        Inherits BaseItem

        Private _host As ToolStripItemCollection

        Public Property BackgroundStyle As New ElementStyle
        Public Property TitleStyle As New ElementStyle
        Public Property MultiLine As Boolean

        Friend Overrides Sub AttachTo(items As ToolStripItemCollection)
            _host = items
            For Each item As BaseItem In SubItems
                item.AttachTo(items)
            Next
        End Sub

        Protected Overrides Sub SubItemAdded(item As BaseItem)
            If _host IsNot Nothing Then item.AttachTo(_host)
        End Sub
    End Class

    ''' <summary>A bar of items: a menu bar, a tool bar or a status bar.</summary>
    Public Class Bar
        Inherits Control
        Implements ISupportInitialize

        Protected ReadOnly Strip As New MenuStrip With {.Dock = DockStyle.Fill}

        Public Sub New()
            Items = New SubItemsCollection(Sub(item) item.AttachTo(Strip.Items))
            Controls.Add(Strip)
        End Sub

        Public ReadOnly Property Items As SubItemsCollection
        Public Property AntiAlias As Boolean
        ''' <summary>
        ''' BarType, Stretch, DockSide, ItemSpacing and Style are only stored, and the stub puts the
        ''' items on a menu strip that fills the bar whatever they hold, while DotNetBar arranges
        ''' and draws the bar by these settings.
        ''' </summary>
        Public Property BarType As eBarType
        Public Property ItemSpacing As Integer
        Public Property Stretch As Boolean
        Public Property Style As eDotNetBarStyle
        Public Property DockSide As eDockSide

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A bar that pages a BindingSource with the items it is handed.</summary>
    Public Class BindingNavigatorEx
        Inherits Bar

        Private _source As BindingSource
        Private _positionBox As TextBoxItem

        ''' <summary>
        ''' The container argument is ignored in this stub. In DotNetBar, as with the Windows Forms
        ''' BindingNavigator, this constructor adds the navigator to the container, which then
        ''' disposes it.
        ''' </summary>
        Public Sub New(container As IContainer)
        End Sub

        Public Property CountLabel As LabelItem
        Public Property CountLabelFormat As String = "of {0}"
        Public Property MoveFirstButton As ButtonItem
        Public Property MovePreviousButton As ButtonItem
        Public Property MoveNextButton As ButtonItem
        Public Property MoveLastButton As ButtonItem
        Public Property AddNewRecordButton As ButtonItem
        Public Property DeleteButton As ButtonItem

        Public Property PositionTextBox As TextBoxItem
            Get
                Return _positionBox
            End Get
            Set(value As TextBoxItem)
                _positionBox = value
                AddHandler value.KeyPress, AddressOf PositionKeyPress
            End Set
        End Property

        Public Property BindingSource As BindingSource
            Get
                Return _source
            End Get
            Set(value As BindingSource)
                If _source IsNot Nothing Then
                    RemoveHandler _source.PositionChanged, AddressOf ShowPosition
                    RemoveHandler _source.ListChanged, AddressOf ShowPosition
                End If
                If _source Is Nothing Then HookButtons()
                _source = value
                AddHandler _source.PositionChanged, AddressOf ShowPosition
                AddHandler _source.ListChanged, AddressOf ShowPosition
                ShowPosition(Me, EventArgs.Empty)
            End Set
        End Property

        ' The buttons are handed over before the BindingSource; they are joined once, with the first one.
        Private Sub HookButtons()
            Hook(MoveFirstButton, Sub() _source.MoveFirst())
            Hook(MovePreviousButton, Sub() _source.MovePrevious())
            Hook(MoveNextButton, Sub() _source.MoveNext())
            Hook(MoveLastButton, Sub() _source.MoveLast())
            Hook(AddNewRecordButton, Sub() _source.AddNew())
            Hook(DeleteButton, Sub() _source.RemoveCurrent())
        End Sub

        Private Sub Hook(button As ButtonItem, action As Action)
            If button IsNot Nothing Then AddHandler button.Click, Sub(s, e) If _source IsNot Nothing Then action()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso _source IsNot Nothing Then
                RemoveHandler _source.PositionChanged, AddressOf ShowPosition
                RemoveHandler _source.ListChanged, AddressOf ShowPosition
            End If
            MyBase.Dispose(disposing)
        End Sub

        Private Sub ShowPosition(sender As Object, e As EventArgs)
            If CountLabel IsNot Nothing Then CountLabel.Text = String.Format(CountLabelFormat, _source.Count)
            If _positionBox IsNot Nothing Then _positionBox.Text = (_source.Position + 1).ToString
        End Sub

        Private Sub PositionKeyPress(sender As Object, e As KeyPressEventArgs)
            Dim position As Integer
            If e.KeyChar = ChrW(13) AndAlso _source IsNot Nothing AndAlso Integer.TryParse(_positionBox.Text, position) Then
                _source.Position = position - 1
                e.Handled = True
            End If
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroTileItem
        Inherits BaseItem

        Public Sub New()
            MyBase.New(New ToolStripButton With {.AutoSize = False, .Size = New Size(180, 120), .Margin = New Padding(8)})
        End Sub

        Public Property SymbolColor As Color
        Public Property TileStyle As New ElementStyle
        Public Property TitleTextFont As Font

        ''' <summary>
        ''' TitleText becomes the item's tooltip here, while DotNetBar's MetroTileItem draws it as a
        ''' title on the tile itself.
        ''' </summary>
        Public Property TitleText As String
            Get
                Return Tool.ToolTipText
            End Get
            Set(value As String)
                Tool.ToolTipText = value
            End Set
        End Property

        ''' <summary>
        ''' Only Yellow comes back as set in this stub, since every other color is painted steel
        ''' blue and read back as Blue. DotNetBar keeps each eMetroTileColor as set and paints the
        ''' tile in it.
        ''' </summary>
        Public Property TileColor As eMetroTileColor
            Get
                Return If(Tool.BackColor = Color.Gold, eMetroTileColor.Yellow, eMetroTileColor.Blue)
            End Get
            Set(value As eMetroTileColor)
                Tool.BackColor = If(value = eMetroTileColor.Yellow, Color.Gold, Color.SteelBlue)
            End Set
        End Property
    End Class

    ''' <summary>A panel of tiles, laid out in rows.</summary>
    Public Class MetroTilePanel
        Inherits Bar

        Public Sub New()
            Strip.LayoutStyle = ToolStripLayoutStyle.Flow
        End Sub

        Public Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
    End Class

End Namespace
