' Stand-in for DevComponents.DotNetBar and DevComponents.DotNetBar.Controls, a commercial control
' library that no registry serves. Only the members that GallevelDp calls, written from those
' callers; each control derives from the Windows Forms control that it extends.
Namespace DevComponents.DotNetBar

    <Flags>
    Public Enum eBorderSide
        Left = 1
        Right = 2
        Bottom = 8
    End Enum

    Public Enum eBorderType
        SingleLine
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eColorSchemePart
        ItemBorder
        ItemText
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        VS2010
        StyleManagerControlled
    End Enum

    Public Enum eSymbolSet
        Material
    End Enum

    Public Enum eTabLayoutType
        FixedWithNavigationBox
    End Enum

    Public Enum eTabStripStyle
        Office2007
    End Enum

    ''' <summary>A colour set either directly or by a part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color = Color.Empty
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>The look of a control; only BackColor1.Color is painted.</summary>
    Public Class ElementStyle
        Public Property Alignment As StringAlignment
        Public Property BackColor1 As New ColorEx
        Public Property BackColor2 As New ColorEx
        Public Property BorderColor As New ColorEx
        Public Property ForeColor As New ColorEx
        Public Property GradientAngle As Integer
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property CornerType As eCornerType
        Public Property [Class] As String
    End Class

    Public Class LabelX
        Inherits Label

        Public Property BackgroundStyle As New ElementStyle
        Public Property FontBold As Boolean

        Private _alignment As StringAlignment

        Public Property TextAlignment As StringAlignment
            Get
                Return _alignment
            End Get
            Set(value As StringAlignment)
                _alignment = value
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    Public Class PanelEx
        Inherits Panel

        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public Property Style As New ElementStyle

        Protected Overrides Sub OnPaintBackground(e As PaintEventArgs)
            If Not Style.BackColor1.Color.IsEmpty AndAlso BackColor <> Style.BackColor1.Color Then BackColor = Style.BackColor1.Color
            MyBase.OnPaintBackground(e)
        End Sub
    End Class

    Public Class ButtonX
        Inherits Button

        ''' <summary>
        ''' ColorTable, Style and the symbol properties are only stored in this stub and never
        ''' painted, whereas the real ButtonX draws its colour table and the Symbol glyph, so here
        ''' the button shows only its own text and image.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property ImageTextSpacing As Integer
        Public Property Style As eDotNetBarStyle
        Public Property SubItemsExpandWidth As Integer
        Public Property Symbol As String
        Public Property SymbolSet As eSymbolSet

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property
    End Class

    Public Class TabItem
        Inherits Component

        Private _visible As Boolean = True
        Friend Owner As TabControl

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AttachedControl As Control
        Public Property Name As String
        Public Property Text As String

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If Owner IsNot Nothing Then Owner.ShowTabs()
            End Set
        End Property
    End Class

    Public Class TabControlPanel
        Inherits PanelEx

        Public Property TabItem As TabItem
    End Class

    ''' <summary>A row of header buttons, one a visible tab, over the panel of the selected tab.</summary>
    Public Class TabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _header As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 26}
        Private _selected As Integer

        Public ReadOnly Property Tabs As New TabItemCollection(Me)
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType

        Public Sub New()
            Controls.Add(_header)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return _selected
            End Get
            Set(value As Integer)
                _selected = value
                ShowTabs()
            End Set
        End Property

        Friend Sub ShowTabs()
            If _selected < Tabs.Count AndAlso Not Tabs(_selected).Visible Then _selected = Tabs.IndexOf(Tabs.FirstOrDefault(Function(t) t.Visible))
            _header.Controls.Clear()
            For i As Integer = 0 To Tabs.Count - 1
                Dim item As TabItem = Tabs(i), index As Integer = i
                If item.AttachedControl IsNot Nothing Then
                    item.AttachedControl.Visible = (i = _selected)
                    If i = _selected Then item.AttachedControl.BringToFront()
                End If
                If item.Visible Then
                    Dim header As New Button With {.Text = item.Text, .Name = "tab" & item.Name, .AutoSize = True}
                    If i = _selected AndAlso SelectedTabFont IsNot Nothing Then header.Font = SelectedTabFont
                    AddHandler header.Click, Sub() SelectedTabIndex = index
                    _header.Controls.Add(header)
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowTabs()
        End Sub
    End Class

    Public Class TabItemCollection
        Inherits Collections.ObjectModel.Collection(Of TabItem)

        Private ReadOnly _owner As TabControl

        Friend Sub New(owner As TabControl)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As TabItem)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class CheckBoxX
        Inherits CheckBox

        Private _checkBoxStyle As eCheckBoxStyle

        Public Property BackgroundStyle As New ElementStyle
        Public Property CheckValue As Object
        Public Property Style As eDotNetBarStyle

        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(value As Color)
                ForeColor = value
            End Set
        End Property

        Public Property CheckBoxStyle As eCheckBoxStyle
            Get
                Return _checkBoxStyle
            End Get
            Set(value As eCheckBoxStyle)
                _checkBoxStyle = value
                AutoCheck = (value <> eCheckBoxStyle.RadioButton)
            End Set
        End Property

        ''' <summary>A radio that is clicked becomes checked; clicking it again leaves it so.</summary>
        Protected Overrides Sub OnClick(e As EventArgs)
            If _checkBoxStyle = eCheckBoxStyle.RadioButton AndAlso Not Checked Then Checked = True
            MyBase.OnClick(e)
        End Sub

        ''' <summary>A radio raises its own CheckedChanged first, then unchecks its radio siblings.</summary>
        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If _checkBoxStyle <> eCheckBoxStyle.RadioButton OrElse Not Checked OrElse Parent Is Nothing Then Return
            For Each sibling As Control In Parent.Controls
                Dim other = TryCast(sibling, CheckBoxX)
                If other IsNot Nothing AndAlso other IsNot Me AndAlso other._checkBoxStyle = eCheckBoxStyle.RadioButton Then other.Checked = False
            Next
        End Sub
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox

        Public Property Style As eDotNetBarStyle

        ''' <summary>Taken and ignored, so that the items are drawn by the combo itself.</summary>
        Public Shadows Property DrawMode As DrawMode
    End Class

    Public Class Slider
        Inherits TrackBar

        Public Property BackgroundStyle As New ElementStyle
        ''' <summary>
        ''' LabelVisible is only stored, so unlike the real Slider, which can draw its label text
        ''' beside the track, this TrackBar never shows a label.
        ''' </summary>
        Public Property LabelVisible As Boolean
        Public Property Style As eDotNetBarStyle

        Public Sub New()
            Maximum = 100
            TickStyle = TickStyle.None
        End Sub

        Public Property [Step] As Integer
            Get
                Return SmallChange
            End Get
            Set(value As Integer)
                SmallChange = value
                LargeChange = value
            End Set
        End Property
    End Class

    Public Class TextBoxX
        Inherits TextBox

        ''' <summary>
        ''' Border and PreventEnterBeep are only stored and have no effect in this stub, so pressing
        ''' Enter in a single-line box can still beep as a plain TextBox does, unlike the real
        ''' TextBoxX with PreventEnterBeep set.
        ''' </summary>
        Public Property Border As New ElementStyle
        Public Property PreventEnterBeep As Boolean
    End Class

End Namespace
