' Plain stand-in for the third-party section-report engine (a renderer) used by this program: sections and the controls placed on them, in inches.
Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum ColumnDirection
        AcrossDown
    End Enum

    Public Enum BarCodeStyle
        EAN_13
    End Enum

    Public MustInherit Class Section
        Public Property Name As String
        Public Property Height As Single
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnDirection As ColumnDirection
        Public Property KeepTogether As Boolean
        Public Property CanGrow As Boolean
        Public ReadOnly Property Controls As New List(Of ARControl)
    End Class

    Public MustInherit Class ARControl
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Tag As Object

        Friend Overridable Function GetText(ByVal objFields As FieldCollection) As String
            Return Nothing
        End Function

        Friend MustOverride Sub Draw(ByVal g As Graphics, ByVal objItem As PageItem)

        ' Page.Draw works in pixels and fonts are sized in pixels too (Mono misplaces or mis-sizes text in other units).
        Friend Function Bounds(ByVal g As Graphics, ByVal objItem As PageItem) As RectangleF
            Return New RectangleF(objItem.Left * g.DpiX, objItem.Top * g.DpiY, Width * g.DpiX, Height * g.DpiY)
        End Function
    End Class

    Public Class TextBox
        Inherits ARControl
        Implements System.ComponentModel.ISupportInitialize

        Public Property DataField As String
        Public Property OutputFormat As String
        Public Property Style As String
        Public Property Text As String
        Public Property CanGrow As Boolean

        Friend Overrides Function GetText(ByVal objFields As FieldCollection) As String
            If String.IsNullOrEmpty(DataField) Then Return Text
            Dim objValue As Object = objFields(DataField).Value
            If TypeOf objValue Is IFormattable AndAlso Not String.IsNullOrEmpty(OutputFormat) Then Return CType(objValue, IFormattable).ToString(OutputFormat, Nothing)
            Return If(objValue Is Nothing, "", objValue.ToString())
        End Function

        ' Style is simple CSS such as "font-family: X; font-size: 9pt; font-weight: bold; color: Red; text-align: right".
        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal objItem As PageItem)
            Dim strFamily As String = "ＭＳ ゴシック", sngSize As Single = 10, fs As FontStyle = FontStyle.Regular
            Dim clr As Color = Color.Black
            Dim sf As New StringFormat(StringFormatFlags.NoWrap)
            ' Only these six properties are read, font-size only in points and font-weight only as
            ' bold. Others, such as font-style or background-color, are dropped, though the real
            ' engine's TextBox style honours them.
            For Each strRule As String In If(Style, "").Split(";"c)
                Dim strPair() As String = strRule.Split(":"c)
                If strPair.Length < 2 Then Continue For
                Dim strValue As String = strPair(1).Trim().Trim(""""c)
                Select Case strPair(0).Trim()
                    Case "font-family" : strFamily = strValue
                    Case "font-size" : sngSize = Single.Parse(strValue.Replace("pt", ""), Globalization.CultureInfo.InvariantCulture)
                    Case "font-weight" : If strValue = "bold" Then fs = FontStyle.Bold
                    Case "color" : clr = Color.FromName(strValue)
                    Case "text-align" : sf.Alignment = If(strValue = "right", StringAlignment.Far, If(strValue = "center", StringAlignment.Center, StringAlignment.Near))
                    Case "vertical-align" : sf.LineAlignment = If(strValue = "bottom", StringAlignment.Far, If(strValue = "middle", StringAlignment.Center, StringAlignment.Near))
                End Select
            Next
            Using fnt As New Font(strFamily, sngSize * g.DpiY / 72, fs, GraphicsUnit.Pixel), br As New SolidBrush(clr)
                Dim rect As RectangleF = Bounds(g, objItem), sngH As Single = fnt.GetHeight(g)
                ' A box lower than the font would cut the glyphs, so it grows (upwards when bottom-aligned).
                If sngH > rect.Height Then
                    If sf.LineAlignment = StringAlignment.Far Then rect.Y -= sngH - rect.Height
                    rect.Height = sngH
                End If
                g.DrawString(objItem.Text, fnt, br, rect, sf)
            End Using
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class QRCodeOptions
        Public Property Encoding As System.Text.Encoding
    End Class

    ''' <summary>Shows its digits in a box; no bars are drawn.</summary>
    Public Class Barcode
        Inherits ARControl

        Public Property DataField As String
        Public Property Font As Font
        ''' <summary>
        ''' Style, the quiet zones and the QR code encoding are kept but play no part in Draw, which
        ''' only boxes the text. The real control uses them to draw the symbol.
        ''' </summary>
        Public Property Style As BarCodeStyle
        Public Property Text As String
        Public Property QuietZoneTop As Single
        Public Property QuietZoneBottom As Single
        Public Property QuietZoneLeft As Single
        Public Property QuietZoneRight As Single
        Public ReadOnly Property QRCode As New QRCodeOptions

        Friend Overrides Function GetText(ByVal objFields As FieldCollection) As String
            If String.IsNullOrEmpty(DataField) Then Return Text
            Return objFields(DataField).Value.ToString()
        End Function

        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal objItem As PageItem)
            Dim rect As RectangleF = Bounds(g, objItem)
            Using sf As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center},
                    fnt As New Font(Font.FontFamily, Font.SizeInPoints * g.DpiY / 72, Font.Style, GraphicsUnit.Pixel)
                g.DrawRectangle(Pens.Black, rect.X, rect.Y, rect.Width, rect.Height)
                g.DrawString(objItem.Text, fnt, Brushes.Black, rect, sf)
            End Using
        End Sub
    End Class

    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
        Public Property LineColor As Color = Color.Black
        Public Property LineWeight As Single = 1

        ' X1..Y2 are in the section, like Left and Top, so the item's place gives the offset.
        Friend Overrides Sub Draw(ByVal g As Graphics, ByVal objItem As PageItem)
            Dim sngX As Single = objItem.Left - Left, sngY As Single = objItem.Top - Top
            Using pn As New Pen(LineColor, LineWeight * g.DpiX / 72)
                g.DrawLine(pn, (sngX + X1) * g.DpiX, (sngY + Y1) * g.DpiY, (sngX + X2) * g.DpiX, (sngY + Y2) * g.DpiY)
            End Using
        End Sub
    End Class

End Namespace
