' Stand-in for DevExpress.Utils (DevExpress WinForms), which no registry serves here: the appearance,
' tool tip and option types that the form's designer sets. They only keep the values set on them.
Imports System.Collections.Generic

Namespace Global.DevExpress.Utils

    Public Enum DefaultBoolean
        [False]
    End Enum

    Public Enum HorzAlignment
        Center
    End Enum

    Public Enum VertAlignment
        Center
    End Enum

    Public Enum ToolTipIconType
        Hand
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property UseBackColor As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property Image As Image
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property LeftIndent As Integer
        Public Property Image As Image
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
    End Class

End Namespace
