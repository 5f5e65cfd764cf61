' Stand-in for the DevComponents DotNetBar control library (commercial, not to be had here):
' its controls, each built on the plain Windows Forms control that does the same work.
Namespace DevComponents.DotNetBar

    ''' <summary>A button; with sub-items it opens them as a menu.</summary>
    Public Class ButtonX
        Inherits Button

        Private ReadOnly _menu As New ContextMenuStrip

        Public Sub New()
            SubItems = New SubItemsCollection(Sub(item) item.AttachTo(_menu.Items))
        End Sub

        Public ReadOnly Property SubItems As SubItemsCollection
        Public Property ColorTable As eButtonColor
        ''' <summary>
        ''' Style and ColorTable are only stored here and do not change how the button is drawn,
        ''' while in DotNetBar they set the button's look.
        ''' </summary>
        Public Property Style As eDotNetBarStyle
        Public Property AutoExpandOnClick As Boolean

        Protected Overrides Sub OnClick(e As EventArgs)
            If SubItems.Count > 0 Then
                _menu.Show(Me, 0, Height)
            Else
                MyBase.OnClick(e)
            End If
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ItemStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    ''' <summary>A group of controls under a caption, its Text.</summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle
    End Class

    ''' <summary>A label whose text may hold markup tags; it shows the text without them.</summary>
    Public Class ReflectionLabel
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ' The stub removes every tag and its text from the label, while DotNetBar's
                ' ReflectionLabel renders its text markup as formatting and draws a reflection
                ' under the text.
                MyBase.Text = System.Text.RegularExpressions.Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
    End Class

    ''' <summary>A text box; ButtonCustom shows a button inside it that raises ButtonCustomClick.</summary>
    Public Class TextBoxX
        Inherits TextBox

        Public Event ButtonCustomClick As EventHandler

        Private ReadOnly _button As New Button With {.Dock = DockStyle.Right, .Width = 18, .Visible = False, .Text = "x"}

        Public Sub New()
            Controls.Add(_button)
            AddHandler _button.Click, Sub(s, e) RaiseEvent ButtonCustomClick(Me, e)
            AddHandler ButtonCustom.Changed, Sub(s, e)
                                                 _button.Visible = ButtonCustom.Visible
                                                 _button.Image = ButtonCustom.Image
                                             End Sub
        End Sub

        Public Property Border As New ElementStyle
        Public Property ButtonCustom As New InputButtonSettings
        Public Property FocusHighlightEnabled As Boolean
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkColor As Color
        ''' <summary>
        ''' WatermarkText and WatermarkColor are only stored in this stub, while DotNetBar's
        ''' TextBoxX shows the watermark text while the box is empty and unfocused.
        ''' </summary>
        Public Property WatermarkText As String
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle
    End Class

    ''' <summary>A combo box; owner-drawn, it draws its items' text itself.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property FocusHighlightEnabled As Boolean
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class RichTextBoxEx
        Inherits RichTextBox
        Public Property BackgroundStyle As New ElementStyle
    End Class

    ''' <summary>A data grid; removing a row of a bound grid removes its item from the data source.</summary>
    Public Class DataGridViewX
        Inherits DataGridView

        Protected Overrides Function CreateRowsInstance() As DataGridViewRowCollection
            Return New BoundRowCollection(Me)
        End Function

        Private Class BoundRowCollection
            Inherits DataGridViewRowCollection

            Public Sub New(grid As DataGridView)
                MyBase.New(grid)
            End Sub

            ''' <summary>
            ''' Here a bound row is removed by taking its item out of the data source list. A
            ''' Windows Forms DataGridView, which DotNetBar's grid inherits, instead throws on
            ''' Remove for a bound grid unless the source is an IBindingList that allows removal.
            ''' </summary>
            Public Overrides Sub Remove(row As DataGridViewRow)
                Dim source As IList = TryCast(ListBindingHelper.GetList(DataGridView.DataSource, DataGridView.DataMember), IList)
                If source Is Nothing OrElse row.DataBoundItem Is Nothing Then
                    MyBase.Remove(row)
                Else
                    source.Remove(row.DataBoundItem)
                End If
            End Sub
        End Class
    End Class

    Public Class DataGridViewLabelXColumn
        Inherits DataGridViewTextBoxColumn
    End Class

    ''' <summary>An on/off switch; its Value is the check state, shown as OnText or OffText.</summary>
    Public Class SwitchButton
        Inherits CheckBox

        Public Event ValueChanged As EventHandler

        Private _onText As String = "ON"
        Private _offText As String = "OFF"

        Public Sub New()
            Appearance = Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
            ShowText()
        End Sub

        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(value As Boolean)
                Checked = value
            End Set
        End Property

        Public Property OnText As String
            Get
                Return _onText
            End Get
            Set(value As String)
                _onText = value
                ShowText()
            End Set
        End Property

        Public Property OffText As String
            Get
                Return _offText
            End Get
            Set(value As String)
                _offText = value
                ShowText()
            End Set
        End Property

        Private Sub ShowText()
            Text = If(Checked, _onText, _offText)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            ShowText()
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

End Namespace
