' Stand-in for DevExpress.XtraEditors: the editors that frmTank uses, on top of Windows Forms'
' controls. DateEdit is a box that takes a date as typed, LabelControl shows its Text and
' ListBoxControl is a list box. Only the members that frmTank's designer sets are here; the
' appearance, look-and-feel, button and mask members hold the values they are given.
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum HighlightStyle
        [Default]
    End Enum

    Public Enum HotTrackSelectMode
        SelectItemOnHotTrack
    End Enum

    Public Enum ImageAlignToText
        None
    End Enum

    Public Enum ImageLocation
        MiddleCenter
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
    End Enum

    Public Enum LabelLineOrientation
        [Default]
    End Enum

    Public Enum LineLocation
        [Default]
    End Enum

    Public Class DateEdit
        Inherits System.Windows.Forms.TextBox

        ''' <summary>
        ''' Properties only holds the designer's settings here, and its mask, buttons and
        ''' appearances change nothing in how this box takes or shows text; in DevExpress, a
        ''' DateTime mask and the drop-down calendar govern the input.
        ''' </summary>
        Public ReadOnly Property Properties As New RepositoryItemDateEdit
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTipIconType As ToolTipIconType

        ''' <summary>
        ''' The date in the box, or Nothing while the box holds no date; setting it shows the date.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Dim value As Date
                If Date.TryParse(Text, value) Then Return value
                Return Nothing
            End Get
            Set(value As Object)
                Text = If(value Is Nothing, "", value.ToString())
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits System.Windows.Forms.Label

        ''' <summary>
        ''' Sizes itself to its Text, as the designer's LabelAutoSizeMode.Default asks.
        ''' </summary>
        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        ''' <summary>
        ''' AutoSizeMode only stores its value here, and sizing follows the AutoSize that the
        ''' constructor turns on; in DevExpress, AutoSizeMode itself decides how the label sizes.
        ''' </summary>
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
        Public Property ImageAlignToText As ImageAlignToText
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property ToolTipIconType As ToolTipIconType
    End Class

    Public Class ListBoxControl
        Inherits System.Windows.Forms.ListBox
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Shadows Property BorderStyle As BorderStyles
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property HotTrackSelectMode As HotTrackSelectMode
        ''' <summary>
        ''' SortOrder is only kept here, so the items stay in the order they were added; in
        ''' DevExpress, it sorts the list.
        ''' </summary>
        Public Property SortOrder As System.Windows.Forms.SortOrder
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Simple
        Style3D
        Office2003
    End Enum

    Public Enum ButtonPredefines
        Combo
        Down
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum ResizeMode
        [Default]
    End Enum

    Public Enum ShowDropDown
        SingleClick
    End Enum

    Public Enum SpinStyles
        Horizontal
    End Enum

    Public Enum TextEditStyles
        Standard
    End Enum

    Public Enum WeekNumberRule
        [Default]
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageLocation As ImageLocation, image As System.Drawing.Image, shortcut As KeyShortcut,
                       appearance As AppearanceObject, toolTip As String, tag As Object, superTip As Object, enableImageTransparency As Boolean)
            ' This stub drops every argument but kind; DevExpress keeps the caption, width,
            ' shortcut, appearance and the rest on the button.
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum AutoCompleteType
        [Default]
    End Enum

    Public Enum MaskType
        DateTime
    End Enum

    Public Class MaskProperties
        Public Property AutoComplete As AutoCompleteType
        Public Property MaskType As MaskType
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum ExportMode
        [Default]
    End Enum

    ''' <summary>
    ''' The settings of a text editor, as the designer sets them on DateEdit1.Properties.VistaTimeProperties.
    ''' </summary>
    Public Class RepositoryItemTextEdit
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Property AccessibleRole As System.Windows.Forms.AccessibleRole
        Public Property AllowNullInput As DefaultBoolean
        Public Property BorderStyle As BorderStyles
        Public Property CharacterCasing As System.Windows.Forms.CharacterCasing
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property ExportMode As ExportMode
        Public Property SpinStyle As SpinStyles
        Public Property TextEditStyle As TextEditStyles

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' The settings of DateEdit, with its drop-down's appearance and the time editor's settings.
    ''' </summary>
    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemTextEdit

        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHeader As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHeaderHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceDropDownHighlight As New AppearanceObject
        Public ReadOnly Property AppearanceWeekNumber As New AppearanceObject
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTextEdit
        Public Property ButtonsStyle As BorderStyles
        Public Property PopupResizeMode As ResizeMode
        Public Property ShowDropDown As ShowDropDown
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property WeekNumberRule As WeekNumberRule
    End Class

End Namespace
