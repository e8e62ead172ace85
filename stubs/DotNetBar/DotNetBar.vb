' Stand-in for DevComponents DotNetBar, the commercial control library the form is made of: it is
' served by no registry here and would not run under Mono. It holds only the types and members that
' Main.Designer.vb and Main.vb use, each on the nearest Windows Forms control; look and style members
' only hold their values.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace DevComponents.DotNetBar
    Public Enum eStyle
        Metro
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Windows7
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eBubbleButtonAlignment
        Bottom
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    ''' <summary>The look of a box: borders, corners, padding and colours.</summary>
    Public Class ElementStyle
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property BorderTop As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property PaddingTop As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
        Public Property PaddingBottom As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
    End Class

    ''' <summary>A colour taken from a part of the colour scheme.</summary>
    Public Class SchemeColor
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The look of a PanelEx.</summary>
    Public Class PanelStyle
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New SchemeColor
        Public Property BackColor2 As New SchemeColor
        Public Property BorderColor As New SchemeColor
        Public Property ForeColor As New SchemeColor
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    Public Class TabColors
        Public Property BorderColor As Color
    End Class

    Public Class TextBoxBorder
        Public Property [Class] As String
        Public Property CornerType As eCornerType
    End Class

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
        Public Property TitleText As String
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class PanelEx
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property Style As New PanelStyle
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle
    End Class

    Public Class BubbleBar
        Inherits Control
        Implements ISupportInitialize
        Public Property Alignment As eBubbleButtonAlignment
        Public Property AntiAlias As Boolean
        Public Property ImageSizeNormal As Size
        Public Property BackgroundStyle As New ElementStyle
        Public Property ButtonBackAreaStyle As New ElementStyle
        Public Property MouseOverTabColors As New TabColors
        Public Property SelectedTabColors As New TabColors

        ' Nothing is laid out while the designer sets the properties, so there is nothing to defer.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BubbleBarTab
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property TextColor As Color
        Public Property DarkBorderColor As Color
        Public Property LightBorderColor As Color

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class BubbleButton
        Inherits Component
        Public Property Name As String
        Public Property Image As Image
        Public Property ImageLarge As Image
    End Class

    Public Class MessageBoxEx
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            ' This shows the standard Windows Forms message box, not DotNetBar's styled
            ' MessageBoxEx.
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class
End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Structure MetroColorGeneratorParameters
        Public ReadOnly CanvasColor, BaseColor As Color

        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class PageSlider
        Inherits Panel
        Public Property AnimationTime As Integer
    End Class

    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property Style As New ElementStyle
        Public Property StyleMouseDown As New ElementStyle
        Public Property StyleMouseOver As New ElementStyle

        ' The caption takes the top of the panel; the designer places the controls below it.
        Protected Overrides Sub OnCreateControl()
            For Each Child As Control In Controls
                Child.Top += Font.Height
            Next
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>An on/off switch: Value is the state, shown as ON or OFF.</summary>
    Public Class SwitchButton
        Inherits CheckBox
        Public Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Appearance = Windows.Forms.Appearance.Button
            Text = "OFF"
        End Sub

        Public Property Value As Boolean
            Get
                Return Checked
            End Get
            Set(ByVal value As Boolean)
                Checked = value
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
            Text = If(Checked, "ON", "OFF")
            MyBase.OnCheckedChanged(e)
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public Property Border As New TextBoxBorder
        Public Property WatermarkText As String
    End Class

    ''' <summary>A combo box that draws its own items, as the form asks with DrawMode.OwnerDrawFixed.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle
        Public Property WatermarkText As String

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>A label whose text may hold markup tags; it shows the text without them.</summary>
    Public Class ReflectionLabel
        Inherits Label
        Public Property BackgroundStyle As New ElementStyle

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            ' The markup is stripped rather than rendered, and no reflection is drawn under the
            ' text, unlike DotNetBar's ReflectionLabel, which renders the markup and its
            ' reflection.
            TextRenderer.DrawText(e.Graphics, Regex.Replace(Text, "<[^>]*>", ""), Font, ClientRectangle, ForeColor, TextFormatFlags.Left)
        End Sub
    End Class
End Namespace
