' Stand-in for DevExpress.Utils and DevExpress.LookAndFeel: only the types and members that frmTank's
' designer sets. The appearance and look-and-feel objects hold the values they are given.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
    End Enum

    Public Enum HorzAlignment
        [Default]
    End Enum

    Public Enum VertAlignment
        [Default]
    End Enum

    Public Enum HKeyPrefix
        [Default]
    End Enum

    Public Enum Trimming
        [Default]
    End Enum

    Public Enum WordWrap
        [Default]
    End Enum

    Public Enum ToolTipIconType
        None
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property HotkeyPrefix As HKeyPrefix
        Public Property Trimming As Trimming
        Public Property WordWrap As WordWrap
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class AppearanceObject
        ''' <summary>
        ''' Setting a color or Font here leaves the flags in Options untouched; in DevExpress,
        ''' setting BackColor, BorderColor, ForeColor or Font also turns on its matching Use flag.
        ''' </summary>
        Public Property BackColor As System.Drawing.Color
        Public Property BorderColor As System.Drawing.Color
        Public Property ForeColor As System.Drawing.Color
        Public Property Font As System.Drawing.Font
        Public Property GradientMode As System.Drawing.Drawing2D.LinearGradientMode
        Public Property ImageAlign As System.Drawing.ContentAlignment
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Public Sub New(key As System.Windows.Forms.Keys)
            Me.Key = key
        End Sub

        Public ReadOnly Property Key As System.Windows.Forms.Keys
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
    End Class

End Namespace
