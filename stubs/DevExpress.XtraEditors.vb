' Stand-in for DevExpress.XtraEditors (DevExpress WinForms), which no registry serves here: each editor
' the form uses, built on the Windows Forms control that does its work. Written from the form's calls;
' what the designer only sets is kept as a plain value.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace Global.DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub New()
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property CaptionImage As Image
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        ''' <summary>
        ''' In this stub the value is only stored and no line is drawn, where DevExpress draws a
        ''' line beside the label's text.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
    End Class

    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItem

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub

        ''' <summary>The picture shown.</summary>
        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                ' Only an Image is taken here, and a byte array makes this cast throw. A
                ' DevExpress PictureEdit accepts the bytes of an image as its EditValue.
                Image = CType(value, Image)
            End Set
        End Property
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As RepositoryItemProgressBar
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            Properties = New RepositoryItemProgressBar(Me)
        End Sub

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(value As Integer)
                Me.Value = value
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        ''' <summary>
        ''' In this stub the tool tip values are only stored, so no tip ever shows, unlike
        ''' DevExpress, which shows them on hover.
        ''' </summary>
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            TextImageRelation = Windows.Forms.TextImageRelation.ImageBeforeText
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As RepositoryItemTextEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            Properties = New RepositoryItemTextEdit(Me)
        End Sub

        ''' <summary>The same text as Text.</summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property

        ' A numeric mask lets only digits in.
        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            ' Only MaskType is read and EditMask is ignored, so this stub refuses a minus sign or
            ' a decimal separator that a DevExpress numeric mask would accept. Pasted text raises
            ' no KeyPress and is let in unchecked, where DevExpress checks it against the mask.
            If Properties.Mask.MaskType = Mask.MaskType.Numeric AndAlso Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As RepositoryItemComboBox
        Public Property ToolTip As String
        Public Property ToolTipTitle As String

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        ''' <summary>An index that names no item leaves nothing selected.</summary>
        Public Shadows Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(value As Integer)
                MyBase.SelectedIndex = If(value < Items.Count, value, -1)
            End Set
        End Property
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub
    End Class

    Public Class SpinEdit
        Inherits NumericUpDown

        Public ReadOnly Property Properties As RepositoryItemSpinEdit
        Public Property SuperTip As SuperToolTip
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemSpinEdit(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = Convert.ToDecimal(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' Shows the colour and its text form; a click picks another with a ColorDialog.
    ''' </summary>
    Public Class ColorPickEdit
        Inherits Button

        Private Shared ReadOnly Converter As TypeConverter = TypeDescriptor.GetConverter(GetType(Color))
        Private PickedColor As Color
        Public ReadOnly Property Properties As New RepositoryItemColorPickEdit
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Event EditValueChanged As EventHandler

        Public Property Color As Color
            Get
                Return PickedColor
            End Get
            Set(value As Color)
                If value = PickedColor Then Exit Property
                PickedColor = value
                MyBase.Text = Converter.ConvertToString(value)
                BackColor = If(value.IsEmpty, SystemColors.Control, value)
                If Not Properties.IsLoading Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>A Color, or its text form.</summary>
        Public Property EditValue As Object
            Get
                Return Color
            End Get
            Set(value As Object)
                If TypeOf value Is Color Then Color = CType(value, Color) Else Text = Convert.ToString(value)
            End Set
        End Property

        Public Shadows Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                Color = CType(Converter.ConvertFromString(value), Color)
            End Set
        End Property

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Using Dialog As New ColorDialog With {.Color = Color}
                If Dialog.ShowDialog(Me) = DialogResult.OK Then Color = Dialog.Color
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' A modal MessageBox. A test may set TestAnswer: Show then hands it the text and caption and
    ''' returns its answer instead of showing a box.
    ''' </summary>
    Public Class XtraMessageBox
        Public Shared TestAnswer As Func(Of String, String, DialogResult)

        Public Shared Function Show(text As String) As DialogResult
            Return Show(text, "", MessageBoxButtons.OK)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            If TestAnswer IsNot Nothing Then Return TestAnswer(text, caption)
            Return MessageBox.Show(text, caption, buttons)
        End Function
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum BorderStyles
        NoBorder
    End Enum

    Public Enum PictureSizeMode
        Squeeze
    End Enum

    Public Enum ProgressViewStyle
        Broken
    End Enum

    Public Enum TextEditStyles
        DisableTextEditor
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        Numeric
    End Enum

    Public Class MaskProperties
        Public Property BeepOnError As Boolean
        Public Property EditMask As String
        Public Property MaskType As MaskType
    End Class

End Namespace

Namespace Global.DevExpress.XtraEditors.Repository

    Public Enum ExportMode
        DisplayText
    End Enum

    ''' <summary>
    ''' The settings an editor keeps in its Properties; the designer's values are kept. Between
    ''' BeginInit and EndInit the editor raises no EditValueChanged.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend IsLoading As Boolean

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Overridable Property [ReadOnly] As Boolean
        Public Property UseReadOnlyAppearance As Boolean
        Public Property AllowFocused As Boolean
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property AllowScrollOnMouseWheel As DefaultBoolean
        Public Property AllowZoomOnMouseWheel As DefaultBoolean
        Public Property BorderStyle As BorderStyles
        Public Property ShowMenu As Boolean
        Public Property SizeMode As PictureSizeMode
        Public Property ZoomAccelerationFactor As Double

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            IsLoading = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            IsLoading = False
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private ReadOnly Owner As TextBox

        Public Sub New(owner As TextBox)
            Me.Owner = owner
        End Sub

        Public Overrides Property [ReadOnly] As Boolean
            Get
                Return Owner.ReadOnly
            End Get
            Set(value As Boolean)
                Owner.ReadOnly = value
            End Set
        End Property

        Public Property MaxLength As Integer
            Get
                Return Owner.MaxLength
            End Get
            Set(value As Integer)
                Owner.MaxLength = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItem
        Private ReadOnly Owner As ComboBox
        Public ReadOnly Property AppearanceDropDown As New AppearanceObject
        Public Property TextEditStyle As TextEditStyles

        Public Sub New(owner As ComboBox)
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return Owner.Items
            End Get
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private ReadOnly Owner As CheckBox

        Public Sub New(owner As CheckBox)
            Me.Owner = owner
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem
        Private ReadOnly Owner As NumericUpDown
        Public Property ExportMode As ExportMode
        Public Property IsFloatValue As Boolean

        Public Sub New(owner As NumericUpDown)
            Me.Owner = owner
        End Sub

        Public Property MinValue As Decimal
            Get
                Return Owner.Minimum
            End Get
            Set(value As Decimal)
                Owner.Minimum = value
            End Set
        End Property

        Public Property MaxValue As Decimal
            Get
                Return Owner.Maximum
            End Get
            Set(value As Decimal)
                Owner.Maximum = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItem
        Public Property AutomaticColor As Color
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
        Private ReadOnly Owner As ProgressBar
        Public Property ProgressViewStyle As ProgressViewStyle
        Public Property ShowTitle As Boolean

        Public Sub New(owner As ProgressBar)
            Me.Owner = owner
        End Sub

        Public Property Maximum As Integer
            Get
                Return Owner.Maximum
            End Get
            Set(value As Integer)
                Owner.Maximum = value
            End Set
        End Property

        Public Property [Step] As Integer
            Get
                Return Owner.Step
            End Get
            Set(value As Integer)
                Owner.Step = value
            End Set
        End Property
    End Class

End Namespace
