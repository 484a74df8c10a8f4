' Stand-in for the commercial WinForms suite: shared utility types (appearance, alignment, images, behaviours), stored and ignored.
Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        [Custom]
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property BorderColor As Color
        Public Property Image As Image
        Public Property Options As New AppearanceOptions
        Public Property TextOptions As New TextOptions
    End Class

    ''' <summary>Display format of a value: FormatString applied as String.Format does.</summary>
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Function GetDisplayText(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If String.IsNullOrEmpty(FormatString) Then Return value.ToString()
            If FormatString.Contains("{") Then Return String.Format(FormatString, value)
            If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(FormatString, Nothing)
            Return value.ToString()
        End Function
    End Class

End Namespace

Namespace DevExpress.Utils.Svg
    ''' <summary>A vector image: kept as given, never drawn.</summary>
    <Serializable>
    Public Class SvgImage
        Public Property Width As Double
        Public Property Height As Double
    End Class
End Namespace

Namespace DevExpress.Utils.Behaviors
    Public Class BehaviorManager
        Inherits Component
        Implements ISupportInitialize
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public Property Style As LookAndFeelStyle
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        ''' <summary>
        ''' This LookAndFeel is an instance of its own, apart from UserLookAndFeel.Default, and no
        ''' control here reads either, so a style set on it changes nothing on screen. The suite's
        ''' DefaultLookAndFeel passes its settings to the default look and feel that skinned
        ''' controls follow.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

End Namespace
