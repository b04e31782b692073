' Plain stand-in for the third-party section-report engine (a renderer) used by this program: runs a report into pages and draws them.
Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            Public Property EOF As Boolean = True
        End Class

        Public Event DataInitialize(ByVal sender As Object, ByVal e As EventArgs)
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)

        Public ReadOnly Property Fields As New FieldCollection
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property Sections As New List(Of SectionReportModel.Section)
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property Pages As New List(Of Page)
        Public Property PrintWidth As Single
        Public Property MasterReport As Boolean

        Public Function CmToInch(ByVal sngCm As Single) As Single
            Return sngCm / 2.54F
        End Function

        ' Records fill the Detail's columns across, then down, page after page.
        Public Sub Run()
            Dim sngHead As Single, sngFoot As Single, sngX As Single, sngY As Single
            Dim objDetail As SectionReportModel.Detail = Nothing
            Dim objPage As Page = Nothing
            Dim intN As Integer = 0
            Dim e As FetchEventArgs

            ' Only the heights of page header and footer sections are used; their controls are
            ' never placed on a page, whereas the real engine prints them on each page. If there
            ' are several Detail sections, the last one is used.
            For Each objSec As SectionReportModel.Section In Sections
                If TypeOf objSec Is SectionReportModel.PageHeader Then sngHead += objSec.Height
                If TypeOf objSec Is SectionReportModel.PageFooter Then sngFoot += objSec.Height
                If TypeOf objSec Is SectionReportModel.Detail Then objDetail = objSec
            Next
            Pages.Clear()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            With PageSettings
                Do
                    e = New FetchEventArgs
                    RaiseEvent FetchData(Me, e)
                    If e.EOF Then Exit Do
                    If intN Mod objDetail.ColumnCount = 0 Then
                        sngY += objDetail.Height
                        If objPage Is Nothing OrElse sngY + objDetail.Height > .PaperHeight - .Margins.Bottom - sngFoot Then
                            objPage = New Page
                            Pages.Add(objPage)
                            sngY = .Margins.Top + sngHead
                        End If
                    End If
                    ' Each column is PrintWidth divided by ColumnCount wide and is filled across,
                    ' then down, whatever ColumnDirection says. The Detail's KeepTogether and
                    ' CanGrow have no effect here, unlike in the real engine.
                    sngX = .Margins.Left + (intN Mod objDetail.ColumnCount) * PrintWidth / objDetail.ColumnCount
                    For Each objCtl As SectionReportModel.ARControl In objDetail.Controls
                        objPage.Items.Add(New PageItem With {.Control = objCtl, .Left = sngX + objCtl.Left, .Top = sngY + objCtl.Top, .Text = objCtl.GetText(Fields)})
                    Next
                    intN += 1
                Loop
            End With
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class Field
        Public Property Value As Object
    End Class

    Public Class FieldCollection
        Inherits Dictionary(Of String, Field)

        Public Overloads Sub Add(ByVal strName As String)
            Me(strName) = New Field
        End Sub
    End Class

    Public Class PageSettings

        Public Enum PrinterCollate
            [True]
            Collated
        End Enum

        Public Class PageMargins
            Public Property Top As Single
            Public Property Left As Single
            Public Property Right As Single
            Public Property Bottom As Single
        End Class

        Public ReadOnly Property Margins As New PageMargins
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperWidth As Single
        Public Property PaperHeight As Single
        Public Property Orientation As Document.Section.PageOrientation
        Public Property Collate As PrinterCollate
        Public Property Duplex As System.Drawing.Printing.Duplex
        Public Property DefaultPaperSize As Boolean
    End Class

    ''' <summary>One placed control: its place on the page in inches and the text it shows.</summary>
    Public Class PageItem
        Public Property Control As SectionReportModel.ARControl
        Public Property Left As Single
        Public Property Top As Single
        Public Property Text As String
    End Class

    Public Class Page
        Public ReadOnly Property Items As New List(Of PageItem)

        Public Sub Draw(ByVal g As Graphics)
            g.PageUnit = GraphicsUnit.Pixel
            For Each objItem As PageItem In Items
                objItem.Control.Draw(g, objItem)
            Next
        End Sub
    End Class

End Namespace
