''' <summary>
''' The common settings, kept in Ini\初期設定.xml.
''' </summary>
Public Structure Xml初期設定
    Dim Xml会社 As String
    Dim Xml店舗 As String
    Dim Xml端末 As String
    Dim Xml担当者 As String
    Dim Xml担当Level As String
    Dim XmlCSV_WRITE_PATHLast As String
    Dim XmlSyohnTenpoLock As String
    Dim XmlDB_Host As String
    Dim XmlDB_Port As String
    Dim XmlDB_Name As String
    Dim XmlDB_User As String
    Dim XmlDB_Password As String
End Structure

''' <summary>
''' The common settings and the database connection that every screen shares.
''' </summary>
Public Class clsCommDB

    Public Xml初期設定 As Xml初期設定
    Public mcnnMate As NpgsqlConnection

    Friend Shared Function fncFileName() As String
        Return Path.Combine(Application.StartupPath, "Ini", "初期設定.xml")
    End Function

    ''' <summary>
    ''' Writes Xml初期設定 back to the settings file.
    ''' </summary>
    Public Sub psb共通終了()
        Dim xs As New XmlSerializer(GetType(Xml初期設定))
        Using sw As New StreamWriter(fncFileName(), False, Encoding.Default)
            xs.Serialize(sw, Xml初期設定)
        End Using
    End Sub

    ''' <summary>
    ''' The rows of a query whose values are passed as @p0, @p1, ...
    ''' </summary>
    Friend Function fncSelect(ByVal strSQL As String, ByVal ParamArray objValues() As Object) As DataTable
        Dim dtb As New DataTable
        Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
            For i As Integer = 0 To objValues.Length - 1
                cmd.Parameters.AddWithValue("p" & i.ToString(), objValues(i))
            Next
            Using da As New NpgsqlDataAdapter(cmd)
                da.Fill(dtb)
            End Using
        End Using
        Return dtb
    End Function

End Class
