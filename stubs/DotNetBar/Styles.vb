' Stand-in for the DevComponents DotNetBar control library (commercial, not to be had here):
' the enums and style objects that the forms' designers set. They keep the values and change
' nothing on screen.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        [Default]
        Square
        Rounded
        Diagonal
    End Enum

    Public Enum eStyleBorderType
        None
        Solid
        Dash
        Dot
        DashDot
        DashDotDot
        [Double]
        Etched
    End Enum

    Public Enum eDotNetBarStyle
        Office2000
        OfficeXP
        Office2003
        VS2005
        Office2007
        Office2010
        Windows7
        StyleManagerControlled
        Metro
        OfficeMobile2014
    End Enum

    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelText
        PanelBorder
        BarBackground
        BarBackground2
        BarDockedBorder
        ItemText
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum

    Public Enum eButtonColor
        None
        BlueWithBackground
        OrangeWithBackground
        BlueOrb
    End Enum

    Public Enum eBorderType
        None
        SingleLine
        DoubleLine
        Etched
    End Enum

    <Flags()> Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum eBarType
        Toolbar
        MenuBar
        StatusBar
    End Enum

    Public Enum eShortcut
        None
        AltDown
        AltDownArrow
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
        TextOnlyAlways
    End Enum

    Public Enum eTabLayoutType
        FitContainer
        FixedWithNavigationBox
        MultilineNoNavigationBox
    End Enum

    Public Enum eDockSide
        None
        Left
        Right
        Top
        Bottom
        Document
    End Enum

    ''' <summary>Border, background and text settings of an element.</summary>
    Public Class ElementStyle
        Public Property [Class] As String = ""
        Public Property BackColor As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderTopColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property CornerDiameter As Integer
        Public Property CornerType As eCornerType
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>A colour given directly or by its part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Style of panels and tab panels.</summary>
    Public Class ItemStyle
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BackColor2 As New ColorEx
        Public Property BorderColor As New ColorEx
        Public Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>Settings of a button inside an input control.</summary>
    Public Class InputButtonSettings
        Public Event Changed As EventHandler
        Private _visible As Boolean
        Public Property Image As Image
        Public Property Shortcut As eShortcut
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ''' <summary>Settings of the drop-down calendar of a date input.</summary>
    Public Class MonthCalendarSettings
        Public Property AnnuallyMarkedDates As Date()
        Public Property MarkedDates As Date()
        Public Property MonthlyMarkedDates As Date()
        Public Property WeeklyMarkedDays As DayOfWeek()
        Public Property BackgroundStyle As New ElementStyle
        Public Property CommandsBackgroundStyle As New ElementStyle
        Public Property NavigationBackgroundStyle As New ElementStyle
        Public Property CalendarDimensions As Size
        Public Property ClearButtonVisible As Boolean
        Public Property TodayButtonVisible As Boolean
        Public Property DisplayMonth As Date
        Public Property FirstDayOfWeek As DayOfWeek
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro
    Public Enum eMetroTileColor
        [Default]
        Blue
        Yellow
    End Enum
End Namespace

Namespace DevComponents.Editors
    Public Enum eDateTimePickerFormat
        [Short]
        [Long]
    End Enum
End Namespace
