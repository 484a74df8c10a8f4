' Stand-in for the commercial WinForms suite: editors wrapping the matching WinForms controls.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
        Public Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public Property IconOptions As New FormIconOptions
    End Class

    Public Class FormIconOptions
        Public Property Icon As Icon
        Public Property Image As Image
        Public Property SvgImage As DevExpress.Utils.Svg.SvgImage
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
    End Enum
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property [ReadOnly] As Boolean
        Public Property AutoHeight As Boolean = True
        Public Property Appearance As New DevExpress.Utils.AppearanceObject
        Public Property AppearanceDisabled As New DevExpress.Utils.AppearanceObject
        Public Property AppearanceFocused As New DevExpress.Utils.AppearanceObject
        Public Property AppearanceReadOnly As New DevExpress.Utils.AppearanceObject
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property DisplayFormat As New DevExpress.Utils.FormatInfo
        Public Property EditFormat As New DevExpress.Utils.FormatInfo
        Public Property NullText As String
        Public Property AllowFocused As Boolean = True
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
    End Class

End Namespace
