' Stand-in for the third-party MultiRow grid (GcMultiRow) used by this program, built on DataGridView: the template, its sections, styles and enums.
Namespace GrapeCity.Win.MultiRow

    ''' <summary>
    ''' Holds a grid layout as plain data: a Template has one Row section and a list of
    ''' ColumnHeaders sections, each a list of cells. GcMultiRow's Template setter reads only the
    ''' Row's cells and height and each header section's cells and height. The widths, names and
    ''' borders kept here are not read by that setter.
    ''' </summary>
    Public Class Template
        Inherits System.ComponentModel.Component
        Public ReadOnly Property Row As New Section
        Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)
        Public Property Height As Integer
        Public Property Width As Integer
    End Class

    Public Class Section
        Public ReadOnly Property Cells As New List(Of Cell)
        Public Property Border As Border
        Public Property Height As Integer
        Public Property Width As Integer
        Public Property Name As String
    End Class

    Public Class ColumnHeaderSection
        Inherits Section
    End Class

    Public Class Border
        Public Property Top As Line
        Public Property Bottom As Line
        Public Property Left As Line
        Public Property Right As Line
        Public Property Outline As Line
    End Class

    Public Class Line
        Public Sub New(ByVal style As LineStyle, ByVal color As Color)
        End Sub
    End Class

    Public Class CellStyle
        Public Property BackColor As Color
        Public Property DisabledBackColor As Color
        Public Property ForeColor As Color
        Public Property DisabledForeColor As Color
        Public Property Font As Font
        Public Property Border As Border
        Public Property TextAlign As MultiRowContentAlignment
        Public Property ImageAlign As MultiRowContentAlignment
        Public Property TextAngle As Single
        Public Property TextEffect As TextEffect
        Public Property TextImageRelation As MultiRowTextImageRelation
        Public Property TextIndent As Integer
        Public Property WordWrap As MultiRowTriState
        Public Property ImeMode As ImeMode
        Public Property ImeSentenceMode As ImeSentenceMode
        Public Property GradientColors As Color()
        Public Property GradientDirection As GradientDirection
        ' 0 (unset) lets the grid's alternating-row colour show through.
        Public Property GradientStyle As GradientStyle

        Friend Function Copy() As CellStyle
            Return CType(MemberwiseClone(), CellStyle)
        End Function
    End Class

    ' Same numbers as DataGridViewContentAlignment.
    Public Enum MultiRowContentAlignment
        MiddleLeft = 16
        MiddleCenter = 32
        MiddleRight = 64
    End Enum

    Public Enum GradientStyle
        None = 1
        Horizontal = 2
    End Enum

    Public Enum GradientDirection
        Forward
    End Enum

    Public Enum LineStyle
        Thin
    End Enum

    Public Enum TextEffect
        Flat
    End Enum

    Public Enum MultiRowTextImageRelation
        ImageBeforeText
    End Enum

    Public Enum MultiRowTriState
        [False]
        [True]
    End Enum

    Public Enum ImeSentenceMode
        NoControl
    End Enum

    Public Enum CellButtonVisibility
        ShowForCurrentCell
    End Enum

    Public Enum HoverDirection
        None
    End Enum

    Public Enum ResizeMode
        None
    End Enum

    Public Enum MultiRowSelectionMode
        Column
        CellAndColumn
    End Enum

    Public Enum EditMode
        EditOnKeystrokeOrShortcutKey
    End Enum

End Namespace
