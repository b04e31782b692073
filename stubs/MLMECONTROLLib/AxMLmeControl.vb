' Stand-in for the SATO label printer control: a layout file (.mllay) is plain text naming the
' label's fields one per line, and Output appends each copy as one line to "<printer>.txt" in the
' layout file's folder.
Namespace MLMECONTROLLib

    Public Enum Protocols
        Status3
    End Enum

    Public Enum OutCuts
        ocOff
        ocOn
    End Enum

End Namespace

Namespace AxMLMECONTROLLib

    Public Class AxMLmeControl
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As AxHost.State
        Public Property LayoutFile As String
        Public Property Protocol As MLMECONTROLLib.Protocols
        Public Property Setting As String
        Public Property OutCut As MLMECONTROLLib.OutCuts
        Public Property MultiCut As Integer
        Public Property Offset As String
        Public Property Copies As Integer

        Private mstrFields() As String
        Private mstrPrinterFile As String
        Private mdicValue As New Dictionary(Of String, String)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Returns 0, 1 when the layout file is missing or 2 when Setting names no printer.
        ''' </summary>
        Public Function OpenPort(ByVal intPort As Integer) As Integer
            Dim strLayout As String = (LayoutFile & "").Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(strLayout) Then
                Return 1
            End If
            If Not Setting Like "DRV:?*" Then
                Return 2
            End If
            mstrFields = Array.FindAll(IO.File.ReadAllLines(strLayout), Function(s) Trim(s) <> "")
            mstrPrinterFile = IO.Path.Combine(IO.Path.GetDirectoryName(strLayout), Mid(Setting, 5) & ".txt")
            Return 0
        End Function

        ''' <summary>
        ''' Hands over one field's value for the next Output. Returns 0, or 3 when the port isn't open.
        ''' </summary>
        Public Function SetField(ByVal strName As String, ByVal strValue As String) As Integer
            If mstrPrinterFile Is Nothing Then
                Return 3
            End If
            mdicValue(strName) = strValue
            Return 0
        End Function

        ''' <summary>
        ''' Returns 0, 3 when the port isn't open or 4 when a value names a field the layout lacks.
        ''' </summary>
        Public Function Output() As Integer
            Dim intRet As Integer
            Dim strLines As New System.Text.StringBuilder
            If mstrPrinterFile Is Nothing Then
                intRet = 3
            Else
                For Each strName As String In mdicValue.Keys
                    If Array.IndexOf(mstrFields, strName) < 0 Then
                        intRet = 4
                    End If
                Next
            End If
            If intRet = 0 Then
                Dim strLabel As String = String.Join(" | ", Array.ConvertAll(mstrFields, Function(s) s & "=" & If(mdicValue.ContainsKey(s), mdicValue(s), "")))
                For i As Integer = 1 To Copies
                    strLines.Append(strLabel)
                    If MultiCut = 1 OrElse (OutCut = MLMECONTROLLib.OutCuts.ocOn AndAlso i = Copies) Then
                        strLines.Append(" <CUT>")
                    End If
                    strLines.AppendLine()
                Next
                IO.File.AppendAllText(mstrPrinterFile, strLines.ToString())
            End If
            mdicValue.Clear()
            Return intRet
        End Function

        Public Sub ClosePort()
            mstrPrinterFile = Nothing
        End Sub

    End Class

End Namespace
