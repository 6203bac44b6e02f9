' Stand-in for DevExpress.XtraTab: real tabs on top of Windows Forms' TabControl. A page shows its
' controls, the user switches pages by their headers, and SelectedTabPage selects one. The other
' members hold what the designer sets.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraTab

    Public Enum ClosePageButtonShowMode
        [Default]
    End Enum

    Public Enum TabButtons
        [Default]
    End Enum

    Public Enum TabButtonShowMode
        [Default]
    End Enum

    Public Enum TabHeaderLocation
        Top
    End Enum

    Public Enum TabOrientation
        [Default]
    End Enum

    Public Enum TabPageImagePosition
        [Default]
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
        Public ReadOnly Property HeaderActive As New AppearanceObject
        Public ReadOnly Property HeaderDisabled As New AppearanceObject
        Public ReadOnly Property HeaderHotTracked As New AppearanceObject
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

    Public Class XtraTabPage
        Inherits System.Windows.Forms.TabPage

        Public ReadOnly Property Appearance As New PageAppearance
        Public Property ShowCloseButton As DefaultBoolean
        Public Property TooltipIconType As ToolTipIconType
    End Class

    Public Class XtraTabControl
        Inherits System.Windows.Forms.TabControl
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Appearance, AppearancePage, LookAndFeel and the header settings only hold values here,
        ''' and Windows Forms draws the tabs; DevExpress paints its headers and pages from these
        ''' settings.
        ''' </summary>
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Property BorderStyle As BorderStyles
        Public Property BorderStylePage As BorderStyles
        Public Property ClosePageButtonShowMode As ClosePageButtonShowMode
        Public Property HeaderAutoFill As DefaultBoolean
        Public Property HeaderButtons As TabButtons
        Public Property HeaderButtonsShowMode As TabButtonShowMode
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Shadows Property MultiLine As DefaultBoolean
        Public Property PageImagePosition As TabPageImagePosition
        Public Property PaintStyleName As String
        Public Property ShowHeaderFocus As DefaultBoolean
        Public Property ShowTabHeader As DefaultBoolean
        Public Shadows Property ShowToolTips As DefaultBoolean

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
