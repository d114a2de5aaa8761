' Stands in for the shared Infragistics.Win types (appearances, value list items, draw filters,
' style settings and their enums) that src uses. Built on System.Windows.Forms and
' System.Drawing; appearance and style settings are kept as plain values and draw nothing.

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum UIElementBorderStyle
        [Default] = 0
        None
        Solid
        Dotted
        Etched
        Raised
    End Enum

    Public Enum UIElementButtonStyle
        [Default] = 0
        Borderless
        Button3D
        ButtonSoft
        Flat
        Office2007RibbonButton
        Office2010Button
        Office2013Button
        OfficeXPButton
        Popup
        Twintab
        VisualStudio2005Button
        WindowsVista
    End Enum

    Public Enum GradientStyle
        [Default] = 0
        Horizontal
        Vertical
        Elliptical
    End Enum

    Public Enum GradientAlignment
        [Default] = 0
        Element
    End Enum

    Public Enum TextTrimming
        [Default] = 0
        EllipsisCharacter
    End Enum

    Public Enum HAlign
        [Default] = 0
        Center
        Right
    End Enum

    Public Enum HeaderStyle
        [Default] = 0
        Standard
        WindowsXPCommand
    End Enum

    Public Enum AutoCompleteMode
        [Default] = 0
        Suggest
    End Enum

    Public Enum DropDownStyle
        [Default] = 0
        DropDown
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        VisualStudio2005
    End Enum

    Public Enum ValueListSortStyle
        [Default] = 0
        Ascending
    End Enum

    Public Enum ScaleImage
        [Default] = 0
        Never
    End Enum

    Public Enum Office2007ColorScheme
        [Default] = 0
        Black
    End Enum

    Public Enum Office2010ColorScheme
        [Default] = 0
        Black
    End Enum

    Public Enum Office2013ColorScheme
        [Default] = 0
        LightGray
    End Enum

    <Flags()>
    Public Enum DrawPhase
        None = 0
        BeforeDrawBorders = 1
        AfterDrawElement = 2
    End Enum

    Public Class FontData
        Public Property SizeInPoints As Single
        Public Property Bold As DefaultableBoolean
        Public Property BoldAsString As String
    End Class

    ''' <summary>
    ''' Colours, image, alignment and font settings. Kept as given; nothing is painted from them.
    ''' </summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorDisabled As Color
        Public Property BackColorDisabled2 As Color
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property Image As Object
        Public Property TextHAlign As HAlign
        Public Property TextHAlignAsString As String
        Public Property TextTrimming As TextTrimming
        Public ReadOnly Property FontData As New FontData()
    End Class

    ''' <summary>
    ''' One item of a value list: the stored value and the text shown for it.
    ''' </summary>
    Public Class ValueListItem
        Public Property DataValue As Object
        Public Property DisplayText As String

        Public Overrides Function ToString() As String
            If DisplayText IsNot Nothing Then Return DisplayText
            If DataValue Is Nothing Then Return ""
            Return DataValue.ToString()
        End Function
    End Class

    ''' <summary>
    ''' A hook for custom drawing. The stand-in grid draws through DataGridView, so a filter is
    ''' kept but never called.
    ''' </summary>
    Public Interface IUIElementDrawFilter
        Function DrawElement(ByVal drawPhase As DrawPhase, ByRef drawParams As UIElementDrawParams) As Boolean
        Function GetPhasesToFilter(ByRef drawParams As UIElementDrawParams) As DrawPhase
    End Interface

    Public Structure UIElementDrawParams
        Private _element As Object

        Public ReadOnly Property Element As Object
            Get
                Return _element
            End Get
        End Property

        Public Sub DrawBorders(ByVal borderStyle As UIElementBorderStyle, ByVal sides As Border3DSide, ByVal rect As Rectangle)
        End Sub
    End Structure

    Public NotInheritable Class Office2007ColorTable
        Public Shared Property ColorScheme As Office2007ColorScheme
    End Class

    Public NotInheritable Class Office2010ColorTable
        Public Shared Property ColorScheme As Office2010ColorScheme
    End Class

    Public NotInheritable Class Office2013ColorTable
        Public Shared Property ColorScheme As Office2013ColorScheme
    End Class

End Namespace

Namespace Infragistics.Win.AppStyling

    ''' <summary>
    ''' Style libraries are not applied: the controls keep the look of System.Windows.Forms.
    ''' </summary>
    Public NotInheritable Class StyleManager
        Public Shared Sub Load(ByVal fileName As String)
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit

    Public Enum MaskedEditTabNavigation
        [Default] = 0
        NextControl
    End Enum

End Namespace
